' The form's first designer code is lost; this lays out plainly the controls its code uses.
Partial Class Tran_GiftCard_DetalleDoc_prueba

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
        Me.lbTipoCambio = New DevExpress.XtraBars.BarStaticItem()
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
        Me.btnGrabar = New DevExpress.XtraBars.BarButtonItem()
        Me.lbTienda = New DevExpress.XtraBars.BarStaticItem()
        Me.txtBeneficiario = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.txtImporteTotal = New DevExpress.XtraEditors.TextEdit()
        Me.txtGiftCard = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.cbMoneda = New DevExpress.XtraEditors.LookUpEdit()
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
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.busGeneral = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.lbGeneral = New DevExpress.XtraEditors.LabelControl()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SuspendLayout()
        Me.BarManager1.Form = Me
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.lbTipoCambio, Me.btnSalir, Me.btnVendedor, Me.btnCliente, Me.btnGrabar, Me.lbTienda})
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.Bar1.BarName = "Bar1"
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir), New DevExpress.XtraBars.LinkPersistInfo(Me.btnVendedor), New DevExpress.XtraBars.LinkPersistInfo(Me.btnCliente), New DevExpress.XtraBars.LinkPersistInfo(Me.btnGrabar)})
        Me.Bar1.Text = "Bar1"
        Me.lbTipoCambio.Caption = "Tipo Cambio"
        Me.btnSalir.Caption = "Salir"
        Me.btnVendedor.Caption = "Vendedor"
        Me.btnCliente.Caption = "Cliente"
        Me.btnGrabar.Caption = "Grabar"
        Me.lbTienda.Caption = "Tienda"
        Me.GridControl1.MainView = Me.GridView2
        Me.GridView2.GridControl = Me.GridControl1
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cbTipoDoc, Me.RepositoryItemRichTextEdit1, Me.RepositoryItemMarqueeProgressBar1, Me.txtNumero, Me.txtDecimal})
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn2, Me.colCodigo, Me.colNombre, Me.colCantidad, Me.colCantidadRegalo, Me.colPrecioUnitario, Me.colPorcentajeDescuento, Me.GridColumn13, Me.GridColumn8, Me.GridColumn9, Me.GridColumn1, Me.GridColumn3, Me.GridColumn6, Me.GridColumn10, Me.GridColumn11, Me.GridColumn4})
        Me.GridColumn2.Caption = "Grid Column2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 0
        Me.colCodigo.Caption = "Codigo"
        Me.colCodigo.FieldName = "Codigo"
        Me.colCodigo.Visible = True
        Me.colCodigo.VisibleIndex = 1
        Me.colNombre.Caption = "Nombre"
        Me.colNombre.FieldName = "Nombre"
        Me.colNombre.Visible = True
        Me.colNombre.VisibleIndex = 2
        Me.colCantidad.Caption = "Cantidad"
        Me.colCantidad.FieldName = "Cantidad"
        Me.colCantidad.Visible = True
        Me.colCantidad.VisibleIndex = 3
        Me.colCantidadRegalo.Caption = "Cantidad Regalo"
        Me.colCantidadRegalo.FieldName = "CantidadRegalo"
        Me.colCantidadRegalo.Visible = True
        Me.colCantidadRegalo.VisibleIndex = 4
        Me.colPrecioUnitario.Caption = "Precio Unitario"
        Me.colPrecioUnitario.FieldName = "PrecioUnitario"
        Me.colPrecioUnitario.Visible = True
        Me.colPrecioUnitario.VisibleIndex = 5
        Me.colPorcentajeDescuento.Caption = "Porcentaje Descuento"
        Me.colPorcentajeDescuento.FieldName = "PorcentajeDescuento"
        Me.colPorcentajeDescuento.Visible = True
        Me.colPorcentajeDescuento.VisibleIndex = 6
        Me.GridColumn13.Caption = "Grid Column13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 7
        Me.GridColumn8.Caption = "Grid Column8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 8
        Me.GridColumn9.Caption = "Grid Column9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 9
        Me.GridColumn1.Caption = "Grid Column1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 10
        Me.GridColumn3.Caption = "Grid Column3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 11
        Me.GridColumn6.Caption = "Grid Column6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 12
        Me.GridColumn10.Caption = "Grid Column10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 13
        Me.GridColumn11.Caption = "Grid Column11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 14
        Me.GridColumn4.Caption = "Grid Column4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 15
        Me.DockPanel1.Location = New System.Drawing.Point(12, 40)
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.Size = New System.Drawing.Size(240, 22)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(272, 40)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(240, 22)
        Me.DockPanel2.Location = New System.Drawing.Point(532, 40)
        Me.DockPanel2.Name = "DockPanel2"
        Me.DockPanel2.Size = New System.Drawing.Size(240, 22)
        Me.DockPanel2_Container.Location = New System.Drawing.Point(12, 70)
        Me.DockPanel2_Container.Name = "DockPanel2_Container"
        Me.DockPanel2_Container.Size = New System.Drawing.Size(240, 22)
        Me.cmdSalir.Location = New System.Drawing.Point(272, 70)
        Me.cmdSalir.Name = "cmdSalir"
        Me.cmdSalir.Size = New System.Drawing.Size(240, 22)
        Me.cmdSalir.Text = "Salir"
        Me.lbSoles.Location = New System.Drawing.Point(532, 70)
        Me.lbSoles.Name = "lbSoles"
        Me.lbSoles.Size = New System.Drawing.Size(240, 22)
        Me.lbSoles.Text = "Soles"
        Me.lbDolares.Location = New System.Drawing.Point(12, 100)
        Me.lbDolares.Name = "lbDolares"
        Me.lbDolares.Size = New System.Drawing.Size(240, 22)
        Me.lbDolares.Text = "Dolares"
        Me.RibbonControl2.Location = New System.Drawing.Point(272, 100)
        Me.RibbonControl2.Name = "RibbonControl2"
        Me.RibbonControl2.Size = New System.Drawing.Size(240, 22)
        Me.UcLetras.Location = New System.Drawing.Point(532, 100)
        Me.UcLetras.Name = "UcLetras"
        Me.UcLetras.Size = New System.Drawing.Size(240, 22)
        Me.txtBeneficiario.Location = New System.Drawing.Point(12, 130)
        Me.txtBeneficiario.Name = "txtBeneficiario"
        Me.txtBeneficiario.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl12.Location = New System.Drawing.Point(272, 130)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl12.Text = "Label Control12"
        Me.LabelControl13.Location = New System.Drawing.Point(532, 130)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl13.Text = "Label Control13"
        Me.txtImporteTotal.Location = New System.Drawing.Point(12, 160)
        Me.txtImporteTotal.Name = "txtImporteTotal"
        Me.txtImporteTotal.Size = New System.Drawing.Size(240, 22)
        Me.txtGiftCard.Location = New System.Drawing.Point(272, 160)
        Me.txtGiftCard.Name = "txtGiftCard"
        Me.txtGiftCard.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl17.Location = New System.Drawing.Point(532, 160)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl17.Text = "Label Control17"
        Me.LabelControl20.Location = New System.Drawing.Point(12, 190)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl20.Text = "Label Control20"
        Me.cbMoneda.Location = New System.Drawing.Point(272, 190)
        Me.cbMoneda.Name = "cbMoneda"
        Me.cbMoneda.Size = New System.Drawing.Size(240, 22)
        Me.VGridControl1.Location = New System.Drawing.Point(532, 190)
        Me.VGridControl1.Name = "VGridControl1"
        Me.VGridControl1.Size = New System.Drawing.Size(240, 22)
        Me.peFoto.Location = New System.Drawing.Point(12, 220)
        Me.peFoto.Name = "peFoto"
        Me.peFoto.Size = New System.Drawing.Size(240, 22)
        Me.busGeneral.Location = New System.Drawing.Point(272, 220)
        Me.busGeneral.Name = "busGeneral"
        Me.busGeneral.Size = New System.Drawing.Size(240, 22)
        Me.lbGeneral.Location = New System.Drawing.Point(532, 220)
        Me.lbGeneral.Name = "lbGeneral"
        Me.lbGeneral.Size = New System.Drawing.Size(240, 22)
        Me.lbGeneral.Text = "General"
        Me.PanelControl2.Location = New System.Drawing.Point(12, 250)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(760, 300)
        Me.GridControl1.Location = New System.Drawing.Point(12, 560)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(760, 300)
        Me.SplitContainerControl1.Location = New System.Drawing.Point(12, 870)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(760, 300)
        Me.Controls.Add(Me.DockPanel1)
        Me.Controls.Add(Me.DockPanel1_Container)
        Me.Controls.Add(Me.DockPanel2)
        Me.Controls.Add(Me.DockPanel2_Container)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.lbSoles)
        Me.Controls.Add(Me.lbDolares)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.RibbonControl2)
        Me.Controls.Add(Me.UcLetras)
        Me.Controls.Add(Me.txtBeneficiario)
        Me.Controls.Add(Me.LabelControl12)
        Me.Controls.Add(Me.LabelControl13)
        Me.Controls.Add(Me.txtImporteTotal)
        Me.Controls.Add(Me.txtGiftCard)
        Me.Controls.Add(Me.LabelControl17)
        Me.Controls.Add(Me.LabelControl20)
        Me.Controls.Add(Me.cbMoneda)
        Me.Controls.Add(Me.VGridControl1)
        Me.Controls.Add(Me.peFoto)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.busGeneral)
        Me.Controls.Add(Me.lbGeneral)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.ClientSize = New System.Drawing.Size(784, 1220)
        Me.Name = "Tran_GiftCard_DetalleDoc_prueba"
        Me.Text = "Tran Gift Card Detalle Doc prueba"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
