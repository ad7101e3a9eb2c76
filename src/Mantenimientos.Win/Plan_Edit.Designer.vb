<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Plan_Edit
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
        Me.lblTitulo = New DevExpress.XtraEditors.LabelControl()
        Me.txtTitulo = New DevExpress.XtraEditors.TextEdit()
        Me.lblMarca = New DevExpress.XtraEditors.LabelControl()
        Me.cboMarca = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblTipo = New DevExpress.XtraEditors.LabelControl()
        Me.txtTipo = New DevExpress.XtraEditors.TextEdit()
        Me.lblInicio = New DevExpress.XtraEditors.LabelControl()
        Me.dteInicio = New DevExpress.XtraEditors.DateEdit()
        Me.lblFin = New DevExpress.XtraEditors.LabelControl()
        Me.dteFin = New DevExpress.XtraEditors.DateEdit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.txtTitulo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboMarca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTipo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteFin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.PanelControl1.Controls.Add(Me.lblTitulo)
        Me.PanelControl1.Controls.Add(Me.txtTitulo)
        Me.PanelControl1.Controls.Add(Me.lblMarca)
        Me.PanelControl1.Controls.Add(Me.cboMarca)
        Me.PanelControl1.Controls.Add(Me.lblTipo)
        Me.PanelControl1.Controls.Add(Me.txtTipo)
        Me.PanelControl1.Controls.Add(Me.lblInicio)
        Me.PanelControl1.Controls.Add(Me.dteInicio)
        Me.PanelControl1.Controls.Add(Me.lblFin)
        Me.PanelControl1.Controls.Add(Me.dteFin)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 40)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(420, 156)
        '
        'lblTitulo
        '
        Me.lblTitulo.Location = New System.Drawing.Point(12, 15)
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Text = "Titulo :"
        '
        'txtTitulo
        '
        Me.txtTitulo.Location = New System.Drawing.Point(140, 12)
        Me.txtTitulo.MenuManager = Me.BarManager1
        Me.txtTitulo.Name = "txtTitulo"
        Me.txtTitulo.Size = New System.Drawing.Size(260, 20)
        Me.txtTitulo.TabIndex = 0
        '
        'lblMarca
        '
        Me.lblMarca.Location = New System.Drawing.Point(12, 43)
        Me.lblMarca.Name = "lblMarca"
        Me.lblMarca.Text = "Marca :"
        '
        'cboMarca
        '
        Me.cboMarca.Location = New System.Drawing.Point(140, 40)
        Me.cboMarca.MenuManager = Me.BarManager1
        Me.cboMarca.Name = "cboMarca"
        Me.cboMarca.Size = New System.Drawing.Size(260, 20)
        Me.cboMarca.TabIndex = 1
        '
        'lblTipo
        '
        Me.lblTipo.Location = New System.Drawing.Point(12, 71)
        Me.lblTipo.Name = "lblTipo"
        Me.lblTipo.Text = "Tipo de Plan :"
        '
        'txtTipo
        '
        Me.txtTipo.Location = New System.Drawing.Point(140, 68)
        Me.txtTipo.MenuManager = Me.BarManager1
        Me.txtTipo.Name = "txtTipo"
        Me.txtTipo.Size = New System.Drawing.Size(260, 20)
        Me.txtTipo.TabIndex = 2
        '
        'lblInicio
        '
        Me.lblInicio.Location = New System.Drawing.Point(12, 99)
        Me.lblInicio.Name = "lblInicio"
        Me.lblInicio.Text = "Fecha Inicio :"
        '
        'dteInicio
        '
        Me.dteInicio.Location = New System.Drawing.Point(140, 96)
        Me.dteInicio.MenuManager = Me.BarManager1
        Me.dteInicio.Name = "dteInicio"
        Me.dteInicio.Size = New System.Drawing.Size(260, 20)
        Me.dteInicio.TabIndex = 3
        '
        'lblFin
        '
        Me.lblFin.Location = New System.Drawing.Point(12, 127)
        Me.lblFin.Name = "lblFin"
        Me.lblFin.Text = "Fecha Fin :"
        '
        'dteFin
        '
        Me.dteFin.Location = New System.Drawing.Point(140, 124)
        Me.dteFin.MenuManager = Me.BarManager1
        Me.dteFin.Name = "dteFin"
        Me.dteFin.Size = New System.Drawing.Size(260, 20)
        Me.dteFin.TabIndex = 4
        '
        'Plan_Edit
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
        Me.Name = "Plan_Edit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Plan"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.txtTitulo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboMarca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTipo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteFin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents lblTitulo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTitulo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblMarca As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboMarca As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblTipo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTipo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblInicio As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dteInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblFin As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dteFin As DevExpress.XtraEditors.DateEdit
End Class
