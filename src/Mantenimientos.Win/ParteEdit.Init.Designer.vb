' The form's first designer code is lost; this lays out the controls its code uses, each label beside its field.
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnNuevo, Me.btnGrabar, Me.btnAgregarVarios, Me.btnEliminar, Me.btnRepcepcionar, Me.btnImprimir, Me.btnImprimirDirecto, Me.btnImprimirTicket, Me.btnExportar, Me.btnImportar, Me.btnVerKardex, Me.btnVerAsiento, Me.btnAuditoria, Me.btnRecalcular, Me.BarSubItem1, Me.beProgreso, Me.btnSalir})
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
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnNuevo), New DevExpress.XtraBars.LinkPersistInfo(Me.btnGrabar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAgregarVarios), New DevExpress.XtraBars.LinkPersistInfo(Me.btnEliminar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnRepcepcionar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImprimir), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImprimirDirecto), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImprimirTicket), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImportar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnVerKardex), New DevExpress.XtraBars.LinkPersistInfo(Me.btnVerAsiento), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAuditoria), New DevExpress.XtraBars.LinkPersistInfo(Me.btnRecalcular), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.beProgreso), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar2.Text = "Bar2"
        Me.btnVerAsiento.Caption = "Ver Asiento"
        Me.btnAuditoria.Caption = "Auditoria"
        Me.btnImprimirTicket.Caption = "Imprimir Ticket"
        Me.btnImprimirDirecto.Caption = "Imprimir Directo"
        Me.btnImportar.Caption = "Importar"
        Me.btnRecalcular.Caption = "Recalcular"
        Me.beProgreso.Caption = ""
        Me.BarSubItem1.Caption = "Opciones"
        Me.btnVerKardex.Caption = "Ver Kardex"
        Me.btnGrabar.Caption = "Grabar"
        Me.btnSalir.Caption = "Salir"
        Me.btnExportar.Caption = "Exportar"
        Me.btnNuevo.Caption = "Nuevo"
        Me.btnRepcepcionar.Caption = "Recepcionar"
        Me.btnRepcepcionar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.btnImprimir.Caption = "Imprimir"
        Me.btnAgregarVarios.Caption = "Agregar Varios"
        Me.btnEliminar.Caption = "Eliminar"
        Me.GridControl1.MainView = Me.GridView1
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.txtLote, Me.txtGlosaDetalle, Me.RepositoryItemMarqueeProgressBar4, Me.cbFrentes, Me.cbTipoDoc, Me.RepositoryItemRichTextEdit1, Me.RepositoryItemMarqueeProgressBar1, Me.txtNumero, Me.RepositoryItemMarqueeProgressBar3, Me.RepositoryItemMarqueeProgressBar2, Me.cbUM, Me.txtDec, Me.cbPartida, Me.cbMaquinarias})
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colLote, Me.colObservaciones, Me.colStockCajas, Me.colStoclBotellas, Me.colCodigoDestino, Me.colTotalDolares, Me.colFrente, Me.GridColumn1, Me.GridColumn2, Me.GridColumn6, Me.ColCantidad, Me.colPU, Me.colSecuencia, Me.colTotalSoles, Me.colCantOC, Me.GridColumn4, Me.GridColumn7, Me.colCantReq, Me.GridColumn8, Me.GridColumn9, Me.colStock, Me.colCodigoCompra, Me.colPartida, Me.ColCajas, Me.ColBotellas, Me.colCodigoBotella, Me.colCodigoCaja, Me.colPrecioPublico, Me.colMaquinaria, Me.colCodigoBarras})
        Me.GridColumn1.Caption = "Código"
        Me.GridColumn1.FieldName = "codigo_producto"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn2.Caption = "Descripción"
        Me.GridColumn2.FieldName = "producto"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn6.Caption = "U.M."
        Me.GridColumn6.FieldName = "codigo_unimed"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.ColumnEdit = Me.cbUM
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 2
        Me.ColCantidad.Caption = "Cantidad"
        Me.ColCantidad.FieldName = "cantidad"
        Me.ColCantidad.Name = "ColCantidad"
        Me.ColCantidad.ColumnEdit = Me.txtDec
        Me.ColCantidad.Visible = True
        Me.ColCantidad.VisibleIndex = 3
        Me.colStock.Caption = "Stock"
        Me.colStock.FieldName = "stock_fecha"
        Me.colStock.Name = "colStock"
        Me.colStock.Visible = True
        Me.colStock.VisibleIndex = 4
        Me.colObservaciones.Caption = "Observación"
        Me.colObservaciones.FieldName = "glosa_detalle"
        Me.colObservaciones.Name = "colObservaciones"
        Me.colObservaciones.ColumnEdit = Me.txtGlosaDetalle
        Me.colObservaciones.Visible = True
        Me.colObservaciones.VisibleIndex = 5
        Me.colCodigoCompra.Caption = "Cód. Compra"
        Me.colCodigoCompra.FieldName = "codigo_compra"
        Me.colCodigoCompra.Name = "colCodigoCompra"
        Me.colCodigoCompra.Visible = True
        Me.colCodigoCompra.VisibleIndex = 6
        Me.colCantOC.Caption = "Cant. OC"
        Me.colCantOC.FieldName = "cantidad_oc"
        Me.colCantOC.Name = "colCantOC"
        Me.colCantReq.Caption = "Cant. Req."
        Me.colCantReq.FieldName = "cantidad_req"
        Me.colCantReq.Name = "colCantReq"
        Me.colPU.Caption = "P.U."
        Me.colPU.FieldName = "precio_unitario"
        Me.colPU.Name = "colPU"
        Me.colPU.ColumnEdit = Me.txtDec
        Me.colTotalSoles.Caption = "Total S/"
        Me.colTotalSoles.FieldName = "costo_movimiento"
        Me.colTotalSoles.Name = "colTotalSoles"
        Me.colTotalSoles.ColumnEdit = Me.txtDec
        Me.colTotalDolares.Caption = "Total US$"
        Me.colTotalDolares.FieldName = "costo_movimientod"
        Me.colTotalDolares.Name = "colTotalDolares"
        Me.colTotalDolares.ColumnEdit = Me.txtDec
        Me.colSecuencia.Caption = "Item"
        Me.colSecuencia.FieldName = "secuencia"
        Me.colSecuencia.Name = "colSecuencia"
        Me.colLote.Caption = "Lote"
        Me.colLote.FieldName = "numero_lote"
        Me.colLote.Name = "colLote"
        Me.colLote.ColumnEdit = Me.txtLote
        Me.colStockCajas.Caption = "Stock Cajas"
        Me.colStockCajas.FieldName = "stock_cajas"
        Me.colStockCajas.Name = "colStockCajas"
        Me.colStoclBotellas.Caption = "Stock Botellas"
        Me.colStoclBotellas.FieldName = "stock_botellas"
        Me.colStoclBotellas.Name = "colStoclBotellas"
        Me.colCodigoDestino.Caption = "Código Destino"
        Me.colCodigoDestino.FieldName = "codigo_producto_conversion"
        Me.colCodigoDestino.Name = "colCodigoDestino"
        Me.colFrente.Caption = "Frente"
        Me.colFrente.FieldName = "iditem_frente"
        Me.colFrente.Name = "colFrente"
        Me.colFrente.ColumnEdit = Me.cbFrentes
        Me.colPartida.Caption = "Partida"
        Me.colPartida.FieldName = "partida"
        Me.colPartida.Name = "colPartida"
        Me.colPartida.ColumnEdit = Me.cbPartida
        Me.ColCajas.Caption = "Cajas"
        Me.ColCajas.FieldName = "cajas"
        Me.ColCajas.Name = "ColCajas"
        Me.ColBotellas.Caption = "Botellas"
        Me.ColBotellas.FieldName = "botellas"
        Me.ColBotellas.Name = "ColBotellas"
        Me.colCodigoBotella.Caption = "Código Botella"
        Me.colCodigoBotella.FieldName = "codigo_botella"
        Me.colCodigoBotella.Name = "colCodigoBotella"
        Me.colCodigoCaja.Caption = "Código Caja"
        Me.colCodigoCaja.FieldName = "codigo_caja"
        Me.colCodigoCaja.Name = "colCodigoCaja"
        Me.colPrecioPublico.Caption = "P. Venta"
        Me.colPrecioPublico.FieldName = "precio_venta"
        Me.colPrecioPublico.Name = "colPrecioPublico"
        Me.colMaquinaria.Caption = "Maquinaria"
        Me.colMaquinaria.FieldName = "idmaquinaria"
        Me.colMaquinaria.Name = "colMaquinaria"
        Me.colMaquinaria.ColumnEdit = Me.cbMaquinarias
        Me.colCodigoBarras.Caption = "Código Barras"
        Me.colCodigoBarras.FieldName = "codigo_barras"
        Me.colCodigoBarras.Name = "colCodigoBarras"
        Me.GridColumn4.Caption = "Atendido OC"
        Me.GridColumn4.FieldName = "cantidad_atendida_orden_compra"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn7.Caption = "Atendido Req."
        Me.GridColumn7.FieldName = "cantidad_atendida_requerimiento"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn8.Caption = "Orden"
        Me.GridColumn8.FieldName = "idorden"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn9.Caption = "Requerimiento"
        Me.GridColumn9.FieldName = "idrequerimiento"
        Me.GridColumn9.Name = "GridColumn9"
        Me.cbUM.ValueMember = "codigo_unimed"
        Me.cbUM.DisplayMember = "abreviado"
        Me.cbPartida.ValueMember = "partida"
        Me.cbPartida.DisplayMember = "descripcion"
        Me.cbMaquinarias.ValueMember = "idmaquinaria"
        Me.cbMaquinarias.DisplayMember = "maquinaria"
        Me.cbFrentes.ValueMember = "iditem"
        Me.cbFrentes.DisplayMember = "iditem"
        Me.cbAlmacen.Properties.ValueMember = "idalmacen"
        Me.cbAlmacen.Properties.DisplayMember = "almacen"
        Me.cbMovimiento.Properties.ValueMember = "idmovimiento"
        Me.cbMovimiento.Properties.DisplayMember = "movimiento_almacen"
        Me.cbMoneda.Properties.ValueMember = "codigo_moneda"
        Me.cbMoneda.Properties.DisplayMember = "moneda"
        Me.cboSeries.Properties.ValueMember = "numero_serie"
        Me.cboSeries.Properties.DisplayMember = "serie"
        Me.rgTPersona.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Cliente"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Proveedor")})
        Me.rgTPersona.EditValue = 2
        Me.busAuxiliar.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Persona
        Me.busAuxiliar.CargarTodo = True
        Me.busAuxiliar.Siguiente_Control = True
        Me.busTransportista.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Transportista
        Me.busTransportista.CargarTodo = True
        Me.busTransportista.Siguiente_Control = True
        Me.cboObra.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Proyecto
        Me.cboObra.CargarTodo = True
        Me.cboObra.Siguiente_Control = True
        Me.cboSucursal.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Sucursal
        Me.cboSucursal.CargarTodo = True
        Me.cboSucursal.Siguiente_Control = True
        Me.cboVendedor.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Vendedor
        Me.cboVendedor.CargarTodo = True
        Me.cboVendedor.Siguiente_Control = True
        Me.cboEstablecimientos.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Establecimientos
        Me.cboEstablecimientos.CargarTodo = True
        Me.cboEstablecimientos.Siguiente_Control = True
        Me.busDocumentoFactura.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Documento
        Me.busDocumentoFactura.CargarTodo = True
        Me.busDocumentoFactura.Siguiente_Control = True
        Me.cboUsuarioReferencia.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.usuarios
        Me.cboUsuarioReferencia.CargarTodo = True
        Me.cboUsuarioReferencia.Siguiente_Control = True
        Me.cboUsuarioReferencia2.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.usuarios
        Me.cboUsuarioReferencia2.CargarTodo = True
        Me.cboUsuarioReferencia2.Siguiente_Control = True
        Me.cboAlmacenDestino.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Almacen
        Me.cboAlmacenDestino.CargarTodo = True
        Me.cboAlmacenDestino.Siguiente_Control = True
        Me.cboGeneral.CargarTodo = True
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuModificar1, Me.menuEliminar1})
        Me.menuModificar1.Text = "Modificar"
        Me.menuEliminar1.Text = "Eliminar"
        Me.GridControl1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.LabelControl1.Location = New System.Drawing.Point(10, 69)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Text = "Almacén"
        Me.cbAlmacen.Location = New System.Drawing.Point(100, 66)
        Me.cbAlmacen.Name = "cbAlmacen"
        Me.cbAlmacen.Size = New System.Drawing.Size(225, 22)
        Me.LabelControl3.Location = New System.Drawing.Point(335, 69)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Text = "Movimiento"
        Me.cbMovimiento.Location = New System.Drawing.Point(425, 66)
        Me.cbMovimiento.Name = "cbMovimiento"
        Me.cbMovimiento.Size = New System.Drawing.Size(225, 22)
        Me.LabelControl7.Location = New System.Drawing.Point(660, 69)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Text = "Fecha"
        Me.deFechaEmision.Location = New System.Drawing.Point(750, 66)
        Me.deFechaEmision.Name = "deFechaEmision"
        Me.deFechaEmision.Size = New System.Drawing.Size(225, 22)
        Me.lblSerie.Location = New System.Drawing.Point(10, 95)
        Me.lblSerie.Name = "lblSerie"
        Me.lblSerie.Text = "Serie"
        Me.cboSeries.Location = New System.Drawing.Point(100, 92)
        Me.cboSeries.Name = "cboSeries"
        Me.cboSeries.Size = New System.Drawing.Size(225, 22)
        Me.LabelControl6.Location = New System.Drawing.Point(335, 95)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Text = "Número"
        Me.txtNumero_documento.Location = New System.Drawing.Point(425, 92)
        Me.txtNumero_documento.Name = "txtNumero_documento"
        Me.txtNumero_documento.Size = New System.Drawing.Size(225, 22)
        Me.lblFechaTraslado.Location = New System.Drawing.Point(660, 95)
        Me.lblFechaTraslado.Name = "lblFechaTraslado"
        Me.lblFechaTraslado.Text = "F. Traslado"
        Me.deFechaTraslado.Location = New System.Drawing.Point(750, 92)
        Me.deFechaTraslado.Name = "deFechaTraslado"
        Me.deFechaTraslado.Size = New System.Drawing.Size(225, 22)
        Me.lblMoneda.Location = New System.Drawing.Point(10, 121)
        Me.lblMoneda.Name = "lblMoneda"
        Me.lblMoneda.Text = "Moneda"
        Me.cbMoneda.Location = New System.Drawing.Point(100, 118)
        Me.cbMoneda.Name = "cbMoneda"
        Me.cbMoneda.Size = New System.Drawing.Size(225, 22)
        Me.lblTipoCambio.Location = New System.Drawing.Point(335, 121)
        Me.lblTipoCambio.Name = "lblTipoCambio"
        Me.lblTipoCambio.Text = "Tipo Cambio"
        Me.txtTipoCambio.Location = New System.Drawing.Point(425, 118)
        Me.txtTipoCambio.Name = "txtTipoCambio"
        Me.txtTipoCambio.Size = New System.Drawing.Size(225, 22)
        Me.lblFolio.Location = New System.Drawing.Point(660, 121)
        Me.lblFolio.Name = "lblFolio"
        Me.lblFolio.Text = "Folio"
        Me.txtFolio.Location = New System.Drawing.Point(750, 118)
        Me.txtFolio.Name = "txtFolio"
        Me.txtFolio.Size = New System.Drawing.Size(225, 22)
        Me.lblRazonSocial.Location = New System.Drawing.Point(10, 147)
        Me.lblRazonSocial.Name = "lblRazonSocial"
        Me.lblRazonSocial.Text = "Razón Social"
        Me.rgTPersona.Location = New System.Drawing.Point(100, 144)
        Me.rgTPersona.Name = "rgTPersona"
        Me.rgTPersona.Size = New System.Drawing.Size(225, 22)
        Me.busAuxiliar.Location = New System.Drawing.Point(425, 144)
        Me.busAuxiliar.Name = "busAuxiliar"
        Me.busAuxiliar.Size = New System.Drawing.Size(550, 22)
        Me.lblTransportista.Location = New System.Drawing.Point(10, 173)
        Me.lblTransportista.Name = "lblTransportista"
        Me.lblTransportista.Text = "Transportista"
        Me.lblDireccionEntrega.Location = New System.Drawing.Point(335, 173)
        Me.lblDireccionEntrega.Name = "lblDireccionEntrega"
        Me.lblDireccionEntrega.Text = "Dir. Entrega"
        Me.busTransportista.Location = New System.Drawing.Point(100, 170)
        Me.busTransportista.Name = "busTransportista"
        Me.busTransportista.Size = New System.Drawing.Size(195, 22)
        Me.btnTransportista.Location = New System.Drawing.Point(297, 170)
        Me.btnTransportista.Name = "btnTransportista"
        Me.btnTransportista.Size = New System.Drawing.Size(28, 22)
        Me.btnTransportista.Text = "+"
        Me.txtDireccionEntrega.Location = New System.Drawing.Point(425, 170)
        Me.txtDireccionEntrega.Name = "txtDireccionEntrega"
        Me.txtDireccionEntrega.Size = New System.Drawing.Size(550, 22)
        Me.lblUsuarioReferencia.Location = New System.Drawing.Point(10, 199)
        Me.lblUsuarioReferencia.Name = "lblUsuarioReferencia"
        Me.lblUsuarioReferencia.Text = "Usuario Ref."
        Me.cboUsuarioReferencia.Location = New System.Drawing.Point(100, 196)
        Me.cboUsuarioReferencia.Name = "cboUsuarioReferencia"
        Me.cboUsuarioReferencia.Size = New System.Drawing.Size(225, 22)
        Me.lblUsuarioReferencia2.Location = New System.Drawing.Point(335, 199)
        Me.lblUsuarioReferencia2.Name = "lblUsuarioReferencia2"
        Me.lblUsuarioReferencia2.Text = "Usuario Ref. 2"
        Me.cboUsuarioReferencia2.Location = New System.Drawing.Point(425, 196)
        Me.cboUsuarioReferencia2.Name = "cboUsuarioReferencia2"
        Me.cboUsuarioReferencia2.Size = New System.Drawing.Size(225, 22)
        Me.lblOT.Location = New System.Drawing.Point(660, 199)
        Me.lblOT.Name = "lblOT"
        Me.lblOT.Text = "OT"
        Me.txtOT.Location = New System.Drawing.Point(750, 196)
        Me.txtOT.Name = "txtOT"
        Me.txtOT.Size = New System.Drawing.Size(225, 22)
        Me.gbDatosAdicionales.Location = New System.Drawing.Point(6, 220)
        Me.gbDatosAdicionales.Name = "gbDatosAdicionales"
        Me.gbDatosAdicionales.Size = New System.Drawing.Size(982, 72)
        Me.gbDatosAdicionales.Text = "Datos Adicionales"
        Me.gbReferencia.Location = New System.Drawing.Point(6, 294)
        Me.gbReferencia.Name = "gbReferencia"
        Me.gbReferencia.Size = New System.Drawing.Size(982, 46)
        Me.gbReferencia.Text = "Documento de Referencia"
        Me.LabelControl5.Location = New System.Drawing.Point(10, 347)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Text = "Observación"
        Me.txtObs.Location = New System.Drawing.Point(100, 344)
        Me.txtObs.Name = "txtObs"
        Me.txtObs.Size = New System.Drawing.Size(875, 38)
        Me.GridControl1.Location = New System.Drawing.Point(6, 388)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(982, 238)
        Me.cmdSalir.Location = New System.Drawing.Point(888, 634)
        Me.cmdSalir.Name = "cmdSalir"
        Me.cmdSalir.Size = New System.Drawing.Size(100, 24)
        Me.cmdSalir.Text = "Salir"
        Me.lblAlmacenDestino.Location = New System.Drawing.Point(4, 21)
        Me.lblAlmacenDestino.Name = "lblAlmacenDestino"
        Me.lblAlmacenDestino.Text = "Almacén Destino"
        Me.cboAlmacenDestino.Location = New System.Drawing.Point(94, 18)
        Me.cboAlmacenDestino.Name = "cboAlmacenDestino"
        Me.cboAlmacenDestino.Size = New System.Drawing.Size(225, 22)
        Me.lblSucursal.Location = New System.Drawing.Point(329, 21)
        Me.lblSucursal.Name = "lblSucursal"
        Me.lblSucursal.Text = "Sucursal"
        Me.cboSucursal.Location = New System.Drawing.Point(419, 18)
        Me.cboSucursal.Name = "cboSucursal"
        Me.cboSucursal.Size = New System.Drawing.Size(225, 22)
        Me.lblObra.Location = New System.Drawing.Point(654, 21)
        Me.lblObra.Name = "lblObra"
        Me.lblObra.Text = "Obra"
        Me.cboObra.Location = New System.Drawing.Point(744, 18)
        Me.cboObra.Name = "cboObra"
        Me.cboObra.Size = New System.Drawing.Size(225, 22)
        Me.lblVendedor.Location = New System.Drawing.Point(4, 47)
        Me.lblVendedor.Name = "lblVendedor"
        Me.lblVendedor.Text = "Vendedor"
        Me.cboVendedor.Location = New System.Drawing.Point(94, 44)
        Me.cboVendedor.Name = "cboVendedor"
        Me.cboVendedor.Size = New System.Drawing.Size(225, 22)
        Me.lblVarios.Location = New System.Drawing.Point(329, 47)
        Me.lblVarios.Name = "lblVarios"
        Me.lblVarios.Text = "Varios"
        Me.cboGeneral.Location = New System.Drawing.Point(419, 44)
        Me.cboGeneral.Name = "cboGeneral"
        Me.cboGeneral.Size = New System.Drawing.Size(225, 22)
        Me.lblEstablecimientos.Location = New System.Drawing.Point(654, 47)
        Me.lblEstablecimientos.Name = "lblEstablecimientos"
        Me.lblEstablecimientos.Text = "Establecimiento"
        Me.cboEstablecimientos.Location = New System.Drawing.Point(744, 44)
        Me.cboEstablecimientos.Name = "cboEstablecimientos"
        Me.cboEstablecimientos.Size = New System.Drawing.Size(225, 22)
        Me.lbDocumentoFactura.Location = New System.Drawing.Point(4, 21)
        Me.lbDocumentoFactura.Name = "lbDocumentoFactura"
        Me.lbDocumentoFactura.Text = "Documento"
        Me.busDocumentoFactura.Location = New System.Drawing.Point(94, 18)
        Me.busDocumentoFactura.Name = "busDocumentoFactura"
        Me.busDocumentoFactura.Size = New System.Drawing.Size(225, 22)
        Me.lbNumeroDocumentoFactura.Location = New System.Drawing.Point(329, 21)
        Me.lbNumeroDocumentoFactura.Name = "lbNumeroDocumentoFactura"
        Me.lbNumeroDocumentoFactura.Text = "Serie / Número"
        Me.txtSerieDocumentoFactura.Location = New System.Drawing.Point(419, 18)
        Me.txtSerieDocumentoFactura.Name = "txtSerieDocumentoFactura"
        Me.txtSerieDocumentoFactura.Size = New System.Drawing.Size(60, 22)
        Me.txtNumeroDocumentoFactura.Location = New System.Drawing.Point(484, 18)
        Me.txtNumeroDocumentoFactura.Name = "txtNumeroDocumentoFactura"
        Me.txtNumeroDocumentoFactura.Size = New System.Drawing.Size(160, 22)
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSalir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbDatosAdicionales.Controls.Add(Me.lblAlmacenDestino)
        Me.gbDatosAdicionales.Controls.Add(Me.cboAlmacenDestino)
        Me.gbDatosAdicionales.Controls.Add(Me.lblSucursal)
        Me.gbDatosAdicionales.Controls.Add(Me.cboSucursal)
        Me.gbDatosAdicionales.Controls.Add(Me.lblObra)
        Me.gbDatosAdicionales.Controls.Add(Me.cboObra)
        Me.gbDatosAdicionales.Controls.Add(Me.lblVendedor)
        Me.gbDatosAdicionales.Controls.Add(Me.cboVendedor)
        Me.gbDatosAdicionales.Controls.Add(Me.lblVarios)
        Me.gbDatosAdicionales.Controls.Add(Me.cboGeneral)
        Me.gbDatosAdicionales.Controls.Add(Me.lblEstablecimientos)
        Me.gbDatosAdicionales.Controls.Add(Me.cboEstablecimientos)
        Me.gbReferencia.Controls.Add(Me.lbDocumentoFactura)
        Me.gbReferencia.Controls.Add(Me.busDocumentoFactura)
        Me.gbReferencia.Controls.Add(Me.lbNumeroDocumentoFactura)
        Me.gbReferencia.Controls.Add(Me.txtSerieDocumentoFactura)
        Me.gbReferencia.Controls.Add(Me.txtNumeroDocumentoFactura)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.cbAlmacen)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.cbMovimiento)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.deFechaEmision)
        Me.Controls.Add(Me.lblSerie)
        Me.Controls.Add(Me.cboSeries)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.txtNumero_documento)
        Me.Controls.Add(Me.lblFechaTraslado)
        Me.Controls.Add(Me.deFechaTraslado)
        Me.Controls.Add(Me.lblMoneda)
        Me.Controls.Add(Me.cbMoneda)
        Me.Controls.Add(Me.lblTipoCambio)
        Me.Controls.Add(Me.txtTipoCambio)
        Me.Controls.Add(Me.lblFolio)
        Me.Controls.Add(Me.txtFolio)
        Me.Controls.Add(Me.lblRazonSocial)
        Me.Controls.Add(Me.rgTPersona)
        Me.Controls.Add(Me.busAuxiliar)
        Me.Controls.Add(Me.lblTransportista)
        Me.Controls.Add(Me.lblDireccionEntrega)
        Me.Controls.Add(Me.busTransportista)
        Me.Controls.Add(Me.btnTransportista)
        Me.Controls.Add(Me.txtDireccionEntrega)
        Me.Controls.Add(Me.lblUsuarioReferencia)
        Me.Controls.Add(Me.cboUsuarioReferencia)
        Me.Controls.Add(Me.lblUsuarioReferencia2)
        Me.Controls.Add(Me.cboUsuarioReferencia2)
        Me.Controls.Add(Me.lblOT)
        Me.Controls.Add(Me.txtOT)
        Me.Controls.Add(Me.gbDatosAdicionales)
        Me.Controls.Add(Me.gbReferencia)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.txtObs)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.BarDockControl1)
        Me.Controls.Add(Me.BarDockControl2)
        Me.ClientSize = New System.Drawing.Size(994, 666)
        Me.Name = "ParteEdit"
        Me.Text = "Parte de Almacén"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
