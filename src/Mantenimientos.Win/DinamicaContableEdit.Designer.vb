<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DinamicaContableEdit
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
        Me.cboCuentaDebe = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.cboPlanContable = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.cboCuentaHaber = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.cbLibro = New DevExpress.XtraEditors.LookUpEdit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbLibro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Bar3.BarAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.Bar3.BarAppearance.Normal.Options.UseFont = True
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
        Me.btnGuardar.LargeGlyph = Global.Mantenimientos.Win.My.Resources.Resources.accept1
        Me.btnGuardar.Name = "btnGuardar"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnSalir.Caption = "Salir"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnSalir.Id = 3
        Me.btnSalir.LargeGlyph = Global.Mantenimientos.Win.My.Resources.Resources._next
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
        Me.BarStaticItem1.Caption = "Dinámica Contable"
        Me.BarStaticItem1.Glyph = Global.Mantenimientos.Win.My.Resources.Resources.green_button
        Me.BarStaticItem1.Id = 4
        Me.BarStaticItem1.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.BarStaticItem1.ItemAppearance.Normal.Options.UseFont = True
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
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
        Me.barDockControlTop.Size = New System.Drawing.Size(745, 36)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 258)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlBottom.Size = New System.Drawing.Size(745, 40)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 36)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 222)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(745, 36)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 222)
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl1.Location = New System.Drawing.Point(79, 71)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(5, 18)
        Me.LabelControl1.TabIndex = 15
        Me.LabelControl1.Text = " "
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl2.Location = New System.Drawing.Point(89, 98)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(5, 18)
        Me.LabelControl2.TabIndex = 16
        Me.LabelControl2.Text = " "
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl3.Location = New System.Drawing.Point(49, 132)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(5, 18)
        Me.LabelControl3.TabIndex = 17
        Me.LabelControl3.Text = " "
        '
        'cboCuentaDebe
        '
        Me.cboCuentaDebe.ActivaLimpiarSinBusqueda = False
        Me.cboCuentaDebe.Agregar = False
        Me.cboCuentaDebe.CargarTodo = True
        Me.cboCuentaDebe.Codigo = Nothing
        Me.cboCuentaDebe.Descripcion = Nothing
        Me.cboCuentaDebe.Editar = False
        Me.cboCuentaDebe.Filtro = Nothing
        Me.cboCuentaDebe.Flag_Masivo = False
        Me.cboCuentaDebe.Flag_Sede_Central = False
        Me.cboCuentaDebe.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboCuentaDebe.Location = New System.Drawing.Point(201, 116)
        Me.cboCuentaDebe.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.cboCuentaDebe.Modulo = TelviZo.BusinessEntities.General.eModulo.Contabilidad
        Me.cboCuentaDebe.Mostrar_Codigo = False
        Me.cboCuentaDebe.Name = "cboCuentaDebe"
        Me.cboCuentaDebe.Siguiente_Control = True
        Me.cboCuentaDebe.Size = New System.Drawing.Size(404, 24)
        Me.cboCuentaDebe.TabIndex = 5
        Me.cboCuentaDebe.Tabla = Nothing
        Me.cboCuentaDebe.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Cuenta_Debe
        Me.cboCuentaDebe.VerRegistro = False
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Location = New System.Drawing.Point(28, 87)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(36, 18)
        Me.LabelControl8.TabIndex = 177
        Me.LabelControl8.Text = "Libro"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Location = New System.Drawing.Point(28, 54)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(134, 18)
        Me.LabelControl4.TabIndex = 18
        Me.LabelControl4.Text = "Año Plan Contable:"
        '
        'cboPlanContable
        '
        Me.cboPlanContable.ActivaLimpiarSinBusqueda = False
        Me.cboPlanContable.Agregar = False
        Me.cboPlanContable.CargarTodo = True
        Me.cboPlanContable.Codigo = Nothing
        Me.cboPlanContable.Descripcion = Nothing
        Me.cboPlanContable.Editar = False
        Me.cboPlanContable.Filtro = Nothing
        Me.cboPlanContable.Flag_Masivo = False
        Me.cboPlanContable.Flag_Sede_Central = False
        Me.cboPlanContable.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboPlanContable.Location = New System.Drawing.Point(201, 54)
        Me.cboPlanContable.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.cboPlanContable.Modulo = TelviZo.BusinessEntities.General.eModulo.Contabilidad
        Me.cboPlanContable.Mostrar_Codigo = False
        Me.cboPlanContable.Name = "cboPlanContable"
        Me.cboPlanContable.Siguiente_Control = True
        Me.cboPlanContable.Size = New System.Drawing.Size(404, 24)
        Me.cboPlanContable.TabIndex = 4
        Me.cboPlanContable.Tabla = Nothing
        Me.cboPlanContable.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Plan_Contabilidad
        Me.cboPlanContable.VerRegistro = False
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Location = New System.Drawing.Point(28, 121)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(97, 18)
        Me.LabelControl9.TabIndex = 20
        Me.LabelControl9.Text = "Cuenta Debe:"
        '
        'cboCuentaHaber
        '
        Me.cboCuentaHaber.ActivaLimpiarSinBusqueda = False
        Me.cboCuentaHaber.Agregar = False
        Me.cboCuentaHaber.CargarTodo = True
        Me.cboCuentaHaber.Codigo = Nothing
        Me.cboCuentaHaber.Descripcion = Nothing
        Me.cboCuentaHaber.Editar = False
        Me.cboCuentaHaber.Filtro = Nothing
        Me.cboCuentaHaber.Flag_Masivo = False
        Me.cboCuentaHaber.Flag_Sede_Central = False
        Me.cboCuentaHaber.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboCuentaHaber.Location = New System.Drawing.Point(201, 150)
        Me.cboCuentaHaber.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.cboCuentaHaber.Modulo = TelviZo.BusinessEntities.General.eModulo.Contabilidad
        Me.cboCuentaHaber.Mostrar_Codigo = False
        Me.cboCuentaHaber.Name = "cboCuentaHaber"
        Me.cboCuentaHaber.Siguiente_Control = True
        Me.cboCuentaHaber.Size = New System.Drawing.Size(404, 24)
        Me.cboCuentaHaber.TabIndex = 6
        Me.cboCuentaHaber.Tabla = Nothing
        Me.cboCuentaHaber.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Cuenta_Debe
        Me.cboCuentaHaber.VerRegistro = False
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Location = New System.Drawing.Point(28, 152)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(101, 18)
        Me.LabelControl10.TabIndex = 181
        Me.LabelControl10.Text = "Cuenta Haber:"
        '
        'cbLibro
        '
        Me.cbLibro.EnterMoveNextControl = True
        Me.cbLibro.Location = New System.Drawing.Point(201, 83)
        Me.cbLibro.Margin = New System.Windows.Forms.Padding(4)
        Me.cbLibro.Name = "cbLibro"
        Me.cbLibro.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbLibro.Properties.Appearance.Options.UseFont = True
        Me.cbLibro.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cbLibro.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbLibro.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cbLibro.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbLibro.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbLibro.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbLibro.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbLibro.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.cbLibro.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbLibro.Properties.AppearanceFocused.Options.UseFont = True
        Me.cbLibro.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbLibro.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cbLibro.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cbLibro.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbLibro.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_libro", "codigo_libro", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descripcion", "descripcion")})
        Me.cbLibro.Properties.DisplayMember = "descripcion"
        Me.cbLibro.Properties.LookAndFeel.SkinName = "Black"
        Me.cbLibro.Properties.NullText = ""
        Me.cbLibro.Properties.ShowFooter = False
        Me.cbLibro.Properties.ShowHeader = False
        Me.cbLibro.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cbLibro.Properties.ValueMember = "codigo_libro"
        Me.cbLibro.Size = New System.Drawing.Size(403, 24)
        Me.cbLibro.TabIndex = 207
        '
        'DinamicaContableEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(745, 298)
        Me.Controls.Add(Me.cbLibro)
        Me.Controls.Add(Me.cboCuentaHaber)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.cboCuentaDebe)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.cboPlanContable)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "DinamicaContableEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbLibro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents cboCuentaHaber As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboCuentaDebe As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboPlanContable As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbLibro As DevExpress.XtraEditors.LookUpEdit
End Class
