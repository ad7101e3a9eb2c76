' The form's first designer code is lost; this lays out the controls its code uses: the bar on top, the customer or seller finder, the document's fields, the lines' grid with the customer's panel at its right, and the totals under it.
Partial Class VentaRapidaRetailEditLocal

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController()
        Me.cbTipoDoc = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemRichTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit()
        Me.lbGeneral = New DevExpress.XtraEditors.LabelControl()
        Me.lbEstado = New DevExpress.XtraBars.BarStaticItem()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.DockPanel2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.DigitalBackgroundLayerComponent1 = New DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.cmdSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.lbSoles = New DevExpress.XtraEditors.LabelControl()
        Me.lbDolares = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodigo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombre = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtNumero = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colCantidadRegalo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtDecimal = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colPrecioUnitario = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPorcentajeDescuento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonControl2 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.btnSalir = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVendedor = New DevExpress.XtraBars.BarCheckItem()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.btnCliente = New DevExpress.XtraBars.BarCheckItem()
        Me.UcLetras = New Mantenimientos.Win.UC_Letras()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDscto = New DevExpress.XtraEditors.TextEdit()
        Me.lbDocumento = New DevExpress.XtraBars.BarStaticItem()
        Me.lbFecha = New DevExpress.XtraEditors.LabelControl()
        Me.lbCaja = New DevExpress.XtraEditors.LabelControl()
        Me.deFecha = New DevExpress.XtraEditors.DateEdit()
        Me.cbCaja = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnGrabar = New DevExpress.XtraBars.BarButtonItem()
        Me.txtNroCorrelativo_TouchPanel = New Mantenimientos.Win.UC_Numeros()
        Me.txtSerie_TouchPanel = New Mantenimientos.Win.UC_Numeros()
        Me.txtSerie = New DevExpress.XtraEditors.TextEdit()
        Me.txtNroCorrelativo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.VGridControl1 = New DevExpress.XtraVerticalGrid.VGridControl()
        Me.EditorRow1 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow2 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow3 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow4 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow5 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow6 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow7 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow8 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow9 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow10 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow11 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.peFoto = New DevExpress.XtraEditors.PictureEdit()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.busGeneral = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.btnImprimir = New DevExpress.XtraBars.BarButtonItem()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnVistaPrevia = New DevExpress.XtraBars.BarButtonItem()
        Me.txtDecimal4 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.hideContainerLeft = New DevExpress.XtraBars.Docking.AutoHideContainer()
        Me.SuspendLayout()
        Me.BarManager1.Form = Me
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.lbEstado, Me.btnSalir, Me.btnVendedor, Me.btnCliente, Me.lbDocumento, Me.btnGrabar, Me.btnImprimir, Me.btnVistaPrevia})
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Width = 0
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Width = 0
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.Bar1.BarName = "Bar1"
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir), New DevExpress.XtraBars.LinkPersistInfo(Me.btnVendedor), New DevExpress.XtraBars.LinkPersistInfo(Me.btnCliente), New DevExpress.XtraBars.LinkPersistInfo(Me.btnGrabar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImprimir), New DevExpress.XtraBars.LinkPersistInfo(Me.btnVistaPrevia)})
        Me.Bar1.Text = "Bar1"
        Me.lbEstado.Caption = "Estado"
        Me.btnSalir.Caption = "Salir"
        Me.btnVendedor.Caption = "Vendedor"
        Me.btnCliente.Caption = "Cliente"
        Me.lbDocumento.Caption = "Documento"
        Me.btnGrabar.Caption = "Grabar"
        Me.btnImprimir.Caption = "Imprimir"
        Me.btnVistaPrevia.Caption = "Vista Previa"
        Me.GridControl1.MainView = Me.GridView2
        Me.GridView2.GridControl = Me.GridControl1
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cbTipoDoc, Me.RepositoryItemRichTextEdit1, Me.RepositoryItemMarqueeProgressBar1, Me.txtNumero, Me.txtDecimal, Me.txtDecimal4})
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn2, Me.colCodigo, Me.colNombre, Me.colCantidad, Me.colCantidadRegalo, Me.colPrecioUnitario, Me.colPorcentajeDescuento, Me.GridColumn13, Me.GridColumn8, Me.GridColumn9, Me.GridColumn1})
        Me.GridColumn2.Caption = "Item"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.FieldName = "secuencia"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 0
        Me.colCodigo.Caption = "Código"
        Me.colCodigo.Name = "colCodigo"
        Me.colCodigo.FieldName = "codigo_producto"
        Me.colCodigo.Visible = True
        Me.colCodigo.VisibleIndex = 1
        Me.colNombre.Caption = "Descripción"
        Me.colNombre.Name = "colNombre"
        Me.colNombre.FieldName = "producto"
        Me.colNombre.Visible = True
        Me.colNombre.VisibleIndex = 2
        Me.colCantidad.Caption = "Cant."
        Me.colCantidad.Name = "colCantidad"
        Me.colCantidad.FieldName = "cantidad"
        Me.colCantidad.Visible = True
        Me.colCantidad.VisibleIndex = 3
        Me.colCantidadRegalo.Caption = "Regalo"
        Me.colCantidadRegalo.Name = "colCantidadRegalo"
        Me.colCantidadRegalo.FieldName = "cantidad_regalo"
        Me.colCantidadRegalo.Visible = True
        Me.colCantidadRegalo.VisibleIndex = 4
        Me.colPrecioUnitario.Caption = "P.Unit."
        Me.colPrecioUnitario.Name = "colPrecioUnitario"
        Me.colPrecioUnitario.FieldName = "precio_unitario"
        Me.colPrecioUnitario.Visible = True
        Me.colPrecioUnitario.VisibleIndex = 5
        Me.colPorcentajeDescuento.Caption = "% Dscto."
        Me.colPorcentajeDescuento.Name = "colPorcentajeDescuento"
        Me.colPorcentajeDescuento.FieldName = "porc_descuento"
        Me.colPorcentajeDescuento.Visible = True
        Me.colPorcentajeDescuento.VisibleIndex = 6
        Me.GridColumn13.Caption = "Dscto."
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.FieldName = "importe_descuento"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 7
        Me.GridColumn8.Caption = "Impuesto"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.FieldName = "importe_impuesto"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 8
        Me.GridColumn9.Caption = "Total"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.FieldName = "importe_total"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 9
        Me.GridColumn1.Caption = "Stock"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.FieldName = "stock"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 10
        Me.lbGeneral.Location = New System.Drawing.Point(12, 36)
        Me.lbGeneral.Name = "lbGeneral"
        Me.lbGeneral.Text = "Cliente :"
        Me.busGeneral.Location = New System.Drawing.Point(80, 33)
        Me.busGeneral.Name = "busGeneral"
        Me.busGeneral.Size = New System.Drawing.Size(380, 22)
        Me.GridControl1.Location = New System.Drawing.Point(12, 100)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(700, 465)
        Me.GridControl1.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lbSoles.Location = New System.Drawing.Point(100, 572)
        Me.lbSoles.Name = "lbSoles"
        Me.lbSoles.Text = "S/ 0.00"
        Me.lbSoles.Appearance.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Me.lbSoles.Appearance.Options.UseFont = True
        Me.lbSoles.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.lbDolares.Location = New System.Drawing.Point(360, 572)
        Me.lbDolares.Name = "lbDolares"
        Me.lbDolares.Text = "US$ 0.00"
        Me.lbDolares.Appearance.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Me.lbDolares.Appearance.Options.UseFont = True
        Me.lbDolares.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.DockPanel2.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel2.Name = "DockPanel2"
        Me.DockPanel2.Width = 270
        Me.DockPanel2.Text = "Cliente"
        Me.DockPanel2.Controls.Add(Me.DockPanel2_Container)
        Me.DockPanel2_Container.Name = "DockPanel2_Container"
        Me.peFoto.Dock = System.Windows.Forms.DockStyle.Top
        Me.peFoto.Name = "peFoto"
        Me.peFoto.Height = 160
        Me.VGridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VGridControl1.Name = "VGridControl1"
        Me.DockPanel2_Container.Controls.Add(Me.VGridControl1)
        Me.DockPanel2_Container.Controls.Add(Me.peFoto)
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Name = "DockPanel1"
        Me.UcLetras.Location = New System.Drawing.Point(12, 100)
        Me.UcLetras.Name = "UcLetras"
        Me.UcLetras.Visible = False
        Me.cmdSalir.Location = New System.Drawing.Point(612, 574)
        Me.cmdSalir.Name = "cmdSalir"
        Me.cmdSalir.Size = New System.Drawing.Size(100, 26)
        Me.cmdSalir.Text = "Salir"
        Me.cmdSalir.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.LabelControl13.Location = New System.Drawing.Point(575, 69)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Text = "Dscto. % :"
        Me.txtDscto.Location = New System.Drawing.Point(640, 66)
        Me.txtDscto.Name = "txtDscto"
        Me.txtDscto.Size = New System.Drawing.Size(72, 22)
        Me.lbFecha.Location = New System.Drawing.Point(12, 69)
        Me.lbFecha.Name = "lbFecha"
        Me.lbFecha.Text = "Fecha :"
        Me.deFecha.Location = New System.Drawing.Point(60, 66)
        Me.deFecha.Name = "deFecha"
        Me.deFecha.Size = New System.Drawing.Size(110, 22)
        Me.lbCaja.Location = New System.Drawing.Point(180, 69)
        Me.lbCaja.Name = "lbCaja"
        Me.lbCaja.Text = "Caja :"
        Me.cbCaja.Location = New System.Drawing.Point(220, 66)
        Me.cbCaja.Name = "cbCaja"
        Me.cbCaja.Properties.DisplayMember = "descripcion"
        Me.cbCaja.Properties.ValueMember = "indice"
        Me.cbCaja.Size = New System.Drawing.Size(150, 22)
        Me.LabelControl12.Location = New System.Drawing.Point(380, 69)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Text = "Doc. :"
        Me.txtSerie.Location = New System.Drawing.Point(420, 66)
        Me.txtSerie.Name = "txtSerie"
        Me.txtSerie.Size = New System.Drawing.Size(50, 22)
        Me.txtNroCorrelativo.Location = New System.Drawing.Point(474, 66)
        Me.txtNroCorrelativo.Name = "txtNroCorrelativo"
        Me.txtNroCorrelativo.Size = New System.Drawing.Size(90, 22)
        Me.txtSerie_TouchPanel.Location = New System.Drawing.Point(420, 66)
        Me.txtSerie_TouchPanel.Name = "txtSerie_TouchPanel"
        Me.txtSerie_TouchPanel.Size = New System.Drawing.Size(50, 22)
        Me.txtNroCorrelativo_TouchPanel.Location = New System.Drawing.Point(474, 66)
        Me.txtNroCorrelativo_TouchPanel.Name = "txtNroCorrelativo_TouchPanel"
        Me.txtNroCorrelativo_TouchPanel.Size = New System.Drawing.Size(90, 22)
        Me.LabelControl17.Location = New System.Drawing.Point(12, 580)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Text = "Total :"
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.UcLetras)
        Me.Controls.Add(Me.lbGeneral)
        Me.Controls.Add(Me.busGeneral)
        Me.Controls.Add(Me.lbSoles)
        Me.Controls.Add(Me.lbDolares)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.LabelControl13)
        Me.Controls.Add(Me.txtDscto)
        Me.Controls.Add(Me.DockPanel2)
        Me.Controls.Add(Me.lbFecha)
        Me.Controls.Add(Me.deFecha)
        Me.Controls.Add(Me.lbCaja)
        Me.Controls.Add(Me.cbCaja)
        Me.Controls.Add(Me.LabelControl12)
        Me.Controls.Add(Me.txtSerie)
        Me.Controls.Add(Me.txtNroCorrelativo)
        Me.Controls.Add(Me.txtSerie_TouchPanel)
        Me.Controls.Add(Me.txtNroCorrelativo_TouchPanel)
        Me.Controls.Add(Me.LabelControl17)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.UcLetras.BringToFront()
        Me.ClientSize = New System.Drawing.Size(1000, 610)
        Me.Text = "Venta Rápida"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
