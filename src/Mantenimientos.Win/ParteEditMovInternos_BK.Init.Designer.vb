' The form's first designer code is lost; this lays out plainly the controls its code uses.
Partial Class ParteEditMovInternos_BK

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController()
        Me.cbTipoDoc = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemRichTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit()
        Me.DigitalBackgroundLayerComponent1 = New DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.btnGrabar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnExportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.txtNumero = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemMarqueeProgressBar3 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.RepositoryItemMarqueeProgressBar2 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.btnNuevo = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarDockControl1 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl2 = New DevExpress.XtraBars.BarDockControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cbUM = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.ColCantidad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtDec = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colPU = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSecuencia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmdSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.colTotalSoles = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantOC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantReq = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip()
        Me.menuModificar1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuEliminar1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnRepcepcionar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.colStock = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnImprimir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.colCodigoCompra = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPartida = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cbPartida = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.ColCajas = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColBotellas = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodigoBotella = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodigoCaja = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnAgregarVarios = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.colPrecioPublico = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMaquinaria = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cbMaquinarias = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colCodigoBarras = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnEliminar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txtNumero_documento = New DevExpress.XtraEditors.TextEdit()
        Me.cboSeries = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.lblSerie = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.btnImprimirDirecto = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.colObservaciones = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtGlosaDetalle = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colStockCajas = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStoclBotellas = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtObs = New DevExpress.XtraEditors.MemoEdit()
        Me.btnImportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnRecalcular = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorker2 = New System.ComponentModel.BackgroundWorker()
        Me.beProgreso = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemMarqueeProgressBar4 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.colCodigoDestino = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cbAlmacen = New DevExpress.XtraEditors.LookUpEdit()
        Me.cbMovimiento = New DevExpress.XtraEditors.LookUpEdit()
        Me.colTotalDolares = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl()
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.btnVerKardex = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.colFrente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cbFrentes = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.btnVerAsiento = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnAuditoria = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.colLote = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtLote = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.deFechaTraslado = New DevExpress.XtraEditors.DateEdit()
        Me.lblFechaTraslado = New DevExpress.XtraEditors.LabelControl()
        Me.txtFolio = New DevExpress.XtraEditors.TextEdit()
        Me.lblFolio = New DevExpress.XtraEditors.LabelControl()
        Me.deFechaEmision = New DevExpress.XtraEditors.DateEdit()
        Me.cbMoneda = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTipoCambio = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.GridSplitContainer1 = New DevExpress.XtraGrid.GridSplitContainer()
        Me.btnImprimirTicket = New DevExpress.XtraBars.BarButtonItem()
        Me.lblAlmacenDestino = New DevExpress.XtraEditors.LabelControl()
        Me.cboAlmacenDestino = New DevExpress.XtraEditors.LookUpEdit()
        Me.SuspendLayout()
        Me.BarManager1.Form = Me
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2})
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnGrabar, Me.btnSalir, Me.btnExportar, Me.btnNuevo, Me.btnRepcepcionar, Me.btnImprimir, Me.btnAgregarVarios, Me.btnEliminar, Me.btnImprimirDirecto, Me.btnImportar, Me.btnRecalcular, Me.beProgreso, Me.BarSubItem1, Me.btnVerKardex, Me.btnVerAsiento, Me.btnAuditoria, Me.btnImprimirTicket})
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.Bar2.BarName = "Bar2"
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnGrabar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnNuevo), New DevExpress.XtraBars.LinkPersistInfo(Me.btnRepcepcionar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImprimir), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAgregarVarios), New DevExpress.XtraBars.LinkPersistInfo(Me.btnEliminar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImprimirDirecto), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImportar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnRecalcular), New DevExpress.XtraBars.LinkPersistInfo(Me.beProgreso), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.btnVerKardex), New DevExpress.XtraBars.LinkPersistInfo(Me.btnVerAsiento), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAuditoria), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImprimirTicket)})
        Me.Bar2.Text = "Bar2"
        Me.btnGrabar.Caption = "Grabar"
        Me.btnSalir.Caption = "Salir"
        Me.btnExportar.Caption = "Exportar"
        Me.btnNuevo.Caption = "Nuevo"
        Me.btnRepcepcionar.Caption = "Repcepcionar"
        Me.btnImprimir.Caption = "Imprimir"
        Me.btnAgregarVarios.Caption = "Agregar Varios"
        Me.btnEliminar.Caption = "Eliminar"
        Me.btnImprimirDirecto.Caption = "Imprimir Directo"
        Me.btnImportar.Caption = "Importar"
        Me.btnRecalcular.Caption = "Recalcular"
        Me.beProgreso.Caption = "be Progreso"
        Me.BarSubItem1.Caption = "Sub Item1"
        Me.btnVerKardex.Caption = "Ver Kardex"
        Me.btnVerAsiento.Caption = "Ver Asiento"
        Me.btnAuditoria.Caption = "Auditoria"
        Me.btnImprimirTicket.Caption = "Imprimir Ticket"
        Me.GridControl1.MainView = Me.GridView1
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cbTipoDoc, Me.RepositoryItemRichTextEdit1, Me.RepositoryItemMarqueeProgressBar1, Me.txtNumero, Me.RepositoryItemMarqueeProgressBar3, Me.RepositoryItemMarqueeProgressBar2, Me.cbUM, Me.txtDec, Me.cbPartida, Me.cbMaquinarias, Me.txtGlosaDetalle, Me.RepositoryItemMarqueeProgressBar4, Me.cbFrentes, Me.txtLote})
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn6, Me.ColCantidad, Me.colPU, Me.colSecuencia, Me.colTotalSoles, Me.colCantOC, Me.GridColumn4, Me.GridColumn7, Me.colCantReq, Me.GridColumn8, Me.GridColumn9, Me.colStock, Me.colCodigoCompra, Me.colPartida, Me.ColCajas, Me.ColBotellas, Me.colCodigoBotella, Me.colCodigoCaja, Me.colPrecioPublico, Me.colMaquinaria, Me.colCodigoBarras, Me.colObservaciones, Me.colStockCajas, Me.colStoclBotellas, Me.colCodigoDestino, Me.colTotalDolares, Me.colFrente, Me.colLote})
        Me.GridColumn1.Caption = "Grid Column1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn2.Caption = "Grid Column2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn6.Caption = "Grid Column6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 2
        Me.ColCantidad.Caption = "Cantidad"
        Me.ColCantidad.FieldName = "Cantidad"
        Me.ColCantidad.Visible = True
        Me.ColCantidad.VisibleIndex = 3
        Me.colPU.Caption = "PU"
        Me.colPU.FieldName = "PU"
        Me.colPU.Visible = True
        Me.colPU.VisibleIndex = 4
        Me.colSecuencia.Caption = "Secuencia"
        Me.colSecuencia.FieldName = "Secuencia"
        Me.colSecuencia.Visible = True
        Me.colSecuencia.VisibleIndex = 5
        Me.colTotalSoles.Caption = "Total Soles"
        Me.colTotalSoles.FieldName = "TotalSoles"
        Me.colTotalSoles.Visible = True
        Me.colTotalSoles.VisibleIndex = 6
        Me.colCantOC.Caption = "Cant OC"
        Me.colCantOC.FieldName = "CantOC"
        Me.colCantOC.Visible = True
        Me.colCantOC.VisibleIndex = 7
        Me.GridColumn4.Caption = "Grid Column4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 8
        Me.GridColumn7.Caption = "Grid Column7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 9
        Me.colCantReq.Caption = "Cant Req"
        Me.colCantReq.FieldName = "CantReq"
        Me.colCantReq.Visible = True
        Me.colCantReq.VisibleIndex = 10
        Me.GridColumn8.Caption = "Grid Column8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 11
        Me.GridColumn9.Caption = "Grid Column9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 12
        Me.colStock.Caption = "Stock"
        Me.colStock.FieldName = "Stock"
        Me.colStock.Visible = True
        Me.colStock.VisibleIndex = 13
        Me.colCodigoCompra.Caption = "Codigo Compra"
        Me.colCodigoCompra.FieldName = "CodigoCompra"
        Me.colCodigoCompra.Visible = True
        Me.colCodigoCompra.VisibleIndex = 14
        Me.colPartida.Caption = "Partida"
        Me.colPartida.FieldName = "Partida"
        Me.colPartida.Visible = True
        Me.colPartida.VisibleIndex = 15
        Me.ColCajas.Caption = "Cajas"
        Me.ColCajas.FieldName = "Cajas"
        Me.ColCajas.Visible = True
        Me.ColCajas.VisibleIndex = 16
        Me.ColBotellas.Caption = "Botellas"
        Me.ColBotellas.FieldName = "Botellas"
        Me.ColBotellas.Visible = True
        Me.ColBotellas.VisibleIndex = 17
        Me.colCodigoBotella.Caption = "Codigo Botella"
        Me.colCodigoBotella.FieldName = "CodigoBotella"
        Me.colCodigoBotella.Visible = True
        Me.colCodigoBotella.VisibleIndex = 18
        Me.colCodigoCaja.Caption = "Codigo Caja"
        Me.colCodigoCaja.FieldName = "CodigoCaja"
        Me.colCodigoCaja.Visible = True
        Me.colCodigoCaja.VisibleIndex = 19
        Me.colPrecioPublico.Caption = "Precio Publico"
        Me.colPrecioPublico.FieldName = "PrecioPublico"
        Me.colPrecioPublico.Visible = True
        Me.colPrecioPublico.VisibleIndex = 20
        Me.colMaquinaria.Caption = "Maquinaria"
        Me.colMaquinaria.FieldName = "Maquinaria"
        Me.colMaquinaria.Visible = True
        Me.colMaquinaria.VisibleIndex = 21
        Me.colCodigoBarras.Caption = "Codigo Barras"
        Me.colCodigoBarras.FieldName = "CodigoBarras"
        Me.colCodigoBarras.Visible = True
        Me.colCodigoBarras.VisibleIndex = 22
        Me.colObservaciones.Caption = "Observaciones"
        Me.colObservaciones.FieldName = "Observaciones"
        Me.colObservaciones.Visible = True
        Me.colObservaciones.VisibleIndex = 23
        Me.colStockCajas.Caption = "Stock Cajas"
        Me.colStockCajas.FieldName = "StockCajas"
        Me.colStockCajas.Visible = True
        Me.colStockCajas.VisibleIndex = 24
        Me.colStoclBotellas.Caption = "Stocl Botellas"
        Me.colStoclBotellas.FieldName = "StoclBotellas"
        Me.colStoclBotellas.Visible = True
        Me.colStoclBotellas.VisibleIndex = 25
        Me.colCodigoDestino.Caption = "Codigo Destino"
        Me.colCodigoDestino.FieldName = "CodigoDestino"
        Me.colCodigoDestino.Visible = True
        Me.colCodigoDestino.VisibleIndex = 26
        Me.colTotalDolares.Caption = "Total Dolares"
        Me.colTotalDolares.FieldName = "TotalDolares"
        Me.colTotalDolares.Visible = True
        Me.colTotalDolares.VisibleIndex = 27
        Me.colFrente.Caption = "Frente"
        Me.colFrente.FieldName = "Frente"
        Me.colFrente.Visible = True
        Me.colFrente.VisibleIndex = 28
        Me.colLote.Caption = "Lote"
        Me.colLote.FieldName = "Lote"
        Me.colLote.Visible = True
        Me.colLote.VisibleIndex = 29
        Me.cmdSalir.Location = New System.Drawing.Point(12, 40)
        Me.cmdSalir.Name = "cmdSalir"
        Me.cmdSalir.Size = New System.Drawing.Size(240, 22)
        Me.cmdSalir.Text = "Salir"
        Me.ContextMenuStrip1.Location = New System.Drawing.Point(272, 40)
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(240, 22)
        Me.GroupBox3.Location = New System.Drawing.Point(532, 40)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(240, 22)
        Me.txtNumero_documento.Location = New System.Drawing.Point(12, 70)
        Me.txtNumero_documento.Name = "txtNumero_documento"
        Me.txtNumero_documento.Size = New System.Drawing.Size(240, 22)
        Me.cboSeries.Location = New System.Drawing.Point(272, 70)
        Me.cboSeries.Name = "cboSeries"
        Me.cboSeries.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl6.Location = New System.Drawing.Point(532, 70)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl6.Text = "Label Control6"
        Me.lblSerie.Location = New System.Drawing.Point(12, 100)
        Me.lblSerie.Name = "lblSerie"
        Me.lblSerie.Size = New System.Drawing.Size(240, 22)
        Me.lblSerie.Text = "Serie"
        Me.LabelControl1.Location = New System.Drawing.Point(272, 100)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl1.Text = "Label Control1"
        Me.LabelControl3.Location = New System.Drawing.Point(532, 100)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl3.Text = "Label Control3"
        Me.LabelControl5.Location = New System.Drawing.Point(12, 130)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl5.Text = "Label Control5"
        Me.txtObs.Location = New System.Drawing.Point(272, 130)
        Me.txtObs.Name = "txtObs"
        Me.txtObs.Size = New System.Drawing.Size(240, 22)
        Me.cbAlmacen.Location = New System.Drawing.Point(532, 130)
        Me.cbAlmacen.Name = "cbAlmacen"
        Me.cbAlmacen.Size = New System.Drawing.Size(240, 22)
        Me.cbMovimiento.Location = New System.Drawing.Point(12, 160)
        Me.cbMovimiento.Name = "cbMovimiento"
        Me.cbMovimiento.Size = New System.Drawing.Size(240, 22)
        Me.deFechaTraslado.Location = New System.Drawing.Point(272, 160)
        Me.deFechaTraslado.Name = "deFechaTraslado"
        Me.deFechaTraslado.Size = New System.Drawing.Size(240, 22)
        Me.lblFechaTraslado.Location = New System.Drawing.Point(532, 160)
        Me.lblFechaTraslado.Name = "lblFechaTraslado"
        Me.lblFechaTraslado.Size = New System.Drawing.Size(240, 22)
        Me.lblFechaTraslado.Text = "Fecha Traslado"
        Me.txtFolio.Location = New System.Drawing.Point(12, 190)
        Me.txtFolio.Name = "txtFolio"
        Me.txtFolio.Size = New System.Drawing.Size(240, 22)
        Me.lblFolio.Location = New System.Drawing.Point(272, 190)
        Me.lblFolio.Name = "lblFolio"
        Me.lblFolio.Size = New System.Drawing.Size(240, 22)
        Me.lblFolio.Text = "Folio"
        Me.deFechaEmision.Location = New System.Drawing.Point(532, 190)
        Me.deFechaEmision.Name = "deFechaEmision"
        Me.deFechaEmision.Size = New System.Drawing.Size(240, 22)
        Me.cbMoneda.Location = New System.Drawing.Point(12, 220)
        Me.cbMoneda.Name = "cbMoneda"
        Me.cbMoneda.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl22.Location = New System.Drawing.Point(272, 220)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl22.Text = "Label Control22"
        Me.txtTipoCambio.Location = New System.Drawing.Point(532, 220)
        Me.txtTipoCambio.Name = "txtTipoCambio"
        Me.txtTipoCambio.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl21.Location = New System.Drawing.Point(12, 250)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl21.Text = "Label Control21"
        Me.LabelControl7.Location = New System.Drawing.Point(272, 250)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl7.Text = "Label Control7"
        Me.lblAlmacenDestino.Location = New System.Drawing.Point(532, 250)
        Me.lblAlmacenDestino.Name = "lblAlmacenDestino"
        Me.lblAlmacenDestino.Size = New System.Drawing.Size(240, 22)
        Me.lblAlmacenDestino.Text = "Almacen Destino"
        Me.cboAlmacenDestino.Location = New System.Drawing.Point(12, 280)
        Me.cboAlmacenDestino.Name = "cboAlmacenDestino"
        Me.cboAlmacenDestino.Size = New System.Drawing.Size(240, 22)
        Me.GridControl1.Location = New System.Drawing.Point(12, 310)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(760, 300)
        Me.GridSplitContainer1.Location = New System.Drawing.Point(12, 620)
        Me.GridSplitContainer1.Name = "GridSplitContainer1"
        Me.GridSplitContainer1.Size = New System.Drawing.Size(760, 300)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.txtNumero_documento)
        Me.Controls.Add(Me.cboSeries)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.lblSerie)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.txtObs)
        Me.Controls.Add(Me.cbAlmacen)
        Me.Controls.Add(Me.cbMovimiento)
        Me.Controls.Add(Me.deFechaTraslado)
        Me.Controls.Add(Me.lblFechaTraslado)
        Me.Controls.Add(Me.txtFolio)
        Me.Controls.Add(Me.lblFolio)
        Me.Controls.Add(Me.deFechaEmision)
        Me.Controls.Add(Me.cbMoneda)
        Me.Controls.Add(Me.LabelControl22)
        Me.Controls.Add(Me.txtTipoCambio)
        Me.Controls.Add(Me.LabelControl21)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.GridSplitContainer1)
        Me.Controls.Add(Me.lblAlmacenDestino)
        Me.Controls.Add(Me.cboAlmacenDestino)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.BarDockControl1)
        Me.Controls.Add(Me.BarDockControl2)
        Me.ClientSize = New System.Drawing.Size(784, 970)
        Me.Name = "ParteEditMovInternos_BK"
        Me.Text = "Parte Edit Mov Internos BK"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
