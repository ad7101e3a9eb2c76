<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Tran_Documento_Cancelacion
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
        Me.btnEliminar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.lblDocumento = New DevExpress.XtraEditors.LabelControl()
        Me.txtDocumento = New DevExpress.XtraEditors.TextEdit()
        Me.lblCliente = New DevExpress.XtraEditors.LabelControl()
        Me.txtCliente = New DevExpress.XtraEditors.TextEdit()
        Me.lblTotal = New DevExpress.XtraEditors.LabelControl()
        Me.txtTotal = New DevExpress.XtraEditors.TextEdit()
        Me.lblACuenta = New DevExpress.XtraEditors.LabelControl()
        Me.txtACuenta = New DevExpress.XtraEditors.TextEdit()
        Me.lblSaldo = New DevExpress.XtraEditors.LabelControl()
        Me.txtSaldo = New DevExpress.XtraEditors.TextEdit()
        Me.lblFecha = New DevExpress.XtraEditors.LabelControl()
        Me.deFecha = New DevExpress.XtraEditors.DateEdit()
        Me.lblFormaPago = New DevExpress.XtraEditors.LabelControl()
        Me.cbFormaPago = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblImporte = New DevExpress.XtraEditors.LabelControl()
        Me.txtImporte = New DevExpress.XtraEditors.TextEdit()
        Me.lblReferencia = New DevExpress.XtraEditors.LabelControl()
        Me.txtReferencia = New DevExpress.XtraEditors.TextEdit()
        Me.lblGlosa = New DevExpress.XtraEditors.LabelControl()
        Me.txtGlosa = New DevExpress.XtraEditors.TextEdit()
        Me.gcMovimientos = New DevExpress.XtraGrid.GridControl()
        Me.gvMovimientos = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colMovimiento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFecha = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFormaPago = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMoneda = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colImporte = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReferencia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGlosa = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.txtDocumento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCliente.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtACuenta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSaldo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFecha.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbFormaPago.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImporte.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReferencia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGlosa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcMovimientos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvMovimientos, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnGrabar, Me.btnEliminar, Me.btnSalir})
        Me.BarManager1.MaxItemId = 3
        '
        'Bar1
        '
        Me.Bar1.BarName = "Herramientas"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnGrabar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnEliminar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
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
        'btnEliminar
        '
        Me.btnEliminar.Caption = "Anular [F3]"
        Me.btnEliminar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnEliminar.Id = 1
        Me.btnEliminar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F3)
        Me.btnEliminar.LargeGlyph = My.Resources.Resources.delete
        Me.btnEliminar.Name = "btnEliminar"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnSalir.Caption = "Salir [ESC]"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnSalir.Id = 2
        Me.btnSalir.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Escape)
        Me.btnSalir.LargeGlyph = My.Resources.Resources._next
        Me.btnSalir.Name = "btnSalir"
        '
        'barDockControls
        '
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Size = New System.Drawing.Size(660, 40)
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.lblDocumento)
        Me.PanelControl1.Controls.Add(Me.txtDocumento)
        Me.PanelControl1.Controls.Add(Me.lblCliente)
        Me.PanelControl1.Controls.Add(Me.txtCliente)
        Me.PanelControl1.Controls.Add(Me.lblTotal)
        Me.PanelControl1.Controls.Add(Me.txtTotal)
        Me.PanelControl1.Controls.Add(Me.lblACuenta)
        Me.PanelControl1.Controls.Add(Me.txtACuenta)
        Me.PanelControl1.Controls.Add(Me.lblSaldo)
        Me.PanelControl1.Controls.Add(Me.txtSaldo)
        Me.PanelControl1.Controls.Add(Me.lblFecha)
        Me.PanelControl1.Controls.Add(Me.deFecha)
        Me.PanelControl1.Controls.Add(Me.lblFormaPago)
        Me.PanelControl1.Controls.Add(Me.cbFormaPago)
        Me.PanelControl1.Controls.Add(Me.lblImporte)
        Me.PanelControl1.Controls.Add(Me.txtImporte)
        Me.PanelControl1.Controls.Add(Me.lblReferencia)
        Me.PanelControl1.Controls.Add(Me.txtReferencia)
        Me.PanelControl1.Controls.Add(Me.lblGlosa)
        Me.PanelControl1.Controls.Add(Me.txtGlosa)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 40)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(660, 156)
        '
        'lblDocumento
        '
        Me.lblDocumento.Location = New System.Drawing.Point(12, 15)
        Me.lblDocumento.Name = "lblDocumento"
        Me.lblDocumento.Text = "Documento :"
        '
        'txtDocumento
        '
        Me.txtDocumento.Location = New System.Drawing.Point(120, 12)
        Me.txtDocumento.MenuManager = Me.BarManager1
        Me.txtDocumento.Name = "txtDocumento"
        Me.txtDocumento.Properties.ReadOnly = True
        Me.txtDocumento.Size = New System.Drawing.Size(180, 20)
        Me.txtDocumento.TabIndex = 0
        '
        'lblCliente
        '
        Me.lblCliente.Location = New System.Drawing.Point(320, 15)
        Me.lblCliente.Name = "lblCliente"
        Me.lblCliente.Text = "Cliente :"
        '
        'txtCliente
        '
        Me.txtCliente.Location = New System.Drawing.Point(428, 12)
        Me.txtCliente.MenuManager = Me.BarManager1
        Me.txtCliente.Name = "txtCliente"
        Me.txtCliente.Properties.ReadOnly = True
        Me.txtCliente.Size = New System.Drawing.Size(200, 20)
        Me.txtCliente.TabIndex = 1
        '
        'lblTotal
        '
        Me.lblTotal.Location = New System.Drawing.Point(12, 43)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Text = "Total :"
        '
        'txtTotal
        '
        Me.txtTotal.Location = New System.Drawing.Point(120, 40)
        Me.txtTotal.MenuManager = Me.BarManager1
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Properties.ReadOnly = True
        Me.txtTotal.Properties.DisplayFormat.FormatString = "n2"
        Me.txtTotal.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTotal.Size = New System.Drawing.Size(120, 20)
        Me.txtTotal.TabIndex = 2
        '
        'lblACuenta
        '
        Me.lblACuenta.Location = New System.Drawing.Point(320, 43)
        Me.lblACuenta.Name = "lblACuenta"
        Me.lblACuenta.Text = "A Cuenta :"
        '
        'txtACuenta
        '
        Me.txtACuenta.Location = New System.Drawing.Point(428, 40)
        Me.txtACuenta.MenuManager = Me.BarManager1
        Me.txtACuenta.Name = "txtACuenta"
        Me.txtACuenta.Properties.ReadOnly = True
        Me.txtACuenta.Properties.DisplayFormat.FormatString = "n2"
        Me.txtACuenta.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtACuenta.Size = New System.Drawing.Size(120, 20)
        Me.txtACuenta.TabIndex = 3
        '
        'lblSaldo
        '
        Me.lblSaldo.Location = New System.Drawing.Point(12, 71)
        Me.lblSaldo.Name = "lblSaldo"
        Me.lblSaldo.Text = "Saldo :"
        '
        'txtSaldo
        '
        Me.txtSaldo.Location = New System.Drawing.Point(120, 68)
        Me.txtSaldo.MenuManager = Me.BarManager1
        Me.txtSaldo.Name = "txtSaldo"
        Me.txtSaldo.Properties.ReadOnly = True
        Me.txtSaldo.Properties.DisplayFormat.FormatString = "n2"
        Me.txtSaldo.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtSaldo.Size = New System.Drawing.Size(120, 20)
        Me.txtSaldo.TabIndex = 4
        '
        'lblFecha
        '
        Me.lblFecha.Location = New System.Drawing.Point(320, 71)
        Me.lblFecha.Name = "lblFecha"
        Me.lblFecha.Text = "Fecha :"
        '
        'deFecha
        '
        Me.deFecha.Location = New System.Drawing.Point(428, 68)
        Me.deFecha.MenuManager = Me.BarManager1
        Me.deFecha.Name = "deFecha"
        Me.deFecha.Size = New System.Drawing.Size(120, 20)
        Me.deFecha.TabIndex = 5
        '
        'lblFormaPago
        '
        Me.lblFormaPago.Location = New System.Drawing.Point(12, 99)
        Me.lblFormaPago.Name = "lblFormaPago"
        Me.lblFormaPago.Text = "Forma de Pago :"
        '
        'cbFormaPago
        '
        Me.cbFormaPago.Location = New System.Drawing.Point(120, 96)
        Me.cbFormaPago.MenuManager = Me.BarManager1
        Me.cbFormaPago.Name = "cbFormaPago"
        Me.cbFormaPago.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_forma_pagoventa", "codigo_forma_pagoventa", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("forma_pagoventa", "forma_pagoventa")})
        Me.cbFormaPago.Properties.DisplayMember = "forma_pagoventa"
        Me.cbFormaPago.Properties.NullText = ""
        Me.cbFormaPago.Properties.ValueMember = "codigo_forma_pagoventa"
        Me.cbFormaPago.Size = New System.Drawing.Size(180, 20)
        Me.cbFormaPago.TabIndex = 6
        '
        'lblImporte
        '
        Me.lblImporte.Location = New System.Drawing.Point(320, 99)
        Me.lblImporte.Name = "lblImporte"
        Me.lblImporte.Text = "Importe :"
        '
        'txtImporte
        '
        Me.txtImporte.Location = New System.Drawing.Point(428, 96)
        Me.txtImporte.MenuManager = Me.BarManager1
        Me.txtImporte.Name = "txtImporte"
        Me.txtImporte.Properties.DisplayFormat.FormatString = "n2"
        Me.txtImporte.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtImporte.Size = New System.Drawing.Size(120, 20)
        Me.txtImporte.TabIndex = 7
        '
        'lblReferencia
        '
        Me.lblReferencia.Location = New System.Drawing.Point(12, 127)
        Me.lblReferencia.Name = "lblReferencia"
        Me.lblReferencia.Text = "Referencia :"
        '
        'txtReferencia
        '
        Me.txtReferencia.Location = New System.Drawing.Point(120, 124)
        Me.txtReferencia.MenuManager = Me.BarManager1
        Me.txtReferencia.Name = "txtReferencia"
        Me.txtReferencia.Properties.MaxLength = 50
        Me.txtReferencia.Size = New System.Drawing.Size(180, 20)
        Me.txtReferencia.TabIndex = 8
        '
        'lblGlosa
        '
        Me.lblGlosa.Location = New System.Drawing.Point(320, 127)
        Me.lblGlosa.Name = "lblGlosa"
        Me.lblGlosa.Text = "Glosa :"
        '
        'txtGlosa
        '
        Me.txtGlosa.Location = New System.Drawing.Point(428, 124)
        Me.txtGlosa.MenuManager = Me.BarManager1
        Me.txtGlosa.Name = "txtGlosa"
        Me.txtGlosa.Properties.MaxLength = 250
        Me.txtGlosa.Size = New System.Drawing.Size(200, 20)
        Me.txtGlosa.TabIndex = 9
        '
        'gcMovimientos
        '
        Me.gcMovimientos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcMovimientos.Location = New System.Drawing.Point(0, 196)
        Me.gcMovimientos.MainView = Me.gvMovimientos
        Me.gcMovimientos.Name = "gcMovimientos"
        Me.gcMovimientos.Size = New System.Drawing.Size(660, 200)
        Me.gcMovimientos.TabIndex = 10
        Me.gcMovimientos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvMovimientos})
        '
        'gvMovimientos
        '
        Me.gvMovimientos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colMovimiento, Me.colFecha, Me.colFormaPago, Me.colMoneda, Me.colImporte, Me.colReferencia, Me.colGlosa})
        Me.gvMovimientos.GridControl = Me.gcMovimientos
        Me.gvMovimientos.Name = "gvMovimientos"
        Me.gvMovimientos.OptionsBehavior.Editable = False
        Me.gvMovimientos.OptionsView.ColumnAutoWidth = False
        Me.gvMovimientos.OptionsView.ShowGroupPanel = False
        '
        'colMovimiento
        '
        Me.colMovimiento.Caption = "Nro"
        Me.colMovimiento.FieldName = "movimiento"
        Me.colMovimiento.Name = "colMovimiento"
        Me.colMovimiento.Visible = True
        Me.colMovimiento.VisibleIndex = 0
        '
        'colFecha
        '
        Me.colFecha.Caption = "Fecha"
        Me.colFecha.FieldName = "fecha_cobranza"
        Me.colFecha.Name = "colFecha"
        Me.colFecha.Visible = True
        Me.colFecha.VisibleIndex = 1
        '
        'colFormaPago
        '
        Me.colFormaPago.Caption = "Forma de Pago"
        Me.colFormaPago.FieldName = "forma_pago"
        Me.colFormaPago.Name = "colFormaPago"
        Me.colFormaPago.Visible = True
        Me.colFormaPago.VisibleIndex = 2
        '
        'colMoneda
        '
        Me.colMoneda.Caption = "Moneda"
        Me.colMoneda.FieldName = "codigo_moneda"
        Me.colMoneda.Name = "colMoneda"
        Me.colMoneda.Visible = True
        Me.colMoneda.VisibleIndex = 3
        '
        'colImporte
        '
        Me.colImporte.Caption = "Importe"
        Me.colImporte.FieldName = "importe"
        Me.colImporte.Name = "colImporte"
        Me.colImporte.DisplayFormat.FormatString = "n2"
        Me.colImporte.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colImporte.Visible = True
        Me.colImporte.VisibleIndex = 4
        '
        'colReferencia
        '
        Me.colReferencia.Caption = "Referencia"
        Me.colReferencia.FieldName = "documento_referencia"
        Me.colReferencia.Name = "colReferencia"
        Me.colReferencia.Visible = True
        Me.colReferencia.VisibleIndex = 5
        '
        'colGlosa
        '
        Me.colGlosa.Caption = "Glosa"
        Me.colGlosa.FieldName = "glosa"
        Me.colGlosa.Name = "colGlosa"
        Me.colGlosa.Visible = True
        Me.colGlosa.VisibleIndex = 6
        '
        'Tran_Documento_Cancelacion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(660, 396)
        Me.Controls.Add(Me.gcMovimientos)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.KeyPreview = True
        Me.Name = "Tran_Documento_Cancelacion"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cancelación de Documento"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.txtDocumento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCliente.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtACuenta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSaldo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFecha.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbFormaPago.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImporte.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReferencia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGlosa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcMovimientos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvMovimientos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents btnGrabar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnEliminar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblDocumento As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDocumento As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCliente As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCliente As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblTotal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTotal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblACuenta As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtACuenta As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblSaldo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSaldo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblFecha As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deFecha As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblFormaPago As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbFormaPago As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblImporte As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtImporte As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblReferencia As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtReferencia As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblGlosa As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtGlosa As DevExpress.XtraEditors.TextEdit
    Friend WithEvents gcMovimientos As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvMovimientos As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colMovimiento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFecha As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFormaPago As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMoneda As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colImporte As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReferencia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGlosa As DevExpress.XtraGrid.Columns.GridColumn
End Class
