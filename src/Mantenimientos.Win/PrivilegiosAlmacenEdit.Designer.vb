<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrivilegiosAlmacenEdit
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
        Me.lblUsuario = New DevExpress.XtraEditors.LabelControl()
        Me.cboUsuario = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblMovimiento = New DevExpress.XtraEditors.LabelControl()
        Me.cboMovimiento = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblLeer = New DevExpress.XtraEditors.LabelControl()
        Me.chkLeer = New DevExpress.XtraEditors.CheckEdit()
        Me.lblEscribir = New DevExpress.XtraEditors.LabelControl()
        Me.chkEscribir = New DevExpress.XtraEditors.CheckEdit()
        Me.lblEliminar = New DevExpress.XtraEditors.LabelControl()
        Me.chkEliminar = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.cboUsuario.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboMovimiento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkLeer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEscribir.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEliminar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.lblUsuario)
        Me.PanelControl1.Controls.Add(Me.cboUsuario)
        Me.PanelControl1.Controls.Add(Me.lblMovimiento)
        Me.PanelControl1.Controls.Add(Me.cboMovimiento)
        Me.PanelControl1.Controls.Add(Me.lblLeer)
        Me.PanelControl1.Controls.Add(Me.chkLeer)
        Me.PanelControl1.Controls.Add(Me.lblEscribir)
        Me.PanelControl1.Controls.Add(Me.chkEscribir)
        Me.PanelControl1.Controls.Add(Me.lblEliminar)
        Me.PanelControl1.Controls.Add(Me.chkEliminar)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 40)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(420, 156)
        '
        'lblUsuario
        '
        Me.lblUsuario.Location = New System.Drawing.Point(12, 15)
        Me.lblUsuario.Name = "lblUsuario"
        Me.lblUsuario.Text = "Usuario :"
        '
        'cboUsuario
        '
        Me.cboUsuario.Location = New System.Drawing.Point(140, 12)
        Me.cboUsuario.MenuManager = Me.BarManager1
        Me.cboUsuario.Name = "cboUsuario"
        Me.cboUsuario.Size = New System.Drawing.Size(260, 20)
        Me.cboUsuario.TabIndex = 0
        '
        'lblMovimiento
        '
        Me.lblMovimiento.Location = New System.Drawing.Point(12, 43)
        Me.lblMovimiento.Name = "lblMovimiento"
        Me.lblMovimiento.Text = "Movimiento :"
        '
        'cboMovimiento
        '
        Me.cboMovimiento.Location = New System.Drawing.Point(140, 40)
        Me.cboMovimiento.MenuManager = Me.BarManager1
        Me.cboMovimiento.Name = "cboMovimiento"
        Me.cboMovimiento.Size = New System.Drawing.Size(260, 20)
        Me.cboMovimiento.TabIndex = 1
        '
        'lblLeer
        '
        Me.lblLeer.Location = New System.Drawing.Point(12, 71)
        Me.lblLeer.Name = "lblLeer"
        Me.lblLeer.Text = "Leer :"
        '
        'chkLeer
        '
        Me.chkLeer.Location = New System.Drawing.Point(140, 68)
        Me.chkLeer.MenuManager = Me.BarManager1
        Me.chkLeer.Name = "chkLeer"
        Me.chkLeer.Size = New System.Drawing.Size(260, 20)
        Me.chkLeer.TabIndex = 2
        Me.chkLeer.Properties.Caption = ""
        '
        'lblEscribir
        '
        Me.lblEscribir.Location = New System.Drawing.Point(12, 99)
        Me.lblEscribir.Name = "lblEscribir"
        Me.lblEscribir.Text = "Escribir :"
        '
        'chkEscribir
        '
        Me.chkEscribir.Location = New System.Drawing.Point(140, 96)
        Me.chkEscribir.MenuManager = Me.BarManager1
        Me.chkEscribir.Name = "chkEscribir"
        Me.chkEscribir.Size = New System.Drawing.Size(260, 20)
        Me.chkEscribir.TabIndex = 3
        Me.chkEscribir.Properties.Caption = ""
        '
        'lblEliminar
        '
        Me.lblEliminar.Location = New System.Drawing.Point(12, 127)
        Me.lblEliminar.Name = "lblEliminar"
        Me.lblEliminar.Text = "Eliminar :"
        '
        'chkEliminar
        '
        Me.chkEliminar.Location = New System.Drawing.Point(140, 124)
        Me.chkEliminar.MenuManager = Me.BarManager1
        Me.chkEliminar.Name = "chkEliminar"
        Me.chkEliminar.Size = New System.Drawing.Size(260, 20)
        Me.chkEliminar.TabIndex = 4
        Me.chkEliminar.Properties.Caption = ""
        '
        'PrivilegiosAlmacenEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 196)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.KeyPreview = True
        Me.Name = "PrivilegiosAlmacenEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Privilegios por Almacen"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.cboUsuario.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboMovimiento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkLeer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEscribir.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEliminar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents lblUsuario As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboUsuario As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblMovimiento As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboMovimiento As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblLeer As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkLeer As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblEscribir As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkEscribir As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblEliminar As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkEliminar As DevExpress.XtraEditors.CheckEdit
End Class
