<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CaracteristicasItemEdit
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
Me.txtDescripcion = New DevExpress.XtraEditors.TextEdit()
Me.txtAbreviado = New DevExpress.XtraEditors.TextEdit()
Me.txtDescripcionCaracteristica = New DevExpress.XtraEditors.TextEdit()
Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
Me.chkEstado = New DevExpress.XtraEditors.CheckEdit()
CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtDescripcion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtAbreviado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtDescripcionCaracteristica.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.chkEstado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
Me.BarManager1.MaxItemId = 4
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
Me.Bar2.OptionsBar.MultiLine = True
Me.Bar2.OptionsBar.UseWholeRow = True
Me.Bar2.Text = "Main menu"
'
'BarStaticItem1
'
Me.BarStaticItem1.Appearance.Font = New System.Drawing.Font("Arial", 14.0!)
Me.BarStaticItem1.Appearance.Options.UseFont = True
Me.BarStaticItem1.Caption = "Item"
Me.BarStaticItem1.Glyph = My.Resources.Resources.green_button
Me.BarStaticItem1.Id = 0
Me.BarStaticItem1.Name = "BarStaticItem1"
Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
'
'Bar3
'
Me.Bar3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
Me.Bar3.Appearance.Options.UseFont = True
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
Me.btnAgregar.Caption = "Aceptar"
Me.btnAgregar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
Me.btnAgregar.Id = 2
Me.btnAgregar.LargeGlyph = My.Resources.Resources.accept1
Me.btnAgregar.Name = "btnAgregar"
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
Me.barDockControlTop.Size = New System.Drawing.Size(434, 30)
'
'barDockControlBottom
'
Me.barDockControlBottom.CausesValidation = False
Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
Me.barDockControlBottom.Location = New System.Drawing.Point(0, 134)
Me.barDockControlBottom.Size = New System.Drawing.Size(434, 34)
'
'barDockControlLeft
'
Me.barDockControlLeft.CausesValidation = False
Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
Me.barDockControlLeft.Location = New System.Drawing.Point(0, 30)
Me.barDockControlLeft.Size = New System.Drawing.Size(0, 104)
'
'barDockControlRight
'
Me.barDockControlRight.CausesValidation = False
Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
Me.barDockControlRight.Location = New System.Drawing.Point(434, 30)
Me.barDockControlRight.Size = New System.Drawing.Size(0, 104)
'
'txtDescripcion
'
Me.txtDescripcion.Location = New System.Drawing.Point(106, 72)
Me.txtDescripcion.MenuManager = Me.BarManager1
Me.txtDescripcion.Name = "txtDescripcion"
Me.txtDescripcion.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
Me.txtDescripcion.Properties.MaxLength = 100
Me.txtDescripcion.Size = New System.Drawing.Size(316, 20)
Me.txtDescripcion.TabIndex = 4
'
'txtAbreviado
'
Me.txtAbreviado.Location = New System.Drawing.Point(106, 96)
Me.txtAbreviado.MenuManager = Me.BarManager1
Me.txtAbreviado.Name = "txtAbreviado"
Me.txtAbreviado.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
Me.txtAbreviado.Properties.MaxLength = 30
Me.txtAbreviado.Size = New System.Drawing.Size(140, 20)
Me.txtAbreviado.TabIndex = 5
'
'txtDescripcionCaracteristica
'
Me.txtDescripcionCaracteristica.Location = New System.Drawing.Point(106, 48)
Me.txtDescripcionCaracteristica.MenuManager = Me.BarManager1
Me.txtDescripcionCaracteristica.Name = "txtDescripcionCaracteristica"
Me.txtDescripcionCaracteristica.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
Me.txtDescripcionCaracteristica.Properties.Appearance.Options.UseBackColor = True
Me.txtDescripcionCaracteristica.Size = New System.Drawing.Size(316, 20)
Me.txtDescripcionCaracteristica.TabIndex = 7
'
'LabelControl1
'
Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
Me.LabelControl1.Location = New System.Drawing.Point(12, 49)
Me.LabelControl1.Name = "LabelControl1"
Me.LabelControl1.Size = New System.Drawing.Size(88, 16)
Me.LabelControl1.TabIndex = 8
Me.LabelControl1.Text = "Caracteristica :"
'
'LabelControl2
'
Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
Me.LabelControl2.Location = New System.Drawing.Point(24, 75)
Me.LabelControl2.Name = "LabelControl2"
Me.LabelControl2.Size = New System.Drawing.Size(76, 16)
Me.LabelControl2.TabIndex = 9
Me.LabelControl2.Text = "Descripción :"
'
'LabelControl3
'
Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
Me.LabelControl3.Location = New System.Drawing.Point(36, 97)
Me.LabelControl3.Name = "LabelControl3"
Me.LabelControl3.Size = New System.Drawing.Size(64, 16)
Me.LabelControl3.TabIndex = 10
Me.LabelControl3.Text = "Abreviado :"
'
'chkEstado
'
Me.chkEstado.EditValue = "01"
Me.chkEstado.Location = New System.Drawing.Point(345, 99)
Me.chkEstado.MenuManager = Me.BarManager1
Me.chkEstado.Name = "chkEstado"
Me.chkEstado.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
Me.chkEstado.Properties.Appearance.Options.UseFont = True
Me.chkEstado.Properties.Caption = "Activo"
Me.chkEstado.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
Me.chkEstado.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
Me.chkEstado.Properties.ValueChecked = "01"
Me.chkEstado.Properties.ValueGrayed = "01"
Me.chkEstado.Properties.ValueUnchecked = "05"
Me.chkEstado.Size = New System.Drawing.Size(75, 22)
Me.chkEstado.TabIndex = 15
'
'CaracteristicasItemEdit
'
Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
Me.ClientSize = New System.Drawing.Size(434, 168)
Me.Controls.Add(Me.chkEstado)
Me.Controls.Add(Me.LabelControl3)
Me.Controls.Add(Me.LabelControl2)
Me.Controls.Add(Me.LabelControl1)
Me.Controls.Add(Me.txtDescripcionCaracteristica)
Me.Controls.Add(Me.txtAbreviado)
Me.Controls.Add(Me.txtDescripcion)
Me.Controls.Add(Me.barDockControlLeft)
Me.Controls.Add(Me.barDockControlRight)
Me.Controls.Add(Me.barDockControlBottom)
Me.Controls.Add(Me.barDockControlTop)
Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
Me.Name = "CaracteristicasItemEdit"
Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
Me.Text = "CaracteristicasItemEdit"
CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDescripcion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtAbreviado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtDescripcionCaracteristica.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.chkEstado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
Me.ResumeLayout(False)
Me.PerformLayout()

End Sub
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents btnAgregar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDescripcionCaracteristica As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtAbreviado As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDescripcion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents chkEstado As DevExpress.XtraEditors.CheckEdit
End Class
