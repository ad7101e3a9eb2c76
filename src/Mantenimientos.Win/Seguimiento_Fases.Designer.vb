<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Seguimiento_Fases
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
        Me.lblFaseActual = New DevExpress.XtraEditors.LabelControl()
        Me.txtFaseActual = New DevExpress.XtraEditors.TextEdit()
        Me.lblFase = New DevExpress.XtraEditors.LabelControl()
        Me.cboFase = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblResponsable = New DevExpress.XtraEditors.LabelControl()
        Me.cboResponsable = New DevExpress.XtraEditors.LookUpEdit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.txtFaseActual.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboFase.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboResponsable.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.PanelControl1.Controls.Add(Me.lblFaseActual)
        Me.PanelControl1.Controls.Add(Me.txtFaseActual)
        Me.PanelControl1.Controls.Add(Me.lblFase)
        Me.PanelControl1.Controls.Add(Me.cboFase)
        Me.PanelControl1.Controls.Add(Me.lblResponsable)
        Me.PanelControl1.Controls.Add(Me.cboResponsable)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 40)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(420, 100)
        '
        'lblFaseActual
        '
        Me.lblFaseActual.Location = New System.Drawing.Point(12, 15)
        Me.lblFaseActual.Name = "lblFaseActual"
        Me.lblFaseActual.Text = "Fase Actual :"
        '
        'txtFaseActual
        '
        Me.txtFaseActual.Location = New System.Drawing.Point(140, 12)
        Me.txtFaseActual.MenuManager = Me.BarManager1
        Me.txtFaseActual.Name = "txtFaseActual"
        Me.txtFaseActual.Size = New System.Drawing.Size(260, 20)
        Me.txtFaseActual.TabIndex = 0
        '
        'lblFase
        '
        Me.lblFase.Location = New System.Drawing.Point(12, 43)
        Me.lblFase.Name = "lblFase"
        Me.lblFase.Text = "Nueva Fase :"
        '
        'cboFase
        '
        Me.cboFase.Location = New System.Drawing.Point(140, 40)
        Me.cboFase.MenuManager = Me.BarManager1
        Me.cboFase.Name = "cboFase"
        Me.cboFase.Size = New System.Drawing.Size(260, 20)
        Me.cboFase.TabIndex = 1
        '
        'lblResponsable
        '
        Me.lblResponsable.Location = New System.Drawing.Point(12, 71)
        Me.lblResponsable.Name = "lblResponsable"
        Me.lblResponsable.Text = "Responsable :"
        '
        'cboResponsable
        '
        Me.cboResponsable.Location = New System.Drawing.Point(140, 68)
        Me.cboResponsable.MenuManager = Me.BarManager1
        Me.cboResponsable.Name = "cboResponsable"
        Me.cboResponsable.Size = New System.Drawing.Size(260, 20)
        Me.cboResponsable.TabIndex = 2
        '
        'Seguimiento_Fases
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 140)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.KeyPreview = True
        Me.Name = "Seguimiento_Fases"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Seguimiento de Fases"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.txtFaseActual.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboFase.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboResponsable.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents lblFaseActual As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFaseActual As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblFase As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboFase As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblResponsable As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboResponsable As DevExpress.XtraEditors.LookUpEdit
End Class
