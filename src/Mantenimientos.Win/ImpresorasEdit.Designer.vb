<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ImpresorasEdit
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
        Me.lblCodigo = New DevExpress.XtraEditors.LabelControl()
        Me.txtCodigo = New DevExpress.XtraEditors.TextEdit()
        Me.lblMarca = New DevExpress.XtraEditors.LabelControl()
        Me.txtMarca = New DevExpress.XtraEditors.TextEdit()
        Me.lblRuta = New DevExpress.XtraEditors.LabelControl()
        Me.txtRuta = New DevExpress.XtraEditors.TextEdit()
        Me.lblUso = New DevExpress.XtraEditors.LabelControl()
        Me.txtUso = New DevExpress.XtraEditors.SpinEdit()
        Me.lblColumnas = New DevExpress.XtraEditors.LabelControl()
        Me.txtColumnas = New DevExpress.XtraEditors.SpinEdit()
        Me.lblObservaciones = New DevExpress.XtraEditors.LabelControl()
        Me.txtObservaciones = New DevExpress.XtraEditors.MemoEdit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.txtCodigo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMarca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRuta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUso.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtColumnas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObservaciones.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.PanelControl1.Controls.Add(Me.lblCodigo)
        Me.PanelControl1.Controls.Add(Me.txtCodigo)
        Me.PanelControl1.Controls.Add(Me.lblMarca)
        Me.PanelControl1.Controls.Add(Me.txtMarca)
        Me.PanelControl1.Controls.Add(Me.lblRuta)
        Me.PanelControl1.Controls.Add(Me.txtRuta)
        Me.PanelControl1.Controls.Add(Me.lblUso)
        Me.PanelControl1.Controls.Add(Me.txtUso)
        Me.PanelControl1.Controls.Add(Me.lblColumnas)
        Me.PanelControl1.Controls.Add(Me.txtColumnas)
        Me.PanelControl1.Controls.Add(Me.lblObservaciones)
        Me.PanelControl1.Controls.Add(Me.txtObservaciones)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 40)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(420, 224)
        '
        'lblCodigo
        '
        Me.lblCodigo.Location = New System.Drawing.Point(12, 15)
        Me.lblCodigo.Name = "lblCodigo"
        Me.lblCodigo.Text = "Codigo :"
        '
        'txtCodigo
        '
        Me.txtCodigo.Location = New System.Drawing.Point(140, 12)
        Me.txtCodigo.MenuManager = Me.BarManager1
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.Size = New System.Drawing.Size(260, 20)
        Me.txtCodigo.TabIndex = 0
        '
        'lblMarca
        '
        Me.lblMarca.Location = New System.Drawing.Point(12, 43)
        Me.lblMarca.Name = "lblMarca"
        Me.lblMarca.Text = "Marca :"
        '
        'txtMarca
        '
        Me.txtMarca.Location = New System.Drawing.Point(140, 40)
        Me.txtMarca.MenuManager = Me.BarManager1
        Me.txtMarca.Name = "txtMarca"
        Me.txtMarca.Size = New System.Drawing.Size(260, 20)
        Me.txtMarca.TabIndex = 1
        '
        'lblRuta
        '
        Me.lblRuta.Location = New System.Drawing.Point(12, 71)
        Me.lblRuta.Name = "lblRuta"
        Me.lblRuta.Text = "Ruta :"
        '
        'txtRuta
        '
        Me.txtRuta.Location = New System.Drawing.Point(140, 68)
        Me.txtRuta.MenuManager = Me.BarManager1
        Me.txtRuta.Name = "txtRuta"
        Me.txtRuta.Size = New System.Drawing.Size(260, 20)
        Me.txtRuta.TabIndex = 2
        '
        'lblUso
        '
        Me.lblUso.Location = New System.Drawing.Point(12, 99)
        Me.lblUso.Name = "lblUso"
        Me.lblUso.Text = "Uso :"
        '
        'txtUso
        '
        Me.txtUso.Location = New System.Drawing.Point(140, 96)
        Me.txtUso.MenuManager = Me.BarManager1
        Me.txtUso.Name = "txtUso"
        Me.txtUso.Size = New System.Drawing.Size(260, 20)
        Me.txtUso.TabIndex = 3
        '
        'lblColumnas
        '
        Me.lblColumnas.Location = New System.Drawing.Point(12, 127)
        Me.lblColumnas.Name = "lblColumnas"
        Me.lblColumnas.Text = "Columnas :"
        '
        'txtColumnas
        '
        Me.txtColumnas.Location = New System.Drawing.Point(140, 124)
        Me.txtColumnas.MenuManager = Me.BarManager1
        Me.txtColumnas.Name = "txtColumnas"
        Me.txtColumnas.Size = New System.Drawing.Size(260, 20)
        Me.txtColumnas.TabIndex = 4
        '
        'lblObservaciones
        '
        Me.lblObservaciones.Location = New System.Drawing.Point(12, 155)
        Me.lblObservaciones.Name = "lblObservaciones"
        Me.lblObservaciones.Text = "Observaciones :"
        '
        'txtObservaciones
        '
        Me.txtObservaciones.Location = New System.Drawing.Point(140, 152)
        Me.txtObservaciones.MenuManager = Me.BarManager1
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.Size = New System.Drawing.Size(260, 60)
        Me.txtObservaciones.TabIndex = 5
        '
        'ImpresorasEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 264)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.KeyPreview = True
        Me.Name = "ImpresorasEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Impresora"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.txtCodigo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMarca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRuta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUso.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtColumnas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObservaciones.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents lblCodigo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCodigo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblMarca As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtMarca As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblRuta As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtRuta As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblUso As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtUso As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblColumnas As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtColumnas As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblObservaciones As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtObservaciones As DevExpress.XtraEditors.MemoEdit
End Class
