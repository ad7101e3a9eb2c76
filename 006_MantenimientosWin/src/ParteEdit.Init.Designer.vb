' Written for the build: the form's first designer code is lost; this lays out plainly the controls its code uses.
Partial Class ParteEdit

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.btnVerAsiento = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnAuditoria = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.colLote = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtLote = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.deFechaTraslado = New DevExpress.XtraEditors.DateEdit()
        Me.lblFechaTraslado = New DevExpress.XtraEditors.LabelControl()
        Me.txtFolio = New DevExpress.XtraEditors.TextEdit()
        Me.lblFolio = New DevExpress.XtraEditors.LabelControl()
        Me.lblOT = New DevExpress.XtraEditors.LabelControl()
        Me.txtOT = New DevExpress.XtraEditors.TextEdit()
        Me.deFechaEmision = New DevExpress.XtraEditors.DateEdit()
        Me.cbMoneda = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblMoneda = New DevExpress.XtraEditors.LabelControl()
        Me.txtTipoCambio = New DevExpress.XtraEditors.TextEdit()
        Me.lblTipoCambio = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.GridSplitContainer1 = New DevExpress.XtraGrid.GridSplitContainer()
        Me.btnImprimirTicket = New DevExpress.XtraBars.BarButtonItem()
        Me.txtNumero_documento = New DevExpress.XtraEditors.TextEdit()
        Me.cboSeries = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.lblTransportista = New DevExpress.XtraEditors.LabelControl()
        Me.lblSerie = New DevExpress.XtraEditors.LabelControl()
        Me.busTransportista = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.rgTPersona = New DevExpress.XtraEditors.RadioGroup()
        Me.busAuxiliar = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.lblRazonSocial = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtObsxxx = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.gbDatosAdicionales = New System.Windows.Forms.GroupBox()
        Me.cboVendedor = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.lblVendedor = New DevExpress.XtraEditors.LabelControl()
        Me.cboGeneral = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.lblVarios = New DevExpress.XtraEditors.LabelControl()
        Me.gbReferencia = New System.Windows.Forms.GroupBox()
        Me.txtNumeroDocumentoFactura = New DevExpress.XtraEditors.TextEdit()
        Me.txtSerieDocumentoFactura = New DevExpress.XtraEditors.TextEdit()
        Me.busDocumentoFactura = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.lbDocumentoFactura = New DevExpress.XtraEditors.LabelControl()
        Me.lbNumeroDocumentoFactura = New DevExpress.XtraEditors.LabelControl()
        Me.cboObra = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.lblObra = New DevExpress.XtraEditors.LabelControl()
        Me.btnImprimirDirecto = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnTransportista = New DevExpress.XtraEditors.SimpleButton()
        Me.colObservaciones = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtGlosaDetalle = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colStockCajas = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStoclBotellas = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtObs = New DevExpress.XtraEditors.MemoEdit()
        Me.cboSucursal = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.lblSucursal = New DevExpress.XtraEditors.LabelControl()
        Me.cboAlmacenDestino = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.lblAlmacenDestino = New DevExpress.XtraEditors.LabelControl()
        Me.btnImportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnRecalcular = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorker2 = New System.ComponentModel.BackgroundWorker()
        Me.beProgreso = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemMarqueeProgressBar4 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.colCodigoDestino = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboUsuarioReferencia = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.lblUsuarioReferencia = New DevExpress.XtraEditors.LabelControl()
        Me.cbAlmacen = New DevExpress.XtraEditors.LookUpEdit()
        Me.cbMovimiento = New DevExpress.XtraEditors.LookUpEdit()
        Me.colTotalDolares = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl()
        Me.cboUsuarioReferencia2 = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.lblUsuarioReferencia2 = New DevExpress.XtraEditors.LabelControl()
        Me.cboEstablecimientos = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.lblEstablecimientos = New DevExpress.XtraEditors.LabelControl()
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.btnVerKardex = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.colFrente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cbFrentes = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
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
        Me.lblDireccionEntrega = New DevExpress.XtraEditors.LabelControl()
        Me.txtDireccionEntrega = New DevExpress.XtraEditors.TextEdit()
        Me.SuspendLayout()
        Me.BarManager1.Form = Me
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2})
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnVerAsiento, Me.btnAuditoria, Me.btnImprimirTicket, Me.btnImprimirDirecto, Me.btnImportar, Me.btnRecalcular, Me.beProgreso, Me.BarSubItem1, Me.btnVerKardex, Me.btnGrabar, Me.btnSalir, Me.btnExportar, Me.btnNuevo, Me.btnRepcepcionar, Me.btnImprimir, Me.btnAgregarVarios, Me.btnEliminar})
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
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnVerAsiento), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAuditoria), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImprimirTicket), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImprimirDirecto), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImportar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnRecalcular), New DevExpress.XtraBars.LinkPersistInfo(Me.beProgreso), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.btnVerKardex), New DevExpress.XtraBars.LinkPersistInfo(Me.btnGrabar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnNuevo), New DevExpress.XtraBars.LinkPersistInfo(Me.btnRepcepcionar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImprimir), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAgregarVarios), New DevExpress.XtraBars.LinkPersistInfo(Me.btnEliminar)})
        Me.Bar2.Text = "Bar2"
        Me.btnVerAsiento.Caption = "Ver Asiento"
        Me.btnAuditoria.Caption = "Auditoria"
        Me.btnImprimirTicket.Caption = "Imprimir Ticket"
        Me.btnImprimirDirecto.Caption = "Imprimir Directo"
        Me.btnImportar.Caption = "Importar"
        Me.btnRecalcular.Caption = "Recalcular"
        Me.beProgreso.Caption = "be Progreso"
        Me.BarSubItem1.Caption = "Sub Item1"
        Me.btnVerKardex.Caption = "Ver Kardex"
        Me.btnGrabar.Caption = "Grabar"
        Me.btnSalir.Caption = "Salir"
        Me.btnExportar.Caption = "Exportar"
        Me.btnNuevo.Caption = "Nuevo"
        Me.btnRepcepcionar.Caption = "Repcepcionar"
        Me.btnImprimir.Caption = "Imprimir"
        Me.btnAgregarVarios.Caption = "Agregar Varios"
        Me.btnEliminar.Caption = "Eliminar"
        Me.GridControl1.MainView = Me.GridView1
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.txtLote, Me.txtGlosaDetalle, Me.RepositoryItemMarqueeProgressBar4, Me.cbFrentes, Me.cbTipoDoc, Me.RepositoryItemRichTextEdit1, Me.RepositoryItemMarqueeProgressBar1, Me.txtNumero, Me.RepositoryItemMarqueeProgressBar3, Me.RepositoryItemMarqueeProgressBar2, Me.cbUM, Me.txtDec, Me.cbPartida, Me.cbMaquinarias})
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colLote, Me.colObservaciones, Me.colStockCajas, Me.colStoclBotellas, Me.colCodigoDestino, Me.colTotalDolares, Me.colFrente, Me.GridColumn1, Me.GridColumn2, Me.GridColumn6, Me.ColCantidad, Me.colPU, Me.colSecuencia, Me.colTotalSoles, Me.colCantOC, Me.GridColumn4, Me.GridColumn7, Me.colCantReq, Me.GridColumn8, Me.GridColumn9, Me.colStock, Me.colCodigoCompra, Me.colPartida, Me.ColCajas, Me.ColBotellas, Me.colCodigoBotella, Me.colCodigoCaja, Me.colPrecioPublico, Me.colMaquinaria, Me.colCodigoBarras})
        Me.colLote.Caption = "Lote"
        Me.colLote.FieldName = "Lote"
        Me.colLote.Visible = True
        Me.colLote.VisibleIndex = 0
        Me.colObservaciones.Caption = "Observaciones"
        Me.colObservaciones.FieldName = "Observaciones"
        Me.colObservaciones.Visible = True
        Me.colObservaciones.VisibleIndex = 1
        Me.colStockCajas.Caption = "Stock Cajas"
        Me.colStockCajas.FieldName = "StockCajas"
        Me.colStockCajas.Visible = True
        Me.colStockCajas.VisibleIndex = 2
        Me.colStoclBotellas.Caption = "Stocl Botellas"
        Me.colStoclBotellas.FieldName = "StoclBotellas"
        Me.colStoclBotellas.Visible = True
        Me.colStoclBotellas.VisibleIndex = 3
        Me.colCodigoDestino.Caption = "Codigo Destino"
        Me.colCodigoDestino.FieldName = "CodigoDestino"
        Me.colCodigoDestino.Visible = True
        Me.colCodigoDestino.VisibleIndex = 4
        Me.colTotalDolares.Caption = "Total Dolares"
        Me.colTotalDolares.FieldName = "TotalDolares"
        Me.colTotalDolares.Visible = True
        Me.colTotalDolares.VisibleIndex = 5
        Me.colFrente.Caption = "Frente"
        Me.colFrente.FieldName = "Frente"
        Me.colFrente.Visible = True
        Me.colFrente.VisibleIndex = 6
        Me.GridColumn1.Caption = "Grid Column1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 7
        Me.GridColumn2.Caption = "Grid Column2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 8
        Me.GridColumn6.Caption = "Grid Column6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 9
        Me.ColCantidad.Caption = "Cantidad"
        Me.ColCantidad.FieldName = "Cantidad"
        Me.ColCantidad.Visible = True
        Me.ColCantidad.VisibleIndex = 10
        Me.colPU.Caption = "PU"
        Me.colPU.FieldName = "PU"
        Me.colPU.Visible = True
        Me.colPU.VisibleIndex = 11
        Me.colSecuencia.Caption = "Secuencia"
        Me.colSecuencia.FieldName = "Secuencia"
        Me.colSecuencia.Visible = True
        Me.colSecuencia.VisibleIndex = 12
        Me.colTotalSoles.Caption = "Total Soles"
        Me.colTotalSoles.FieldName = "TotalSoles"
        Me.colTotalSoles.Visible = True
        Me.colTotalSoles.VisibleIndex = 13
        Me.colCantOC.Caption = "Cant OC"
        Me.colCantOC.FieldName = "CantOC"
        Me.colCantOC.Visible = True
        Me.colCantOC.VisibleIndex = 14
        Me.GridColumn4.Caption = "Grid Column4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 15
        Me.GridColumn7.Caption = "Grid Column7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 16
        Me.colCantReq.Caption = "Cant Req"
        Me.colCantReq.FieldName = "CantReq"
        Me.colCantReq.Visible = True
        Me.colCantReq.VisibleIndex = 17
        Me.GridColumn8.Caption = "Grid Column8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 18
        Me.GridColumn9.Caption = "Grid Column9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 19
        Me.colStock.Caption = "Stock"
        Me.colStock.FieldName = "Stock"
        Me.colStock.Visible = True
        Me.colStock.VisibleIndex = 20
        Me.colCodigoCompra.Caption = "Codigo Compra"
        Me.colCodigoCompra.FieldName = "CodigoCompra"
        Me.colCodigoCompra.Visible = True
        Me.colCodigoCompra.VisibleIndex = 21
        Me.colPartida.Caption = "Partida"
        Me.colPartida.FieldName = "Partida"
        Me.colPartida.Visible = True
        Me.colPartida.VisibleIndex = 22
        Me.ColCajas.Caption = "Cajas"
        Me.ColCajas.FieldName = "Cajas"
        Me.ColCajas.Visible = True
        Me.ColCajas.VisibleIndex = 23
        Me.ColBotellas.Caption = "Botellas"
        Me.ColBotellas.FieldName = "Botellas"
        Me.ColBotellas.Visible = True
        Me.ColBotellas.VisibleIndex = 24
        Me.colCodigoBotella.Caption = "Codigo Botella"
        Me.colCodigoBotella.FieldName = "CodigoBotella"
        Me.colCodigoBotella.Visible = True
        Me.colCodigoBotella.VisibleIndex = 25
        Me.colCodigoCaja.Caption = "Codigo Caja"
        Me.colCodigoCaja.FieldName = "CodigoCaja"
        Me.colCodigoCaja.Visible = True
        Me.colCodigoCaja.VisibleIndex = 26
        Me.colPrecioPublico.Caption = "Precio Publico"
        Me.colPrecioPublico.FieldName = "PrecioPublico"
        Me.colPrecioPublico.Visible = True
        Me.colPrecioPublico.VisibleIndex = 27
        Me.colMaquinaria.Caption = "Maquinaria"
        Me.colMaquinaria.FieldName = "Maquinaria"
        Me.colMaquinaria.Visible = True
        Me.colMaquinaria.VisibleIndex = 28
        Me.colCodigoBarras.Caption = "Codigo Barras"
        Me.colCodigoBarras.FieldName = "CodigoBarras"
        Me.colCodigoBarras.Visible = True
        Me.colCodigoBarras.VisibleIndex = 29
        Me.deFechaTraslado.Location = New System.Drawing.Point(12, 40)
        Me.deFechaTraslado.Name = "deFechaTraslado"
        Me.deFechaTraslado.Size = New System.Drawing.Size(240, 22)
        Me.lblFechaTraslado.Location = New System.Drawing.Point(272, 40)
        Me.lblFechaTraslado.Name = "lblFechaTraslado"
        Me.lblFechaTraslado.Size = New System.Drawing.Size(240, 22)
        Me.lblFechaTraslado.Text = "Fecha Traslado"
        Me.txtFolio.Location = New System.Drawing.Point(532, 40)
        Me.txtFolio.Name = "txtFolio"
        Me.txtFolio.Size = New System.Drawing.Size(240, 22)
        Me.lblFolio.Location = New System.Drawing.Point(12, 70)
        Me.lblFolio.Name = "lblFolio"
        Me.lblFolio.Size = New System.Drawing.Size(240, 22)
        Me.lblFolio.Text = "Folio"
        Me.lblOT.Location = New System.Drawing.Point(272, 70)
        Me.lblOT.Name = "lblOT"
        Me.lblOT.Size = New System.Drawing.Size(240, 22)
        Me.lblOT.Text = "OT"
        Me.txtOT.Location = New System.Drawing.Point(532, 70)
        Me.txtOT.Name = "txtOT"
        Me.txtOT.Size = New System.Drawing.Size(240, 22)
        Me.deFechaEmision.Location = New System.Drawing.Point(12, 100)
        Me.deFechaEmision.Name = "deFechaEmision"
        Me.deFechaEmision.Size = New System.Drawing.Size(240, 22)
        Me.cbMoneda.Location = New System.Drawing.Point(272, 100)
        Me.cbMoneda.Name = "cbMoneda"
        Me.cbMoneda.Size = New System.Drawing.Size(240, 22)
        Me.lblMoneda.Location = New System.Drawing.Point(532, 100)
        Me.lblMoneda.Name = "lblMoneda"
        Me.lblMoneda.Size = New System.Drawing.Size(240, 22)
        Me.lblMoneda.Text = "Moneda"
        Me.txtTipoCambio.Location = New System.Drawing.Point(12, 130)
        Me.txtTipoCambio.Name = "txtTipoCambio"
        Me.txtTipoCambio.Size = New System.Drawing.Size(240, 22)
        Me.lblTipoCambio.Location = New System.Drawing.Point(272, 130)
        Me.lblTipoCambio.Name = "lblTipoCambio"
        Me.lblTipoCambio.Size = New System.Drawing.Size(240, 22)
        Me.lblTipoCambio.Text = "Tipo Cambio"
        Me.LabelControl7.Location = New System.Drawing.Point(532, 130)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl7.Text = "Label Control7"
        Me.txtNumero_documento.Location = New System.Drawing.Point(12, 160)
        Me.txtNumero_documento.Name = "txtNumero_documento"
        Me.txtNumero_documento.Size = New System.Drawing.Size(240, 22)
        Me.cboSeries.Location = New System.Drawing.Point(272, 160)
        Me.cboSeries.Name = "cboSeries"
        Me.cboSeries.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl6.Location = New System.Drawing.Point(532, 160)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl6.Text = "Label Control6"
        Me.lblTransportista.Location = New System.Drawing.Point(12, 190)
        Me.lblTransportista.Name = "lblTransportista"
        Me.lblTransportista.Size = New System.Drawing.Size(240, 22)
        Me.lblTransportista.Text = "Transportista"
        Me.lblSerie.Location = New System.Drawing.Point(272, 190)
        Me.lblSerie.Name = "lblSerie"
        Me.lblSerie.Size = New System.Drawing.Size(240, 22)
        Me.lblSerie.Text = "Serie"
        Me.busTransportista.Location = New System.Drawing.Point(532, 190)
        Me.busTransportista.Name = "busTransportista"
        Me.busTransportista.Size = New System.Drawing.Size(240, 22)
        Me.rgTPersona.Location = New System.Drawing.Point(12, 220)
        Me.rgTPersona.Name = "rgTPersona"
        Me.rgTPersona.Size = New System.Drawing.Size(240, 22)
        Me.busAuxiliar.Location = New System.Drawing.Point(272, 220)
        Me.busAuxiliar.Name = "busAuxiliar"
        Me.busAuxiliar.Size = New System.Drawing.Size(240, 22)
        Me.lblRazonSocial.Location = New System.Drawing.Point(532, 220)
        Me.lblRazonSocial.Name = "lblRazonSocial"
        Me.lblRazonSocial.Size = New System.Drawing.Size(240, 22)
        Me.lblRazonSocial.Text = "Razon Social"
        Me.LabelControl1.Location = New System.Drawing.Point(12, 250)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl1.Text = "Label Control1"
        Me.LabelControl3.Location = New System.Drawing.Point(272, 250)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl3.Text = "Label Control3"
        Me.txtObsxxx.Location = New System.Drawing.Point(532, 250)
        Me.txtObsxxx.Name = "txtObsxxx"
        Me.txtObsxxx.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl5.Location = New System.Drawing.Point(12, 280)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl5.Text = "Label Control5"
        Me.gbDatosAdicionales.Location = New System.Drawing.Point(272, 280)
        Me.gbDatosAdicionales.Name = "gbDatosAdicionales"
        Me.gbDatosAdicionales.Size = New System.Drawing.Size(240, 22)
        Me.cboVendedor.Location = New System.Drawing.Point(532, 280)
        Me.cboVendedor.Name = "cboVendedor"
        Me.cboVendedor.Size = New System.Drawing.Size(240, 22)
        Me.lblVendedor.Location = New System.Drawing.Point(12, 310)
        Me.lblVendedor.Name = "lblVendedor"
        Me.lblVendedor.Size = New System.Drawing.Size(240, 22)
        Me.lblVendedor.Text = "Vendedor"
        Me.cboGeneral.Location = New System.Drawing.Point(272, 310)
        Me.cboGeneral.Name = "cboGeneral"
        Me.cboGeneral.Size = New System.Drawing.Size(240, 22)
        Me.lblVarios.Location = New System.Drawing.Point(532, 310)
        Me.lblVarios.Name = "lblVarios"
        Me.lblVarios.Size = New System.Drawing.Size(240, 22)
        Me.lblVarios.Text = "Varios"
        Me.gbReferencia.Location = New System.Drawing.Point(12, 340)
        Me.gbReferencia.Name = "gbReferencia"
        Me.gbReferencia.Size = New System.Drawing.Size(240, 22)
        Me.txtNumeroDocumentoFactura.Location = New System.Drawing.Point(272, 340)
        Me.txtNumeroDocumentoFactura.Name = "txtNumeroDocumentoFactura"
        Me.txtNumeroDocumentoFactura.Size = New System.Drawing.Size(240, 22)
        Me.txtSerieDocumentoFactura.Location = New System.Drawing.Point(532, 340)
        Me.txtSerieDocumentoFactura.Name = "txtSerieDocumentoFactura"
        Me.txtSerieDocumentoFactura.Size = New System.Drawing.Size(240, 22)
        Me.busDocumentoFactura.Location = New System.Drawing.Point(12, 370)
        Me.busDocumentoFactura.Name = "busDocumentoFactura"
        Me.busDocumentoFactura.Size = New System.Drawing.Size(240, 22)
        Me.lbDocumentoFactura.Location = New System.Drawing.Point(272, 370)
        Me.lbDocumentoFactura.Name = "lbDocumentoFactura"
        Me.lbDocumentoFactura.Size = New System.Drawing.Size(240, 22)
        Me.lbDocumentoFactura.Text = "Documento Factura"
        Me.lbNumeroDocumentoFactura.Location = New System.Drawing.Point(532, 370)
        Me.lbNumeroDocumentoFactura.Name = "lbNumeroDocumentoFactura"
        Me.lbNumeroDocumentoFactura.Size = New System.Drawing.Size(240, 22)
        Me.lbNumeroDocumentoFactura.Text = "Numero Documento Factura"
        Me.cboObra.Location = New System.Drawing.Point(12, 400)
        Me.cboObra.Name = "cboObra"
        Me.cboObra.Size = New System.Drawing.Size(240, 22)
        Me.lblObra.Location = New System.Drawing.Point(272, 400)
        Me.lblObra.Name = "lblObra"
        Me.lblObra.Size = New System.Drawing.Size(240, 22)
        Me.lblObra.Text = "Obra"
        Me.btnTransportista.Location = New System.Drawing.Point(532, 400)
        Me.btnTransportista.Name = "btnTransportista"
        Me.btnTransportista.Size = New System.Drawing.Size(240, 22)
        Me.btnTransportista.Text = "Transportista"
        Me.txtObs.Location = New System.Drawing.Point(12, 430)
        Me.txtObs.Name = "txtObs"
        Me.txtObs.Size = New System.Drawing.Size(240, 22)
        Me.cboSucursal.Location = New System.Drawing.Point(272, 430)
        Me.cboSucursal.Name = "cboSucursal"
        Me.cboSucursal.Size = New System.Drawing.Size(240, 22)
        Me.lblSucursal.Location = New System.Drawing.Point(532, 430)
        Me.lblSucursal.Name = "lblSucursal"
        Me.lblSucursal.Size = New System.Drawing.Size(240, 22)
        Me.lblSucursal.Text = "Sucursal"
        Me.cboAlmacenDestino.Location = New System.Drawing.Point(12, 460)
        Me.cboAlmacenDestino.Name = "cboAlmacenDestino"
        Me.cboAlmacenDestino.Size = New System.Drawing.Size(240, 22)
        Me.lblAlmacenDestino.Location = New System.Drawing.Point(272, 460)
        Me.lblAlmacenDestino.Name = "lblAlmacenDestino"
        Me.lblAlmacenDestino.Size = New System.Drawing.Size(240, 22)
        Me.lblAlmacenDestino.Text = "Almacen Destino"
        Me.cboUsuarioReferencia.Location = New System.Drawing.Point(532, 460)
        Me.cboUsuarioReferencia.Name = "cboUsuarioReferencia"
        Me.cboUsuarioReferencia.Size = New System.Drawing.Size(240, 22)
        Me.lblUsuarioReferencia.Location = New System.Drawing.Point(12, 490)
        Me.lblUsuarioReferencia.Name = "lblUsuarioReferencia"
        Me.lblUsuarioReferencia.Size = New System.Drawing.Size(240, 22)
        Me.lblUsuarioReferencia.Text = "Usuario Referencia"
        Me.cbAlmacen.Location = New System.Drawing.Point(272, 490)
        Me.cbAlmacen.Name = "cbAlmacen"
        Me.cbAlmacen.Size = New System.Drawing.Size(240, 22)
        Me.cbMovimiento.Location = New System.Drawing.Point(532, 490)
        Me.cbMovimiento.Name = "cbMovimiento"
        Me.cbMovimiento.Size = New System.Drawing.Size(240, 22)
        Me.cboUsuarioReferencia2.Location = New System.Drawing.Point(12, 520)
        Me.cboUsuarioReferencia2.Name = "cboUsuarioReferencia2"
        Me.cboUsuarioReferencia2.Size = New System.Drawing.Size(240, 22)
        Me.lblUsuarioReferencia2.Location = New System.Drawing.Point(272, 520)
        Me.lblUsuarioReferencia2.Name = "lblUsuarioReferencia2"
        Me.lblUsuarioReferencia2.Size = New System.Drawing.Size(240, 22)
        Me.lblUsuarioReferencia2.Text = "Usuario Referencia2"
        Me.cboEstablecimientos.Location = New System.Drawing.Point(532, 520)
        Me.cboEstablecimientos.Name = "cboEstablecimientos"
        Me.cboEstablecimientos.Size = New System.Drawing.Size(240, 22)
        Me.lblEstablecimientos.Location = New System.Drawing.Point(12, 550)
        Me.lblEstablecimientos.Name = "lblEstablecimientos"
        Me.lblEstablecimientos.Size = New System.Drawing.Size(240, 22)
        Me.lblEstablecimientos.Text = "Establecimientos"
        Me.cmdSalir.Location = New System.Drawing.Point(272, 550)
        Me.cmdSalir.Name = "cmdSalir"
        Me.cmdSalir.Size = New System.Drawing.Size(240, 22)
        Me.cmdSalir.Text = "Salir"
        Me.ContextMenuStrip1.Location = New System.Drawing.Point(532, 550)
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(240, 22)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 580)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(240, 22)
        Me.lblDireccionEntrega.Location = New System.Drawing.Point(272, 580)
        Me.lblDireccionEntrega.Name = "lblDireccionEntrega"
        Me.lblDireccionEntrega.Size = New System.Drawing.Size(240, 22)
        Me.lblDireccionEntrega.Text = "Direccion Entrega"
        Me.txtDireccionEntrega.Location = New System.Drawing.Point(532, 580)
        Me.txtDireccionEntrega.Name = "txtDireccionEntrega"
        Me.txtDireccionEntrega.Size = New System.Drawing.Size(240, 22)
        Me.GridSplitContainer1.Location = New System.Drawing.Point(12, 610)
        Me.GridSplitContainer1.Name = "GridSplitContainer1"
        Me.GridSplitContainer1.Size = New System.Drawing.Size(760, 300)
        Me.GridControl1.Location = New System.Drawing.Point(12, 920)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(760, 300)
        Me.Controls.Add(Me.deFechaTraslado)
        Me.Controls.Add(Me.lblFechaTraslado)
        Me.Controls.Add(Me.txtFolio)
        Me.Controls.Add(Me.lblFolio)
        Me.Controls.Add(Me.lblOT)
        Me.Controls.Add(Me.txtOT)
        Me.Controls.Add(Me.deFechaEmision)
        Me.Controls.Add(Me.cbMoneda)
        Me.Controls.Add(Me.lblMoneda)
        Me.Controls.Add(Me.txtTipoCambio)
        Me.Controls.Add(Me.lblTipoCambio)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.GridSplitContainer1)
        Me.Controls.Add(Me.txtNumero_documento)
        Me.Controls.Add(Me.cboSeries)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.lblTransportista)
        Me.Controls.Add(Me.lblSerie)
        Me.Controls.Add(Me.busTransportista)
        Me.Controls.Add(Me.rgTPersona)
        Me.Controls.Add(Me.busAuxiliar)
        Me.Controls.Add(Me.lblRazonSocial)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.txtObsxxx)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.gbDatosAdicionales)
        Me.Controls.Add(Me.cboVendedor)
        Me.Controls.Add(Me.lblVendedor)
        Me.Controls.Add(Me.cboGeneral)
        Me.Controls.Add(Me.lblVarios)
        Me.Controls.Add(Me.gbReferencia)
        Me.Controls.Add(Me.txtNumeroDocumentoFactura)
        Me.Controls.Add(Me.txtSerieDocumentoFactura)
        Me.Controls.Add(Me.busDocumentoFactura)
        Me.Controls.Add(Me.lbDocumentoFactura)
        Me.Controls.Add(Me.lbNumeroDocumentoFactura)
        Me.Controls.Add(Me.cboObra)
        Me.Controls.Add(Me.lblObra)
        Me.Controls.Add(Me.btnTransportista)
        Me.Controls.Add(Me.txtObs)
        Me.Controls.Add(Me.cboSucursal)
        Me.Controls.Add(Me.lblSucursal)
        Me.Controls.Add(Me.cboAlmacenDestino)
        Me.Controls.Add(Me.lblAlmacenDestino)
        Me.Controls.Add(Me.cboUsuarioReferencia)
        Me.Controls.Add(Me.lblUsuarioReferencia)
        Me.Controls.Add(Me.cbAlmacen)
        Me.Controls.Add(Me.cbMovimiento)
        Me.Controls.Add(Me.cboUsuarioReferencia2)
        Me.Controls.Add(Me.lblUsuarioReferencia2)
        Me.Controls.Add(Me.cboEstablecimientos)
        Me.Controls.Add(Me.lblEstablecimientos)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.lblDireccionEntrega)
        Me.Controls.Add(Me.txtDireccionEntrega)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.BarDockControl1)
        Me.Controls.Add(Me.BarDockControl2)
        Me.ClientSize = New System.Drawing.Size(784, 1270)
        Me.Name = "ParteEdit"
        Me.Text = "Parte Edit"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
