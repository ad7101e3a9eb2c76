<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AgenciasEdit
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
        Me.lblID = New DevExpress.XtraEditors.LabelControl()
        Me.txtID = New DevExpress.XtraEditors.TextEdit()
        Me.lblIdentificado = New DevExpress.XtraEditors.LabelControl()
        Me.txtIdentificado = New DevExpress.XtraEditors.TextEdit()
        Me.lblDoc = New DevExpress.XtraEditors.LabelControl()
        Me.txtDoc = New DevExpress.XtraEditors.TextEdit()
        Me.lblAgencia = New DevExpress.XtraEditors.LabelControl()
        Me.txtAgencia = New DevExpress.XtraEditors.TextEdit()
        Me.lblDireccion = New DevExpress.XtraEditors.LabelControl()
        Me.txtDireccion = New DevExpress.XtraEditors.TextEdit()
        Me.lblGlosa = New DevExpress.XtraEditors.LabelControl()
        Me.txtGlosa = New DevExpress.XtraEditors.MemoEdit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.txtID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIdentificado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDoc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDireccion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGlosa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.PanelControl1.Controls.Add(Me.lblID)
        Me.PanelControl1.Controls.Add(Me.txtID)
        Me.PanelControl1.Controls.Add(Me.lblIdentificado)
        Me.PanelControl1.Controls.Add(Me.txtIdentificado)
        Me.PanelControl1.Controls.Add(Me.lblDoc)
        Me.PanelControl1.Controls.Add(Me.txtDoc)
        Me.PanelControl1.Controls.Add(Me.lblAgencia)
        Me.PanelControl1.Controls.Add(Me.txtAgencia)
        Me.PanelControl1.Controls.Add(Me.lblDireccion)
        Me.PanelControl1.Controls.Add(Me.txtDireccion)
        Me.PanelControl1.Controls.Add(Me.lblGlosa)
        Me.PanelControl1.Controls.Add(Me.txtGlosa)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 40)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(420, 224)
        '
        'lblID
        '
        Me.lblID.Location = New System.Drawing.Point(12, 15)
        Me.lblID.Name = "lblID"
        Me.lblID.Text = "ID :"
        '
        'txtID
        '
        Me.txtID.Location = New System.Drawing.Point(140, 12)
        Me.txtID.MenuManager = Me.BarManager1
        Me.txtID.Name = "txtID"
        Me.txtID.Size = New System.Drawing.Size(260, 20)
        Me.txtID.TabIndex = 0
        '
        'lblIdentificado
        '
        Me.lblIdentificado.Location = New System.Drawing.Point(12, 43)
        Me.lblIdentificado.Name = "lblIdentificado"
        Me.lblIdentificado.Text = "Identificado :"
        '
        'txtIdentificado
        '
        Me.txtIdentificado.Location = New System.Drawing.Point(140, 40)
        Me.txtIdentificado.MenuManager = Me.BarManager1
        Me.txtIdentificado.Name = "txtIdentificado"
        Me.txtIdentificado.Size = New System.Drawing.Size(260, 20)
        Me.txtIdentificado.TabIndex = 1
        '
        'lblDoc
        '
        Me.lblDoc.Location = New System.Drawing.Point(12, 71)
        Me.lblDoc.Name = "lblDoc"
        Me.lblDoc.Text = "Nro. Documento :"
        '
        'txtDoc
        '
        Me.txtDoc.Location = New System.Drawing.Point(140, 68)
        Me.txtDoc.MenuManager = Me.BarManager1
        Me.txtDoc.Name = "txtDoc"
        Me.txtDoc.Size = New System.Drawing.Size(260, 20)
        Me.txtDoc.TabIndex = 2
        '
        'lblAgencia
        '
        Me.lblAgencia.Location = New System.Drawing.Point(12, 99)
        Me.lblAgencia.Name = "lblAgencia"
        Me.lblAgencia.Text = "Agencia :"
        '
        'txtAgencia
        '
        Me.txtAgencia.Location = New System.Drawing.Point(140, 96)
        Me.txtAgencia.MenuManager = Me.BarManager1
        Me.txtAgencia.Name = "txtAgencia"
        Me.txtAgencia.Size = New System.Drawing.Size(260, 20)
        Me.txtAgencia.TabIndex = 3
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
        'lblGlosa
        '
        Me.lblGlosa.Location = New System.Drawing.Point(12, 155)
        Me.lblGlosa.Name = "lblGlosa"
        Me.lblGlosa.Text = "Glosa :"
        '
        'txtGlosa
        '
        Me.txtGlosa.Location = New System.Drawing.Point(140, 152)
        Me.txtGlosa.MenuManager = Me.BarManager1
        Me.txtGlosa.Name = "txtGlosa"
        Me.txtGlosa.Size = New System.Drawing.Size(260, 60)
        Me.txtGlosa.TabIndex = 5
        '
        'AgenciasEdit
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
        Me.Name = "AgenciasEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Agencia"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.txtID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIdentificado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDoc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDireccion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGlosa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents lblID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblIdentificado As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtIdentificado As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDoc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDoc As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblAgencia As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAgencia As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDireccion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDireccion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblGlosa As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtGlosa As DevExpress.XtraEditors.MemoEdit
End Class
