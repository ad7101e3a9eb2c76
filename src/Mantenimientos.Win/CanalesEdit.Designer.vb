<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CanalesEdit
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
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCanal = New DevExpress.XtraEditors.TextEdit()
        Me.txtAbreviado = New DevExpress.XtraEditors.TextEdit()
        Me.cboTipoPrecio = New UC_Buscador_Nuevo()
        Me.chkEstado = New DevExpress.XtraEditors.CheckEdit()
        Me.txtPorcDescuento = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCanal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAbreviado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEstado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPorcDescuento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarStaticItem1, Me.btnGuardar, Me.btnSalir})
        Me.BarManager1.MainMenu = Me.Bar1
        Me.BarManager1.MaxItemId = 3
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar3
        '
        Me.Bar3.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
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
        Me.btnGuardar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnGuardar.Appearance.Options.UseFont = True
        Me.btnGuardar.Caption = "Guardar"
        Me.btnGuardar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnGuardar.Id = 1
        Me.btnGuardar.LargeGlyph = My.Resources.Resources.accept1
        Me.btnGuardar.Name = "btnGuardar"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnSalir.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnSalir.Appearance.Options.UseFont = True
        Me.btnSalir.Caption = "Salir"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnSalir.Id = 2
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
        Me.Bar1.OptionsBar.MultiLine = True
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Custom 3"
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.BarStaticItem1.Appearance.Options.UseFont = True
        Me.BarStaticItem1.Caption = "Canales"
        Me.BarStaticItem1.Glyph = My.Resources.Resources.green_button
        Me.BarStaticItem1.Id = 0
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
        Me.barDockControlTop.Size = New System.Drawing.Size(439, 30)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 193)
        Me.barDockControlBottom.Size = New System.Drawing.Size(439, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 30)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 163)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(439, 30)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 163)
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl1.Location = New System.Drawing.Point(61, 52)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(39, 15)
        Me.LabelControl1.TabIndex = 4
        Me.LabelControl1.Text = "Canal :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl2.Location = New System.Drawing.Point(41, 79)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(60, 15)
        Me.LabelControl2.TabIndex = 5
        Me.LabelControl2.Text = "Abreviado :"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl3.Location = New System.Drawing.Point(25, 134)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(75, 15)
        Me.LabelControl3.TabIndex = 6
        Me.LabelControl3.Text = "Tipo Precios :"
        '
        'txtCanal
        '
        Me.txtCanal.Location = New System.Drawing.Point(106, 49)
        Me.txtCanal.MenuManager = Me.BarManager1
        Me.txtCanal.Name = "txtCanal"
        Me.txtCanal.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtCanal.Properties.Appearance.Options.UseFont = True
        Me.txtCanal.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCanal.Size = New System.Drawing.Size(300, 21)
        Me.txtCanal.TabIndex = 8
        '
        'txtAbreviado
        '
        Me.txtAbreviado.Location = New System.Drawing.Point(106, 76)
        Me.txtAbreviado.MenuManager = Me.BarManager1
        Me.txtAbreviado.Name = "txtAbreviado"
        Me.txtAbreviado.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtAbreviado.Properties.Appearance.Options.UseFont = True
        Me.txtAbreviado.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAbreviado.Size = New System.Drawing.Size(122, 21)
        Me.txtAbreviado.TabIndex = 9
        '
        'cboTipoPrecio
        '
        Me.cboTipoPrecio.Agregar = False
        Me.cboTipoPrecio.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cboTipoPrecio.Appearance.Options.UseFont = True
        Me.cboTipoPrecio.CargarTodo = True
        Me.cboTipoPrecio.Codigo = Nothing
        Me.cboTipoPrecio.Descripcion = Nothing
        Me.cboTipoPrecio.Editar = False
        Me.cboTipoPrecio.Filtro = Nothing
        Me.cboTipoPrecio.Flag_Masivo = False
        Me.cboTipoPrecio.Flag_Sede_Central = False
        Me.cboTipoPrecio.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboTipoPrecio.Location = New System.Drawing.Point(106, 130)
        Me.cboTipoPrecio.Modulo = TelviZo.BusinessEntities.General.eModulo.Ventas
        Me.cboTipoPrecio.Mostrar_Codigo = False
        Me.cboTipoPrecio.Name = "cboTipoPrecio"
        Me.cboTipoPrecio.Siguiente_Control = True
        Me.cboTipoPrecio.Size = New System.Drawing.Size(300, 23)
        Me.cboTipoPrecio.TabIndex = 10
        Me.cboTipoPrecio.Tabla = Nothing
        Me.cboTipoPrecio.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.TipoPrecios
        Me.cboTipoPrecio.VerRegistro = False
        '
        'chkEstado
        '
        Me.chkEstado.Location = New System.Drawing.Point(332, 165)
        Me.chkEstado.MenuManager = Me.BarManager1
        Me.chkEstado.Name = "chkEstado"
        Me.chkEstado.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.chkEstado.Properties.Appearance.Options.UseFont = True
        Me.chkEstado.Properties.Caption = "Activo"
        Me.chkEstado.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkEstado.Properties.LookAndFeel.SkinName = "Black"
        Me.chkEstado.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkEstado.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.chkEstado.Properties.ValueChecked = CType("01", Object)
        Me.chkEstado.Properties.ValueGrayed = CType("01", Object)
        Me.chkEstado.Properties.ValueUnchecked = CType("05", Object)
        Me.chkEstado.Size = New System.Drawing.Size(75, 22)
        Me.chkEstado.TabIndex = 11
        '
        'txtPorcDescuento
        '
        Me.txtPorcDescuento.Location = New System.Drawing.Point(106, 103)
        Me.txtPorcDescuento.MenuManager = Me.BarManager1
        Me.txtPorcDescuento.Name = "txtPorcDescuento"
        Me.txtPorcDescuento.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtPorcDescuento.Properties.Appearance.Options.UseFont = True
        Me.txtPorcDescuento.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPorcDescuento.Size = New System.Drawing.Size(71, 21)
        Me.txtPorcDescuento.TabIndex = 13
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl4.Location = New System.Drawing.Point(49, 106)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(52, 15)
        Me.LabelControl4.TabIndex = 12
        Me.LabelControl4.Text = "% Dscto :"
        '
        'CanalesEdit
        '
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(439, 227)
        Me.Controls.Add(Me.txtPorcDescuento)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.chkEstado)
        Me.Controls.Add(Me.cboTipoPrecio)
        Me.Controls.Add(Me.txtAbreviado)
        Me.Controls.Add(Me.txtCanal)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.SkinName = "Black"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "CanalesEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Canales"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCanal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAbreviado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEstado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPorcDescuento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents chkEstado As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cboTipoPrecio As UC_Buscador_Nuevo
    Friend WithEvents txtAbreviado As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCanal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPorcDescuento As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
End Class
