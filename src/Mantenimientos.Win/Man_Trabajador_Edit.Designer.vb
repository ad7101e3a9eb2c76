<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Man_Trabajador_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.btnGrabar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.lblDni = New DevExpress.XtraEditors.LabelControl()
        Me.txtDni = New DevExpress.XtraEditors.TextEdit()
        Me.lblPaterno = New DevExpress.XtraEditors.LabelControl()
        Me.txtPaterno = New DevExpress.XtraEditors.TextEdit()
        Me.lblMaterno = New DevExpress.XtraEditors.LabelControl()
        Me.txtMaterno = New DevExpress.XtraEditors.TextEdit()
        Me.lblNombres = New DevExpress.XtraEditors.LabelControl()
        Me.txtNombres = New DevExpress.XtraEditors.TextEdit()
        Me.lblDireccion = New DevExpress.XtraEditors.LabelControl()
        Me.txtDireccion = New DevExpress.XtraEditors.TextEdit()
        Me.lblTelefono = New DevExpress.XtraEditors.LabelControl()
        Me.txtTelefono = New DevExpress.XtraEditors.TextEdit()
        Me.lblEmail = New DevExpress.XtraEditors.LabelControl()
        Me.txtEmail = New DevExpress.XtraEditors.TextEdit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.txtDni.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaterno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMaterno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombres.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDireccion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTelefono.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnGrabar, Me.btnSalir})
        Me.BarManager1.MaxItemId = 2
        '
        'Bar1
        '
        Me.Bar1.BarName = "Herramientas"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnGrabar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Herramientas"
        '
        'btnGrabar
        '
        Me.btnGrabar.Caption = "Grabar [F5]"
        Me.btnGrabar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnGrabar.Id = 0
        Me.btnGrabar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.btnGrabar.LargeGlyph = My.Resources.Resources.accept1
        Me.btnGrabar.Name = "btnGrabar"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnSalir.Caption = "Salir [ESC]"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnSalir.Id = 1
        Me.btnSalir.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Escape)
        Me.btnSalir.LargeGlyph = My.Resources.Resources._next
        Me.btnSalir.Name = "btnSalir"
        '
        'barDockControls
        '
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Size = New System.Drawing.Size(420, 40)
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Size = New System.Drawing.Size(420, 0)
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 212)
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 212)
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.lblDni)
        Me.PanelControl1.Controls.Add(Me.txtDni)
        Me.PanelControl1.Controls.Add(Me.lblPaterno)
        Me.PanelControl1.Controls.Add(Me.txtPaterno)
        Me.PanelControl1.Controls.Add(Me.lblMaterno)
        Me.PanelControl1.Controls.Add(Me.txtMaterno)
        Me.PanelControl1.Controls.Add(Me.lblNombres)
        Me.PanelControl1.Controls.Add(Me.txtNombres)
        Me.PanelControl1.Controls.Add(Me.lblDireccion)
        Me.PanelControl1.Controls.Add(Me.txtDireccion)
        Me.PanelControl1.Controls.Add(Me.lblTelefono)
        Me.PanelControl1.Controls.Add(Me.txtTelefono)
        Me.PanelControl1.Controls.Add(Me.lblEmail)
        Me.PanelControl1.Controls.Add(Me.txtEmail)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 40)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(420, 212)
        '
        'lblDni
        '
        Me.lblDni.Location = New System.Drawing.Point(12, 15)
        Me.lblDni.Name = "lblDni"
        Me.lblDni.Text = "DNI :"
        '
        'txtDni
        '
        Me.txtDni.Location = New System.Drawing.Point(140, 12)
        Me.txtDni.MenuManager = Me.BarManager1
        Me.txtDni.Name = "txtDni"
        Me.txtDni.Size = New System.Drawing.Size(260, 20)
        Me.txtDni.TabIndex = 0
        '
        'lblPaterno
        '
        Me.lblPaterno.Location = New System.Drawing.Point(12, 43)
        Me.lblPaterno.Name = "lblPaterno"
        Me.lblPaterno.Text = "Apellido Paterno :"
        '
        'txtPaterno
        '
        Me.txtPaterno.Location = New System.Drawing.Point(140, 40)
        Me.txtPaterno.MenuManager = Me.BarManager1
        Me.txtPaterno.Name = "txtPaterno"
        Me.txtPaterno.Size = New System.Drawing.Size(260, 20)
        Me.txtPaterno.TabIndex = 1
        '
        'lblMaterno
        '
        Me.lblMaterno.Location = New System.Drawing.Point(12, 71)
        Me.lblMaterno.Name = "lblMaterno"
        Me.lblMaterno.Text = "Apellido Materno :"
        '
        'txtMaterno
        '
        Me.txtMaterno.Location = New System.Drawing.Point(140, 68)
        Me.txtMaterno.MenuManager = Me.BarManager1
        Me.txtMaterno.Name = "txtMaterno"
        Me.txtMaterno.Size = New System.Drawing.Size(260, 20)
        Me.txtMaterno.TabIndex = 2
        '
        'lblNombres
        '
        Me.lblNombres.Location = New System.Drawing.Point(12, 99)
        Me.lblNombres.Name = "lblNombres"
        Me.lblNombres.Text = "Nombres :"
        '
        'txtNombres
        '
        Me.txtNombres.Location = New System.Drawing.Point(140, 96)
        Me.txtNombres.MenuManager = Me.BarManager1
        Me.txtNombres.Name = "txtNombres"
        Me.txtNombres.Size = New System.Drawing.Size(260, 20)
        Me.txtNombres.TabIndex = 3
        '
        'lblDireccion
        '
        Me.lblDireccion.Location = New System.Drawing.Point(12, 127)
        Me.lblDireccion.Name = "lblDireccion"
        Me.lblDireccion.Text = "Direccion :"
        '
        'txtDireccion
        '
        Me.txtDireccion.Location = New System.Drawing.Point(140, 124)
        Me.txtDireccion.MenuManager = Me.BarManager1
        Me.txtDireccion.Name = "txtDireccion"
        Me.txtDireccion.Size = New System.Drawing.Size(260, 20)
        Me.txtDireccion.TabIndex = 4
        '
        'lblTelefono
        '
        Me.lblTelefono.Location = New System.Drawing.Point(12, 155)
        Me.lblTelefono.Name = "lblTelefono"
        Me.lblTelefono.Text = "Telefono :"
        '
        'txtTelefono
        '
        Me.txtTelefono.Location = New System.Drawing.Point(140, 152)
        Me.txtTelefono.MenuManager = Me.BarManager1
        Me.txtTelefono.Name = "txtTelefono"
        Me.txtTelefono.Size = New System.Drawing.Size(260, 20)
        Me.txtTelefono.TabIndex = 5
        '
        'lblEmail
        '
        Me.lblEmail.Location = New System.Drawing.Point(12, 183)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Text = "Email :"
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(140, 180)
        Me.txtEmail.MenuManager = Me.BarManager1
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(260, 20)
        Me.txtEmail.TabIndex = 6
        '
        'Man_Trabajador_Edit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 252)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.KeyPreview = True
        Me.Name = "Man_Trabajador_Edit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Trabajador"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.txtDni.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPaterno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMaterno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombres.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDireccion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTelefono.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents btnGrabar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblDni As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDni As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPaterno As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPaterno As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblMaterno As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtMaterno As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNombres As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNombres As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDireccion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDireccion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblTelefono As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTelefono As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblEmail As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtEmail As DevExpress.XtraEditors.TextEdit
End Class
