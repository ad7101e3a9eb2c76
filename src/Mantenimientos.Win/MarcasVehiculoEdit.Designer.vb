<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MarcasVehiculoEdit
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
		Me.BarLargeButtonItem1 = New DevExpress.XtraBars.BarLargeButtonItem()
		Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
		Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
		Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
		Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
		Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
		Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
		Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
		Me.txtMarca = New DevExpress.XtraEditors.TextEdit()
		Me.chkEstado = New DevExpress.XtraEditors.CheckEdit()
		CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtMarca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkEstado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
		Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnGuardar, Me.btnSalir, Me.BarLargeButtonItem1})
		Me.BarManager1.MainMenu = Me.Bar1
		Me.BarManager1.MaxItemId = 5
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
		Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnGuardar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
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
		Me.btnGuardar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
		Me.btnGuardar.Id = 2
		Me.btnGuardar.LargeGlyph = My.Resources.Resources.accept1
		Me.btnGuardar.Name = "btnGuardar"
		'
		'btnSalir
		'
		Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
		Me.btnSalir.Caption = "Salir"
		Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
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
		Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarLargeButtonItem1, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
		Me.Bar1.OptionsBar.AllowQuickCustomization = False
		Me.Bar1.OptionsBar.DrawDragBorder = False
		Me.Bar1.OptionsBar.RotateWhenVertical = False
		Me.Bar1.Text = "Custom 3"
		'
		'BarLargeButtonItem1
		'
		Me.BarLargeButtonItem1.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!)
		Me.BarLargeButtonItem1.Appearance.Options.UseFont = True
		Me.BarLargeButtonItem1.Caption = "Marca Vehiculo"
		Me.BarLargeButtonItem1.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
		Me.BarLargeButtonItem1.Glyph = My.Resources.Resources.green_button
		Me.BarLargeButtonItem1.Id = 4
		Me.BarLargeButtonItem1.Name = "BarLargeButtonItem1"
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
		Me.barDockControlTop.Size = New System.Drawing.Size(384, 32)
		'
		'barDockControlBottom
		'
		Me.barDockControlBottom.CausesValidation = False
		Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
		Me.barDockControlBottom.Location = New System.Drawing.Point(0, 123)
		Me.barDockControlBottom.Size = New System.Drawing.Size(384, 33)
		'
		'barDockControlLeft
		'
		Me.barDockControlLeft.CausesValidation = False
		Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
		Me.barDockControlLeft.Location = New System.Drawing.Point(0, 32)
		Me.barDockControlLeft.Size = New System.Drawing.Size(0, 91)
		'
		'barDockControlRight
		'
		Me.barDockControlRight.CausesValidation = False
		Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
		Me.barDockControlRight.Location = New System.Drawing.Point(384, 32)
		Me.barDockControlRight.Size = New System.Drawing.Size(0, 91)
		'
		'LabelControl1
		'
		Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
		Me.LabelControl1.Location = New System.Drawing.Point(37, 60)
		Me.LabelControl1.Name = "LabelControl1"
		Me.LabelControl1.Size = New System.Drawing.Size(39, 14)
		Me.LabelControl1.TabIndex = 4
		Me.LabelControl1.Text = "Marca :"
		'
		'txtMarca
		'
		Me.txtMarca.Location = New System.Drawing.Point(82, 57)
		Me.txtMarca.MenuManager = Me.BarManager1
		Me.txtMarca.Name = "txtMarca"
		Me.txtMarca.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
		Me.txtMarca.Properties.Appearance.Options.UseFont = True
		Me.txtMarca.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.txtMarca.Properties.MaxLength = 80
		Me.txtMarca.Size = New System.Drawing.Size(267, 21)
		Me.txtMarca.TabIndex = 5
		'
		'chkEstado
		'
		Me.chkEstado.EditValue = "01"
		Me.chkEstado.Location = New System.Drawing.Point(274, 84)
		Me.chkEstado.MenuManager = Me.BarManager1
		Me.chkEstado.Name = "chkEstado"
		Me.chkEstado.Properties.Caption = "Activo"
		Me.chkEstado.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
		Me.chkEstado.Properties.ValueChecked = "01"
		Me.chkEstado.Properties.ValueUnchecked = "02"
		Me.chkEstado.Size = New System.Drawing.Size(75, 22)
		Me.chkEstado.TabIndex = 6
		'
		'MarcasVehiculoEdit
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(384, 156)
		Me.Controls.Add(Me.chkEstado)
		Me.Controls.Add(Me.txtMarca)
		Me.Controls.Add(Me.LabelControl1)
		Me.Controls.Add(Me.barDockControlLeft)
		Me.Controls.Add(Me.barDockControlRight)
		Me.Controls.Add(Me.barDockControlBottom)
		Me.Controls.Add(Me.barDockControlTop)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Name = "MarcasVehiculoEdit"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Marca Vehiculo"
		CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtMarca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.chkEstado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents BarLargeButtonItem1 As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents chkEstado As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtMarca As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
End Class
