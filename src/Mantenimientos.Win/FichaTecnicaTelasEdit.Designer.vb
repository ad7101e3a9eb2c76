<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FichaTecnicaTelasEdit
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
        Me.lblProducto = New DevExpress.XtraEditors.LabelControl()
        Me.txtProducto = New DevExpress.XtraEditors.TextEdit()
        Me.lblAncho = New DevExpress.XtraEditors.LabelControl()
        Me.txtAncho = New DevExpress.XtraEditors.TextEdit()
        Me.lblGenerico = New DevExpress.XtraEditors.LabelControl()
        Me.txtGenerico = New DevExpress.XtraEditors.TextEdit()
        Me.lblDensidad = New DevExpress.XtraEditors.LabelControl()
        Me.txtDensidad = New DevExpress.XtraEditors.TextEdit()
        Me.lblRendimiento = New DevExpress.XtraEditors.LabelControl()
        Me.txtRendimiento = New DevExpress.XtraEditors.TextEdit()
        Me.lblTubular = New DevExpress.XtraEditors.LabelControl()
        Me.txtTubular = New DevExpress.XtraEditors.TextEdit()
        Me.lblObservacion = New DevExpress.XtraEditors.LabelControl()
        Me.memObservacion = New DevExpress.XtraEditors.MemoEdit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.txtProducto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAncho.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGenerico.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDensidad.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRendimiento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTubular.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.memObservacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.barDockControlTop.Size = New System.Drawing.Size(460, 40)
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.lblProducto)
        Me.PanelControl1.Controls.Add(Me.txtProducto)
        Me.PanelControl1.Controls.Add(Me.lblAncho)
        Me.PanelControl1.Controls.Add(Me.txtAncho)
        Me.PanelControl1.Controls.Add(Me.lblGenerico)
        Me.PanelControl1.Controls.Add(Me.txtGenerico)
        Me.PanelControl1.Controls.Add(Me.lblDensidad)
        Me.PanelControl1.Controls.Add(Me.txtDensidad)
        Me.PanelControl1.Controls.Add(Me.lblRendimiento)
        Me.PanelControl1.Controls.Add(Me.txtRendimiento)
        Me.PanelControl1.Controls.Add(Me.lblTubular)
        Me.PanelControl1.Controls.Add(Me.txtTubular)
        Me.PanelControl1.Controls.Add(Me.lblObservacion)
        Me.PanelControl1.Controls.Add(Me.memObservacion)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 40)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(460, 252)
        '
        'lblProducto
        '
        Me.lblProducto.Location = New System.Drawing.Point(12, 15)
        Me.lblProducto.Name = "lblProducto"
        Me.lblProducto.Text = "Tela :"
        '
        'txtProducto
        '
        Me.txtProducto.Location = New System.Drawing.Point(140, 12)
        Me.txtProducto.MenuManager = Me.BarManager1
        Me.txtProducto.Name = "txtProducto"
        Me.txtProducto.Properties.ReadOnly = True
        Me.txtProducto.Size = New System.Drawing.Size(300, 20)
        Me.txtProducto.TabIndex = 0
        '
        'lblAncho
        '
        Me.lblAncho.Location = New System.Drawing.Point(12, 43)
        Me.lblAncho.Name = "lblAncho"
        Me.lblAncho.Text = "Ancho :"
        '
        'txtAncho
        '
        Me.txtAncho.Location = New System.Drawing.Point(140, 40)
        Me.txtAncho.MenuManager = Me.BarManager1
        Me.txtAncho.Name = "txtAncho"
        Me.txtAncho.Size = New System.Drawing.Size(300, 20)
        Me.txtAncho.TabIndex = 1
        '
        'lblGenerico
        '
        Me.lblGenerico.Location = New System.Drawing.Point(12, 71)
        Me.lblGenerico.Name = "lblGenerico"
        Me.lblGenerico.Text = "Código genérico :"
        '
        'txtGenerico
        '
        Me.txtGenerico.Location = New System.Drawing.Point(140, 68)
        Me.txtGenerico.MenuManager = Me.BarManager1
        Me.txtGenerico.Name = "txtGenerico"
        Me.txtGenerico.Size = New System.Drawing.Size(300, 20)
        Me.txtGenerico.TabIndex = 2
        '
        'lblDensidad
        '
        Me.lblDensidad.Location = New System.Drawing.Point(12, 99)
        Me.lblDensidad.Name = "lblDensidad"
        Me.lblDensidad.Text = "Densidad :"
        '
        'txtDensidad
        '
        Me.txtDensidad.Location = New System.Drawing.Point(140, 96)
        Me.txtDensidad.MenuManager = Me.BarManager1
        Me.txtDensidad.Name = "txtDensidad"
        Me.txtDensidad.Size = New System.Drawing.Size(300, 20)
        Me.txtDensidad.TabIndex = 3
        '
        'lblRendimiento
        '
        Me.lblRendimiento.Location = New System.Drawing.Point(12, 127)
        Me.lblRendimiento.Name = "lblRendimiento"
        Me.lblRendimiento.Text = "Rendimiento :"
        '
        'txtRendimiento
        '
        Me.txtRendimiento.Location = New System.Drawing.Point(140, 124)
        Me.txtRendimiento.MenuManager = Me.BarManager1
        Me.txtRendimiento.Name = "txtRendimiento"
        Me.txtRendimiento.Size = New System.Drawing.Size(300, 20)
        Me.txtRendimiento.TabIndex = 4
        '
        'lblTubular
        '
        Me.lblTubular.Location = New System.Drawing.Point(12, 155)
        Me.lblTubular.Name = "lblTubular"
        Me.lblTubular.Text = "Tubular / Abierta :"
        '
        'txtTubular
        '
        Me.txtTubular.Location = New System.Drawing.Point(140, 152)
        Me.txtTubular.MenuManager = Me.BarManager1
        Me.txtTubular.Name = "txtTubular"
        Me.txtTubular.Size = New System.Drawing.Size(300, 20)
        Me.txtTubular.TabIndex = 5
        '
        'lblObservacion
        '
        Me.lblObservacion.Location = New System.Drawing.Point(12, 183)
        Me.lblObservacion.Name = "lblObservacion"
        Me.lblObservacion.Text = "Observación :"
        '
        'memObservacion
        '
        Me.memObservacion.Location = New System.Drawing.Point(140, 180)
        Me.memObservacion.MenuManager = Me.BarManager1
        Me.memObservacion.Name = "memObservacion"
        Me.memObservacion.Size = New System.Drawing.Size(300, 60)
        Me.memObservacion.TabIndex = 6
        '
        'FichaTecnicaTelasEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(460, 292)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.KeyPreview = True
        Me.Name = "FichaTecnicaTelasEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ficha Técnica de Tela"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.txtProducto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAncho.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGenerico.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDensidad.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRendimiento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTubular.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.memObservacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents lblProducto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtProducto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblAncho As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAncho As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblGenerico As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtGenerico As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDensidad As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDensidad As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblRendimiento As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtRendimiento As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblTubular As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTubular As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblObservacion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents memObservacion As DevExpress.XtraEditors.MemoEdit
End Class
