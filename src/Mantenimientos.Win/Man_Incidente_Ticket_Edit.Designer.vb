<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Man_Incidente_Ticket_Edit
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
        Me.lblIncidente = New DevExpress.XtraEditors.LabelControl()
        Me.cboIncidente = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblEmpleado = New DevExpress.XtraEditors.LabelControl()
        Me.busEmpleado = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.lblGrupo = New DevExpress.XtraEditors.LabelControl()
        Me.txtGrupo = New DevExpress.XtraEditors.TextEdit()
        Me.lblDescripcion = New DevExpress.XtraEditors.LabelControl()
        Me.memDescripcion = New DevExpress.XtraEditors.MemoEdit()
        Me.lblHistorial = New DevExpress.XtraEditors.LabelControl()
        Me.memHistorial = New DevExpress.XtraEditors.MemoEdit()
        Me.lblAtencion = New DevExpress.XtraEditors.LabelControl()
        Me.memAtencion = New DevExpress.XtraEditors.MemoEdit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.cboIncidente.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGrupo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.memDescripcion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.memHistorial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.memAtencion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.barDockControlTop.Size = New System.Drawing.Size(520, 40)
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Size = New System.Drawing.Size(520, 0)
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 304)
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 304)
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.lblIncidente)
        Me.PanelControl1.Controls.Add(Me.cboIncidente)
        Me.PanelControl1.Controls.Add(Me.lblEmpleado)
        Me.PanelControl1.Controls.Add(Me.busEmpleado)
        Me.PanelControl1.Controls.Add(Me.lblGrupo)
        Me.PanelControl1.Controls.Add(Me.txtGrupo)
        Me.PanelControl1.Controls.Add(Me.lblDescripcion)
        Me.PanelControl1.Controls.Add(Me.memDescripcion)
        Me.PanelControl1.Controls.Add(Me.lblHistorial)
        Me.PanelControl1.Controls.Add(Me.memHistorial)
        Me.PanelControl1.Controls.Add(Me.lblAtencion)
        Me.PanelControl1.Controls.Add(Me.memAtencion)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 40)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(520, 304)
        '
        'lblIncidente
        '
        Me.lblIncidente.Location = New System.Drawing.Point(12, 15)
        Me.lblIncidente.Name = "lblIncidente"
        Me.lblIncidente.Text = "Tipo de incidente :"
        '
        'cboIncidente
        '
        Me.cboIncidente.Location = New System.Drawing.Point(140, 12)
        Me.cboIncidente.MenuManager = Me.BarManager1
        Me.cboIncidente.Name = "cboIncidente"
        Me.cboIncidente.Properties.NullText = ""
        Me.cboIncidente.Size = New System.Drawing.Size(360, 20)
        Me.cboIncidente.TabIndex = 0
        '
        'lblEmpleado
        '
        Me.lblEmpleado.Location = New System.Drawing.Point(12, 43)
        Me.lblEmpleado.Name = "lblEmpleado"
        Me.lblEmpleado.Text = "Empleado :"
        '
        'busEmpleado
        '
        Me.busEmpleado.Location = New System.Drawing.Point(140, 40)
        Me.busEmpleado.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Trabajador
        Me.busEmpleado.Name = "busEmpleado"
        Me.busEmpleado.Size = New System.Drawing.Size(360, 20)
        Me.busEmpleado.TabIndex = 1
        '
        'lblGrupo
        '
        Me.lblGrupo.Location = New System.Drawing.Point(12, 71)
        Me.lblGrupo.Name = "lblGrupo"
        Me.lblGrupo.Text = "Grupo :"
        '
        'txtGrupo
        '
        Me.txtGrupo.Location = New System.Drawing.Point(140, 68)
        Me.txtGrupo.MenuManager = Me.BarManager1
        Me.txtGrupo.Name = "txtGrupo"
        Me.txtGrupo.Size = New System.Drawing.Size(360, 20)
        Me.txtGrupo.TabIndex = 2
        '
        'lblDescripcion
        '
        Me.lblDescripcion.Location = New System.Drawing.Point(12, 99)
        Me.lblDescripcion.Name = "lblDescripcion"
        Me.lblDescripcion.Text = "Descripción :"
        '
        'memDescripcion
        '
        Me.memDescripcion.Location = New System.Drawing.Point(140, 96)
        Me.memDescripcion.MenuManager = Me.BarManager1
        Me.memDescripcion.Name = "memDescripcion"
        Me.memDescripcion.Size = New System.Drawing.Size(360, 60)
        Me.memDescripcion.TabIndex = 3
        '
        'lblHistorial
        '
        Me.lblHistorial.Location = New System.Drawing.Point(12, 167)
        Me.lblHistorial.Name = "lblHistorial"
        Me.lblHistorial.Text = "Seguimiento :"
        '
        'memHistorial
        '
        Me.memHistorial.Location = New System.Drawing.Point(140, 164)
        Me.memHistorial.MenuManager = Me.BarManager1
        Me.memHistorial.Name = "memHistorial"
        Me.memHistorial.Size = New System.Drawing.Size(360, 60)
        Me.memHistorial.TabIndex = 4
        '
        'lblAtencion
        '
        Me.lblAtencion.Location = New System.Drawing.Point(12, 235)
        Me.lblAtencion.Name = "lblAtencion"
        Me.lblAtencion.Text = "Atención :"
        '
        'memAtencion
        '
        Me.memAtencion.Location = New System.Drawing.Point(140, 232)
        Me.memAtencion.MenuManager = Me.BarManager1
        Me.memAtencion.Name = "memAtencion"
        Me.memAtencion.Size = New System.Drawing.Size(360, 60)
        Me.memAtencion.TabIndex = 5
        '
        'Man_Incidente_Ticket_Edit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(520, 344)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.KeyPreview = True
        Me.Name = "Man_Incidente_Ticket_Edit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ticket de Incidente"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.cboIncidente.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGrupo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.memDescripcion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.memHistorial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.memAtencion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents lblIncidente As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboIncidente As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblEmpleado As DevExpress.XtraEditors.LabelControl
    Friend WithEvents busEmpleado As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents lblGrupo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtGrupo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDescripcion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents memDescripcion As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents lblHistorial As DevExpress.XtraEditors.LabelControl
    Friend WithEvents memHistorial As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents lblAtencion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents memAtencion As DevExpress.XtraEditors.MemoEdit
End Class
