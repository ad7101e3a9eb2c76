<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CabeceraGuias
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
        Me.lblMovimiento = New DevExpress.XtraEditors.LabelControl()
        Me.cboMovimiento = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblFecha = New DevExpress.XtraEditors.LabelControl()
        Me.dteFecha = New DevExpress.XtraEditors.DateEdit()
        Me.lblSerie = New DevExpress.XtraEditors.LabelControl()
        Me.txtSerie = New DevExpress.XtraEditors.SpinEdit()
        Me.lblNumero = New DevExpress.XtraEditors.LabelControl()
        Me.txtNumero = New DevExpress.XtraEditors.SpinEdit()
        Me.lblPersona = New DevExpress.XtraEditors.LabelControl()
        Me.cboPersona = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblDireccion = New DevExpress.XtraEditors.LabelControl()
        Me.txtDireccion = New DevExpress.XtraEditors.TextEdit()
        Me.lblTransportista = New DevExpress.XtraEditors.LabelControl()
        Me.cboTransportista = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblAlmacenDestino = New DevExpress.XtraEditors.LabelControl()
        Me.cboAlmacenDestino = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblGlosa = New DevExpress.XtraEditors.LabelControl()
        Me.txtGlosa = New DevExpress.XtraEditors.MemoEdit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.cboMovimiento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteFecha.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSerie.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumero.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPersona.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDireccion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTransportista.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboAlmacenDestino.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.PanelControl1.Controls.Add(Me.lblMovimiento)
        Me.PanelControl1.Controls.Add(Me.cboMovimiento)
        Me.PanelControl1.Controls.Add(Me.lblFecha)
        Me.PanelControl1.Controls.Add(Me.dteFecha)
        Me.PanelControl1.Controls.Add(Me.lblSerie)
        Me.PanelControl1.Controls.Add(Me.txtSerie)
        Me.PanelControl1.Controls.Add(Me.lblNumero)
        Me.PanelControl1.Controls.Add(Me.txtNumero)
        Me.PanelControl1.Controls.Add(Me.lblPersona)
        Me.PanelControl1.Controls.Add(Me.cboPersona)
        Me.PanelControl1.Controls.Add(Me.lblDireccion)
        Me.PanelControl1.Controls.Add(Me.txtDireccion)
        Me.PanelControl1.Controls.Add(Me.lblTransportista)
        Me.PanelControl1.Controls.Add(Me.cboTransportista)
        Me.PanelControl1.Controls.Add(Me.lblAlmacenDestino)
        Me.PanelControl1.Controls.Add(Me.cboAlmacenDestino)
        Me.PanelControl1.Controls.Add(Me.lblGlosa)
        Me.PanelControl1.Controls.Add(Me.txtGlosa)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 40)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(420, 308)
        '
        'lblMovimiento
        '
        Me.lblMovimiento.Location = New System.Drawing.Point(12, 15)
        Me.lblMovimiento.Name = "lblMovimiento"
        Me.lblMovimiento.Text = "Movimiento :"
        '
        'cboMovimiento
        '
        Me.cboMovimiento.Location = New System.Drawing.Point(140, 12)
        Me.cboMovimiento.MenuManager = Me.BarManager1
        Me.cboMovimiento.Name = "cboMovimiento"
        Me.cboMovimiento.Size = New System.Drawing.Size(260, 20)
        Me.cboMovimiento.TabIndex = 0
        '
        'lblFecha
        '
        Me.lblFecha.Location = New System.Drawing.Point(12, 43)
        Me.lblFecha.Name = "lblFecha"
        Me.lblFecha.Text = "Fecha Emision :"
        '
        'dteFecha
        '
        Me.dteFecha.Location = New System.Drawing.Point(140, 40)
        Me.dteFecha.MenuManager = Me.BarManager1
        Me.dteFecha.Name = "dteFecha"
        Me.dteFecha.Size = New System.Drawing.Size(260, 20)
        Me.dteFecha.TabIndex = 1
        '
        'lblSerie
        '
        Me.lblSerie.Location = New System.Drawing.Point(12, 71)
        Me.lblSerie.Name = "lblSerie"
        Me.lblSerie.Text = "Serie :"
        '
        'txtSerie
        '
        Me.txtSerie.Location = New System.Drawing.Point(140, 68)
        Me.txtSerie.MenuManager = Me.BarManager1
        Me.txtSerie.Name = "txtSerie"
        Me.txtSerie.Size = New System.Drawing.Size(260, 20)
        Me.txtSerie.TabIndex = 2
        '
        'lblNumero
        '
        Me.lblNumero.Location = New System.Drawing.Point(12, 99)
        Me.lblNumero.Name = "lblNumero"
        Me.lblNumero.Text = "Numero :"
        '
        'txtNumero
        '
        Me.txtNumero.Location = New System.Drawing.Point(140, 96)
        Me.txtNumero.MenuManager = Me.BarManager1
        Me.txtNumero.Name = "txtNumero"
        Me.txtNumero.Size = New System.Drawing.Size(260, 20)
        Me.txtNumero.TabIndex = 3
        '
        'lblPersona
        '
        Me.lblPersona.Location = New System.Drawing.Point(12, 127)
        Me.lblPersona.Name = "lblPersona"
        Me.lblPersona.Text = "Destinatario :"
        '
        'cboPersona
        '
        Me.cboPersona.Location = New System.Drawing.Point(140, 124)
        Me.cboPersona.MenuManager = Me.BarManager1
        Me.cboPersona.Name = "cboPersona"
        Me.cboPersona.Size = New System.Drawing.Size(260, 20)
        Me.cboPersona.TabIndex = 4
        '
        'lblDireccion
        '
        Me.lblDireccion.Location = New System.Drawing.Point(12, 155)
        Me.lblDireccion.Name = "lblDireccion"
        Me.lblDireccion.Text = "Direccion Entrega :"
        '
        'txtDireccion
        '
        Me.txtDireccion.Location = New System.Drawing.Point(140, 152)
        Me.txtDireccion.MenuManager = Me.BarManager1
        Me.txtDireccion.Name = "txtDireccion"
        Me.txtDireccion.Size = New System.Drawing.Size(260, 20)
        Me.txtDireccion.TabIndex = 5
        '
        'lblTransportista
        '
        Me.lblTransportista.Location = New System.Drawing.Point(12, 183)
        Me.lblTransportista.Name = "lblTransportista"
        Me.lblTransportista.Text = "Transportista :"
        '
        'cboTransportista
        '
        Me.cboTransportista.Location = New System.Drawing.Point(140, 180)
        Me.cboTransportista.MenuManager = Me.BarManager1
        Me.cboTransportista.Name = "cboTransportista"
        Me.cboTransportista.Size = New System.Drawing.Size(260, 20)
        Me.cboTransportista.TabIndex = 6
        '
        'lblAlmacenDestino
        '
        Me.lblAlmacenDestino.Location = New System.Drawing.Point(12, 211)
        Me.lblAlmacenDestino.Name = "lblAlmacenDestino"
        Me.lblAlmacenDestino.Text = "Almacen Destino :"
        '
        'cboAlmacenDestino
        '
        Me.cboAlmacenDestino.Location = New System.Drawing.Point(140, 208)
        Me.cboAlmacenDestino.MenuManager = Me.BarManager1
        Me.cboAlmacenDestino.Name = "cboAlmacenDestino"
        Me.cboAlmacenDestino.Size = New System.Drawing.Size(260, 20)
        Me.cboAlmacenDestino.TabIndex = 7
        '
        'lblGlosa
        '
        Me.lblGlosa.Location = New System.Drawing.Point(12, 239)
        Me.lblGlosa.Name = "lblGlosa"
        Me.lblGlosa.Text = "Glosa :"
        '
        'txtGlosa
        '
        Me.txtGlosa.Location = New System.Drawing.Point(140, 236)
        Me.txtGlosa.MenuManager = Me.BarManager1
        Me.txtGlosa.Name = "txtGlosa"
        Me.txtGlosa.Size = New System.Drawing.Size(260, 60)
        Me.txtGlosa.TabIndex = 8
        '
        'CabeceraGuias
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 348)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.KeyPreview = True
        Me.Name = "CabeceraGuias"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cabecera de Guia"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.cboMovimiento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteFecha.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSerie.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumero.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPersona.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDireccion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTransportista.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboAlmacenDestino.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents lblMovimiento As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboMovimiento As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblFecha As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dteFecha As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblSerie As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSerie As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblNumero As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNumero As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblPersona As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboPersona As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblDireccion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDireccion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblTransportista As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboTransportista As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblAlmacenDestino As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboAlmacenDestino As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblGlosa As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtGlosa As DevExpress.XtraEditors.MemoEdit
End Class
