<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VentaRapidaVale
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
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colOk = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNumeroVale = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaCaducidad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colImporte = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPorcVale = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPorAplicar = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.lblImporteDocumento = New DevExpress.XtraEditors.LabelControl()
        Me.txtImporteDocumento = New DevExpress.XtraEditors.TextEdit()
        Me.lblTotalVale = New DevExpress.XtraEditors.LabelControl()
        Me.txtTotalVale = New DevExpress.XtraEditors.TextEdit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.txtImporteDocumento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalVale.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.barDockControlTop.Size = New System.Drawing.Size(600, 40)
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Size = New System.Drawing.Size(600, 0)
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 320)
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 320)
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView2
        Me.GridControl1.MenuManager = Me.BarManager1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        Me.GridView2.GridControl = Me.GridControl1
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colOk, Me.colNumeroVale, Me.colFechaCaducidad, Me.colImporte, Me.colPorcVale, Me.colPorAplicar})
        '
        'colOk
        '
        Me.colOk.Caption = "Aplicar"
        Me.colOk.FieldName = "ok"
        Me.colOk.Name = "colOk"
        Me.colOk.Visible = True
        Me.colOk.VisibleIndex = 0
        '
        'colNumeroVale
        '
        Me.colNumeroVale.Caption = "Nº Vale"
        Me.colNumeroVale.FieldName = "numero_vale"
        Me.colNumeroVale.Name = "colNumeroVale"
        Me.colNumeroVale.OptionsColumn.AllowEdit = False
        Me.colNumeroVale.Visible = True
        Me.colNumeroVale.VisibleIndex = 1
        '
        'colFechaCaducidad
        '
        Me.colFechaCaducidad.Caption = "Caduca"
        Me.colFechaCaducidad.FieldName = "fecha_caducidad"
        Me.colFechaCaducidad.Name = "colFechaCaducidad"
        Me.colFechaCaducidad.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colFechaCaducidad.DisplayFormat.FormatString = "dd/MM/yyyy"
        Me.colFechaCaducidad.OptionsColumn.AllowEdit = False
        Me.colFechaCaducidad.Visible = True
        Me.colFechaCaducidad.VisibleIndex = 2
        '
        'colImporte
        '
        Me.colImporte.Caption = "Importe"
        Me.colImporte.FieldName = "importe"
        Me.colImporte.Name = "colImporte"
        Me.colImporte.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colImporte.DisplayFormat.FormatString = "n2"
        Me.colImporte.OptionsColumn.AllowEdit = False
        Me.colImporte.Visible = True
        Me.colImporte.VisibleIndex = 3
        '
        'colPorcVale
        '
        Me.colPorcVale.Caption = "% Vale"
        Me.colPorcVale.FieldName = "porc_vale"
        Me.colPorcVale.Name = "colPorcVale"
        Me.colPorcVale.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPorcVale.DisplayFormat.FormatString = "n2"
        Me.colPorcVale.OptionsColumn.AllowEdit = False
        Me.colPorcVale.Visible = True
        Me.colPorcVale.VisibleIndex = 4
        '
        'colPorAplicar
        '
        Me.colPorAplicar.Caption = "Por Aplicar"
        Me.colPorAplicar.FieldName = "por_aplicar"
        Me.colPorAplicar.Name = "colPorAplicar"
        Me.colPorAplicar.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPorAplicar.DisplayFormat.FormatString = "n2"
        Me.colPorAplicar.OptionsColumn.AllowEdit = False
        Me.colPorAplicar.Visible = True
        Me.colPorAplicar.VisibleIndex = 5
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.lblImporteDocumento)
        Me.PanelControl1.Controls.Add(Me.txtImporteDocumento)
        Me.PanelControl1.Controls.Add(Me.lblTotalVale)
        Me.PanelControl1.Controls.Add(Me.txtTotalVale)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(600, 44)
        '
        'lblImporteDocumento
        '
        Me.lblImporteDocumento.Location = New System.Drawing.Point(12, 15)
        Me.lblImporteDocumento.Name = "lblImporteDocumento"
        Me.lblImporteDocumento.Text = "Importe Documento :"
        '
        'txtImporteDocumento
        '
        Me.txtImporteDocumento.Location = New System.Drawing.Point(130, 12)
        Me.txtImporteDocumento.MenuManager = Me.BarManager1
        Me.txtImporteDocumento.Name = "txtImporteDocumento"
        Me.txtImporteDocumento.Properties.ReadOnly = True
        Me.txtImporteDocumento.Size = New System.Drawing.Size(140, 20)
        Me.txtImporteDocumento.TabIndex = 1
        '
        'lblTotalVale
        '
        Me.lblTotalVale.Location = New System.Drawing.Point(310, 15)
        Me.lblTotalVale.Name = "lblTotalVale"
        Me.lblTotalVale.Text = "Total Vales :"
        '
        'txtTotalVale
        '
        Me.txtTotalVale.Location = New System.Drawing.Point(440, 12)
        Me.txtTotalVale.MenuManager = Me.BarManager1
        Me.txtTotalVale.Name = "txtTotalVale"
        Me.txtTotalVale.Properties.ReadOnly = True
        Me.txtTotalVale.Size = New System.Drawing.Size(140, 20)
        Me.txtTotalVale.TabIndex = 2
        '
        'VentaRapidaVale
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(600, 360)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.KeyPreview = True
        Me.Name = "VentaRapidaVale"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vales de Consumo a Aplicar"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.txtImporteDocumento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalVale.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colOk As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNumeroVale As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaCaducidad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colImporte As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPorcVale As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPorAplicar As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblImporteDocumento As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtImporteDocumento As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblTotalVale As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTotalVale As DevExpress.XtraEditors.TextEdit
End Class
