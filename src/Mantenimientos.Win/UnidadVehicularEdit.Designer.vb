<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UnidadVehicularEdit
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
        Me.lblPlaca = New DevExpress.XtraEditors.LabelControl()
        Me.txtPlaca = New DevExpress.XtraEditors.TextEdit()
        Me.lblTipo = New DevExpress.XtraEditors.LabelControl()
        Me.cboTipo = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblMarca = New DevExpress.XtraEditors.LabelControl()
        Me.cboMarca = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblModelo = New DevExpress.XtraEditors.LabelControl()
        Me.cboModelo = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblAnio = New DevExpress.XtraEditors.LabelControl()
        Me.txtAnio = New DevExpress.XtraEditors.SpinEdit()
        Me.lblSerie = New DevExpress.XtraEditors.LabelControl()
        Me.txtSerie = New DevExpress.XtraEditors.TextEdit()
        Me.lblComentario = New DevExpress.XtraEditors.LabelControl()
        Me.txtComentario = New DevExpress.XtraEditors.MemoEdit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.txtPlaca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTipo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboMarca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboModelo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAnio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSerie.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComentario.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 252)
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 252)
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.lblPlaca)
        Me.PanelControl1.Controls.Add(Me.txtPlaca)
        Me.PanelControl1.Controls.Add(Me.lblTipo)
        Me.PanelControl1.Controls.Add(Me.cboTipo)
        Me.PanelControl1.Controls.Add(Me.lblMarca)
        Me.PanelControl1.Controls.Add(Me.cboMarca)
        Me.PanelControl1.Controls.Add(Me.lblModelo)
        Me.PanelControl1.Controls.Add(Me.cboModelo)
        Me.PanelControl1.Controls.Add(Me.lblAnio)
        Me.PanelControl1.Controls.Add(Me.txtAnio)
        Me.PanelControl1.Controls.Add(Me.lblSerie)
        Me.PanelControl1.Controls.Add(Me.txtSerie)
        Me.PanelControl1.Controls.Add(Me.lblComentario)
        Me.PanelControl1.Controls.Add(Me.txtComentario)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 40)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(420, 252)
        '
        'lblPlaca
        '
        Me.lblPlaca.Location = New System.Drawing.Point(12, 15)
        Me.lblPlaca.Name = "lblPlaca"
        Me.lblPlaca.Text = "Placa :"
        '
        'txtPlaca
        '
        Me.txtPlaca.Location = New System.Drawing.Point(140, 12)
        Me.txtPlaca.MenuManager = Me.BarManager1
        Me.txtPlaca.Name = "txtPlaca"
        Me.txtPlaca.Size = New System.Drawing.Size(260, 20)
        Me.txtPlaca.TabIndex = 0
        '
        'lblTipo
        '
        Me.lblTipo.Location = New System.Drawing.Point(12, 43)
        Me.lblTipo.Name = "lblTipo"
        Me.lblTipo.Text = "Tipo :"
        '
        'cboTipo
        '
        Me.cboTipo.Location = New System.Drawing.Point(140, 40)
        Me.cboTipo.MenuManager = Me.BarManager1
        Me.cboTipo.Name = "cboTipo"
        Me.cboTipo.Size = New System.Drawing.Size(260, 20)
        Me.cboTipo.TabIndex = 1
        '
        'lblMarca
        '
        Me.lblMarca.Location = New System.Drawing.Point(12, 71)
        Me.lblMarca.Name = "lblMarca"
        Me.lblMarca.Text = "Marca :"
        '
        'cboMarca
        '
        Me.cboMarca.Location = New System.Drawing.Point(140, 68)
        Me.cboMarca.MenuManager = Me.BarManager1
        Me.cboMarca.Name = "cboMarca"
        Me.cboMarca.Size = New System.Drawing.Size(260, 20)
        Me.cboMarca.TabIndex = 2
        '
        'lblModelo
        '
        Me.lblModelo.Location = New System.Drawing.Point(12, 99)
        Me.lblModelo.Name = "lblModelo"
        Me.lblModelo.Text = "Modelo :"
        '
        'cboModelo
        '
        Me.cboModelo.Location = New System.Drawing.Point(140, 96)
        Me.cboModelo.MenuManager = Me.BarManager1
        Me.cboModelo.Name = "cboModelo"
        Me.cboModelo.Size = New System.Drawing.Size(260, 20)
        Me.cboModelo.TabIndex = 3
        '
        'lblAnio
        '
        Me.lblAnio.Location = New System.Drawing.Point(12, 127)
        Me.lblAnio.Name = "lblAnio"
        Me.lblAnio.Text = "Año :"
        '
        'txtAnio
        '
        Me.txtAnio.Location = New System.Drawing.Point(140, 124)
        Me.txtAnio.MenuManager = Me.BarManager1
        Me.txtAnio.Name = "txtAnio"
        Me.txtAnio.Size = New System.Drawing.Size(260, 20)
        Me.txtAnio.TabIndex = 4
        '
        'lblSerie
        '
        Me.lblSerie.Location = New System.Drawing.Point(12, 155)
        Me.lblSerie.Name = "lblSerie"
        Me.lblSerie.Text = "Serie :"
        '
        'txtSerie
        '
        Me.txtSerie.Location = New System.Drawing.Point(140, 152)
        Me.txtSerie.MenuManager = Me.BarManager1
        Me.txtSerie.Name = "txtSerie"
        Me.txtSerie.Size = New System.Drawing.Size(260, 20)
        Me.txtSerie.TabIndex = 5
        '
        'lblComentario
        '
        Me.lblComentario.Location = New System.Drawing.Point(12, 183)
        Me.lblComentario.Name = "lblComentario"
        Me.lblComentario.Text = "Comentario :"
        '
        'txtComentario
        '
        Me.txtComentario.Location = New System.Drawing.Point(140, 180)
        Me.txtComentario.MenuManager = Me.BarManager1
        Me.txtComentario.Name = "txtComentario"
        Me.txtComentario.Size = New System.Drawing.Size(260, 60)
        Me.txtComentario.TabIndex = 6
        '
        'UnidadVehicularEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 292)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.KeyPreview = True
        Me.Name = "UnidadVehicularEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Unidad Vehicular"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.txtPlaca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTipo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboMarca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboModelo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAnio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSerie.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComentario.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents lblPlaca As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPlaca As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblTipo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboTipo As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblMarca As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboMarca As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblModelo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboModelo As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblAnio As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAnio As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblSerie As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSerie As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblComentario As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtComentario As DevExpress.XtraEditors.MemoEdit
End Class
