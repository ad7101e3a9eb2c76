' The form's first designer code is lost; this lays out plainly the controls its code uses.
Partial Class FacturarPedidos

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.hiloDatos = New System.ComponentModel.BackgroundWorker()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnNuevo = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnExportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.beProgreso = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.lblProgreso = New DevExpress.XtraEditors.LabelControl()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.busCliente2 = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.gcPrincipal = New DevExpress.XtraGrid.GridControl()
        Me.gvPrincipal = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrdenCliente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLocal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnBuscar = New DevExpress.XtraEditors.SimpleButton()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkOK = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.gcDetalle = New DevExpress.XtraGrid.GridControl()
        Me.gvDetalle = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodigo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboMarcas = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.txtNumeroDocumentoAlmacen = New DevExpress.XtraEditors.TextEdit()
        Me.cboSeriesAlmacen = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblNumeroAlmacen = New DevExpress.XtraEditors.LabelControl()
        Me.lblSerieAlmacen = New DevExpress.XtraEditors.LabelControl()
        Me.rgDocumentoAlmacen = New DevExpress.XtraEditors.RadioGroup()
        Me.lbldocumentosAlmacen = New DevExpress.XtraEditors.LabelControl()
        Me.chIncluyeIGV = New DevExpress.XtraEditors.CheckEdit()
        Me.chAfectaInventario = New DevExpress.XtraEditors.CheckEdit()
        Me.txtObs = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.cbMovimiento = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.cboMotivo = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.busAlmacen = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.cboVendedor = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNumero = New DevExpress.XtraEditors.TextEdit()
        Me.txtTipoCambio = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.cbSerie = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblAlmacen = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.deFechaEmision = New DevExpress.XtraEditors.DateEdit()
        Me.busDocumento = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.cbMoneda = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.deFechaVencimiento = New DevExpress.XtraEditors.DateEdit()
        Me.cbFormaPago = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnCliente = New DevExpress.XtraEditors.SimpleButton()
        Me.busCliente = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.txtImporteTotal = New DevExpress.XtraEditors.TextEdit()
        Me.txtImporteDescuento = New DevExpress.XtraEditors.TextEdit()
        Me.txtImporteImpuesto = New DevExpress.XtraEditors.TextEdit()
        Me.txtImporteNeto = New DevExpress.XtraEditors.TextEdit()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cbEmpresa = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.cboEmpresas = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPorcPercepcion = New DevExpress.XtraEditors.TextEdit()
        Me.lblPorcPercepcion = New DevExpress.XtraEditors.LabelControl()
        Me.txtImportePercepcion = New DevExpress.XtraEditors.TextEdit()
        Me.lblImportePercepcion = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.deFechaFin = New DevExpress.XtraEditors.DateEdit()
        Me.deFechaInicio = New DevExpress.XtraEditors.DateEdit()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboOferta = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkTitulo = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboTitulo = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridSplitContainer2 = New DevExpress.XtraGrid.GridSplitContainer()
        Me.GridSplitContainer1 = New DevExpress.XtraGrid.GridSplitContainer()
        Me.colFlag_cola = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPorc_descuento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMetodo_pago = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPayment_gateway = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIdOrder = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVales = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.cbAlmacen = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ProgressPanel = New DevExpress.XtraWaitForm.ProgressPanel()
        Me.SuspendLayout()
        Me.BarManager1.Form = Me
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar3})
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnNuevo, Me.btnExportar, Me.btnSalir, Me.beProgreso})
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.Bar3.BarName = "Bar3"
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnNuevo), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir), New DevExpress.XtraBars.LinkPersistInfo(Me.beProgreso)})
        Me.Bar3.Text = "Bar3"
        Me.btnNuevo.Caption = "Nuevo"
        Me.btnExportar.Caption = "Exportar"
        Me.btnSalir.Caption = "Salir"
        Me.beProgreso.Caption = "be Progreso"
        Me.gcPrincipal.MainView = Me.gvPrincipal
        Me.gvPrincipal.GridControl = Me.gcPrincipal
        Me.gcDetalle.MainView = Me.gvDetalle
        Me.gvDetalle.GridControl = Me.gcDetalle
        Me.gcPrincipal.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMarqueeProgressBar1, Me.chkOK, Me.cboMarcas, Me.cbEmpresa, Me.cboOferta, Me.chkTitulo, Me.cboTitulo})
        ' The web orders to invoice (TRAERPEDIDOS_Online) and the lines of the chosen one, where only Atender Ahora is edited.
        Me.gvPrincipal.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn15, Me.GridColumn16, Me.colOrdenCliente, Me.colLocal, Me.GridColumn17, Me.GridColumn18, Me.GridColumn24, Me.colFlag_cola, Me.colPorc_descuento, Me.colMetodo_pago, Me.colPayment_gateway, Me.colIdOrder, Me.colVales})
        Me.GridColumn4.Caption = "Documento"
        Me.GridColumn4.FieldName = "documento"
        Me.GridColumn5.Caption = "Fecha"
        Me.GridColumn5.FieldName = "fecha"
        Me.GridColumn6.Caption = "Cliente"
        Me.GridColumn6.FieldName = "persona"
        Me.GridColumn7.Caption = "RUC/DNI"
        Me.GridColumn7.FieldName = "NUMERO_IDENTIDAD"
        Me.GridColumn8.Caption = "Almacén"
        Me.GridColumn8.FieldName = "almacen"
        Me.GridColumn9.Caption = "Moneda"
        Me.GridColumn9.FieldName = "moneda"
        Me.GridColumn10.Caption = "Forma Pago"
        Me.GridColumn10.FieldName = "forma_pago"
        Me.GridColumn11.Caption = "Vendedor"
        Me.GridColumn11.FieldName = "vendedor"
        Me.GridColumn12.Caption = "Total"
        Me.GridColumn12.FieldName = "importe_total"
        Me.GridColumn13.Caption = "Cantidad"
        Me.GridColumn13.FieldName = "cantidad"
        Me.GridColumn15.Caption = "Estado"
        Me.GridColumn15.FieldName = "estado"
        Me.GridColumn16.Caption = "Tipo"
        Me.GridColumn16.FieldName = "tipo"
        Me.colOrdenCliente.Caption = "Orden Cliente"
        Me.colOrdenCliente.FieldName = "orden_cliente"
        Me.colLocal.Caption = "Local"
        Me.colLocal.FieldName = "local"
        Me.GridColumn17.Caption = "Comentario"
        Me.GridColumn17.FieldName = "comentario"
        Me.GridColumn18.Caption = "Usuario"
        Me.GridColumn18.FieldName = "usuario_creacion"
        Me.GridColumn24.Caption = "Id"
        Me.GridColumn24.FieldName = "idpedido"
        Me.colFlag_cola.Caption = "Cola"
        Me.colFlag_cola.FieldName = "flag_cola"
        Me.colPorc_descuento.Caption = "% Dscto"
        Me.colPorc_descuento.FieldName = "porc_descuento"
        Me.colMetodo_pago.Caption = "Método Pago"
        Me.colMetodo_pago.FieldName = "metodo_pago"
        Me.colPayment_gateway.Caption = "Pasarela"
        Me.colPayment_gateway.FieldName = "payment_gateway"
        Me.colIdOrder.Caption = "Pedido Web"
        Me.colIdOrder.FieldName = "idorder"
        Me.colVales.Caption = "Vales"
        Me.colVales.FieldName = "vales"
        Me.gvDetalle.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn3, Me.colCodigo, Me.GridColumn19, Me.GridColumn20, Me.GridColumn25, Me.GridColumn29, Me.GridColumn2, Me.GridColumn1, Me.GridColumn14, Me.GridColumn21, Me.GridColumn22})
        Me.GridColumn3.Caption = "Item"
        Me.GridColumn3.FieldName = "secuencia"
        Me.colCodigo.Caption = "Código"
        Me.colCodigo.FieldName = "codigo_producto"
        Me.GridColumn19.Caption = "Producto"
        Me.GridColumn19.FieldName = "producto"
        Me.GridColumn20.Caption = "U.M."
        Me.GridColumn20.FieldName = "unidad_medida"
        Me.GridColumn25.Caption = "Cantidad"
        Me.GridColumn25.FieldName = "cantidad"
        Me.GridColumn29.Caption = "Atendida"
        Me.GridColumn29.FieldName = "cantidad_atendida"
        Me.GridColumn2.Caption = "Atender Ahora"
        Me.GridColumn2.FieldName = "atender_ahora"
        Me.GridColumn1.Caption = "Precio"
        Me.GridColumn1.FieldName = "precio_publico"
        Me.GridColumn14.Caption = "% Dscto"
        Me.GridColumn14.FieldName = "porcentaje_descuento"
        Me.GridColumn21.Caption = "Stock Disp."
        Me.GridColumn21.FieldName = "StockDisponible"
        Me.GridColumn22.Caption = "Empresa"
        Me.GridColumn22.FieldName = "idempresa"
        Me.gvPrincipal.OptionsBehavior.Editable = False
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 0
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 1
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 2
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 3
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 4
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 5
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 6
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 7
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 8
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 9
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 10
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 11
        Me.colOrdenCliente.Visible = True
        Me.colOrdenCliente.VisibleIndex = 12
        Me.colLocal.Visible = True
        Me.colLocal.VisibleIndex = 13
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 14
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 15
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 16
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 17
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 18
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 19
        Me.colCodigo.Visible = True
        Me.colCodigo.VisibleIndex = 20
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 21
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 22
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 23
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 24
        Me.GridColumn22.Visible = False
        Me.GridColumn22.VisibleIndex = 25
        Me.GridColumn23.Caption = "Grid Column23"
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 26
        Me.GridColumn25.Visible = True
        Me.GridColumn25.VisibleIndex = 27
        Me.GridColumn26.Caption = "Grid Column26"
        Me.GridColumn26.Visible = True
        Me.GridColumn26.VisibleIndex = 28
        Me.GridColumn27.Caption = "Grid Column27"
        Me.GridColumn27.Visible = True
        Me.GridColumn27.VisibleIndex = 29
        Me.GridColumn28.Caption = "Grid Column28"
        Me.GridColumn28.Visible = True
        Me.GridColumn28.VisibleIndex = 30
        Me.GridColumn29.Visible = True
        Me.GridColumn29.VisibleIndex = 31
        Me.colFlag_cola.Visible = True
        Me.colFlag_cola.VisibleIndex = 32
        Me.colPorc_descuento.Visible = True
        Me.colPorc_descuento.VisibleIndex = 33
        Me.colMetodo_pago.Visible = True
        Me.colMetodo_pago.VisibleIndex = 34
        Me.colPayment_gateway.Visible = True
        Me.colPayment_gateway.VisibleIndex = 35
        Me.colIdOrder.Visible = True
        Me.colIdOrder.VisibleIndex = 36
        Me.colVales.Visible = True
        Me.colVales.VisibleIndex = 37
        Me.GridColumn30.Caption = "Grid Column30"
        Me.GridColumn30.Visible = True
        Me.GridColumn30.VisibleIndex = 38
        Me.GroupControl1.Location = New System.Drawing.Point(12, 40)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Visible = False
        Me.GroupControl1.Size = New System.Drawing.Size(240, 22)
        Me.lblProgreso.Location = New System.Drawing.Point(530, 598)
        Me.lblProgreso.Name = "lblProgreso"
        Me.lblProgreso.Size = New System.Drawing.Size(240, 22)
        Me.lblProgreso.Text = "Progreso"
        Me.LabelControl10.Location = New System.Drawing.Point(10, 43)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(95, 20)
        Me.LabelControl10.Text = "Cliente :"
        Me.busCliente2.Location = New System.Drawing.Point(108, 40)
        Me.busCliente2.Name = "busCliente2"
        Me.busCliente2.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Cliente
        Me.busCliente2.Size = New System.Drawing.Size(150, 22)
        Me.LabelControl14.Location = New System.Drawing.Point(265, 43)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(95, 20)
        Me.LabelControl14.Text = "Del :"
        Me.btnBuscar.Location = New System.Drawing.Point(1030, 40)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(80, 22)
        Me.btnBuscar.Text = "Buscar"
        Me.txtNumeroDocumentoAlmacen.Location = New System.Drawing.Point(108, 402)
        Me.txtNumeroDocumentoAlmacen.Name = "txtNumeroDocumentoAlmacen"
        Me.txtNumeroDocumentoAlmacen.Size = New System.Drawing.Size(150, 22)
        Me.cboSeriesAlmacen.Location = New System.Drawing.Point(363, 402)
        Me.cboSeriesAlmacen.Name = "cboSeriesAlmacen"
        Me.cboSeriesAlmacen.Size = New System.Drawing.Size(150, 22)
        Me.lblNumeroAlmacen.Location = New System.Drawing.Point(10, 405)
        Me.lblNumeroAlmacen.Name = "lblNumeroAlmacen"
        Me.lblNumeroAlmacen.Size = New System.Drawing.Size(95, 20)
        Me.lblNumeroAlmacen.Text = "Numero Almacen"
        Me.lblSerieAlmacen.Location = New System.Drawing.Point(265, 405)
        Me.lblSerieAlmacen.Name = "lblSerieAlmacen"
        Me.lblSerieAlmacen.Size = New System.Drawing.Size(95, 20)
        Me.lblSerieAlmacen.Text = "Serie Almacen"
        Me.rgDocumentoAlmacen.Location = New System.Drawing.Point(618, 402)
        Me.rgDocumentoAlmacen.Name = "rgDocumentoAlmacen"
        Me.rgDocumentoAlmacen.Size = New System.Drawing.Size(150, 22)
        Me.lbldocumentosAlmacen.Location = New System.Drawing.Point(520, 405)
        Me.lbldocumentosAlmacen.Name = "lbldocumentosAlmacen"
        Me.lbldocumentosAlmacen.Size = New System.Drawing.Size(95, 20)
        Me.lbldocumentosAlmacen.Text = "documentos Almacen"
        Me.chIncluyeIGV.Location = New System.Drawing.Point(10, 542)
        Me.chIncluyeIGV.Name = "chIncluyeIGV"
        Me.chIncluyeIGV.Size = New System.Drawing.Size(150, 22)
        Me.chIncluyeIGV.Text = "ch Incluye IGV"
        Me.chAfectaInventario.Location = New System.Drawing.Point(170, 542)
        Me.chAfectaInventario.Name = "chAfectaInventario"
        Me.chAfectaInventario.Size = New System.Drawing.Size(150, 22)
        Me.chAfectaInventario.Text = "ch Afecta Inventario"
        Me.txtObs.Location = New System.Drawing.Point(873, 402)
        Me.txtObs.Name = "txtObs"
        Me.txtObs.Size = New System.Drawing.Size(150, 22)
        Me.LabelControl6.Location = New System.Drawing.Point(520, 43)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(95, 20)
        Me.LabelControl6.Text = "Al :"
        Me.cbMovimiento.Location = New System.Drawing.Point(108, 430)
        Me.cbMovimiento.Name = "cbMovimiento"
        Me.cbMovimiento.Size = New System.Drawing.Size(150, 22)
        Me.LabelControl12.Location = New System.Drawing.Point(775, 43)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(95, 20)
        Me.LabelControl12.Text = "Almacén Web :"
        Me.LabelControl5.Location = New System.Drawing.Point(775, 405)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(95, 20)
        Me.LabelControl5.Text = "Observación :"
        Me.LabelControl20.Location = New System.Drawing.Point(10, 433)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(95, 20)
        Me.LabelControl20.Text = "Movimiento :"
        Me.cboMotivo.Location = New System.Drawing.Point(363, 430)
        Me.cboMotivo.Name = "cboMotivo"
        Me.cboMotivo.Size = New System.Drawing.Size(150, 22)
        Me.LabelControl3.Location = New System.Drawing.Point(265, 433)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(95, 20)
        Me.LabelControl3.Text = "Motivo :"
        Me.busAlmacen.Location = New System.Drawing.Point(618, 430)
        Me.busAlmacen.Name = "busAlmacen"
        Me.busAlmacen.Size = New System.Drawing.Size(150, 22)
        Me.LabelControl7.Location = New System.Drawing.Point(775, 433)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(95, 20)
        Me.LabelControl7.Text = "Vendedor :"
        Me.cboVendedor.Location = New System.Drawing.Point(873, 430)
        Me.cboVendedor.Name = "cboVendedor"
        Me.cboVendedor.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Vendedor
        Me.cboVendedor.Size = New System.Drawing.Size(150, 22)
        Me.LabelControl4.Location = New System.Drawing.Point(10, 461)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(95, 20)
        Me.LabelControl4.Text = "Nro :"
        Me.txtNumero.Location = New System.Drawing.Point(108, 458)
        Me.txtNumero.Name = "txtNumero"
        Me.txtNumero.Size = New System.Drawing.Size(150, 22)
        Me.txtTipoCambio.Location = New System.Drawing.Point(363, 458)
        Me.txtTipoCambio.Name = "txtTipoCambio"
        Me.txtTipoCambio.Size = New System.Drawing.Size(150, 22)
        Me.LabelControl1.Location = New System.Drawing.Point(265, 461)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(95, 20)
        Me.LabelControl1.Text = "T.C. :"
        Me.cbSerie.Location = New System.Drawing.Point(618, 458)
        Me.cbSerie.Name = "cbSerie"
        Me.cbSerie.Size = New System.Drawing.Size(150, 22)
        Me.lblAlmacen.Location = New System.Drawing.Point(520, 433)
        Me.lblAlmacen.Name = "lblAlmacen"
        Me.lblAlmacen.Size = New System.Drawing.Size(95, 20)
        Me.lblAlmacen.Text = "Almacen"
        Me.LabelControl2.Location = New System.Drawing.Point(520, 461)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(95, 20)
        Me.LabelControl2.Text = "Serie :"
        Me.deFechaEmision.Location = New System.Drawing.Point(873, 458)
        Me.deFechaEmision.Name = "deFechaEmision"
        Me.deFechaEmision.Size = New System.Drawing.Size(150, 22)
        Me.busDocumento.Location = New System.Drawing.Point(108, 486)
        Me.busDocumento.Name = "busDocumento"
        Me.busDocumento.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Documento_Venta
        Me.busDocumento.Size = New System.Drawing.Size(150, 22)
        Me.LabelControl8.Location = New System.Drawing.Point(775, 461)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(95, 20)
        Me.LabelControl8.Text = "Fecha :"
        Me.cbMoneda.Location = New System.Drawing.Point(363, 486)
        Me.cbMoneda.Name = "cbMoneda"
        Me.cbMoneda.Size = New System.Drawing.Size(150, 22)
        Me.LabelControl22.Location = New System.Drawing.Point(10, 489)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(95, 20)
        Me.LabelControl22.Text = "Documento :"
        Me.deFechaVencimiento.Location = New System.Drawing.Point(618, 486)
        Me.deFechaVencimiento.Name = "deFechaVencimiento"
        Me.deFechaVencimiento.Size = New System.Drawing.Size(150, 22)
        Me.cbFormaPago.Location = New System.Drawing.Point(873, 486)
        Me.cbFormaPago.Name = "cbFormaPago"
        Me.cbFormaPago.Size = New System.Drawing.Size(150, 22)
        Me.btnCliente.Location = New System.Drawing.Point(330, 542)
        Me.btnCliente.Name = "btnCliente"
        Me.btnCliente.Size = New System.Drawing.Size(110, 22)
        Me.btnCliente.Text = "Cliente"
        Me.busCliente.Location = New System.Drawing.Point(108, 514)
        Me.busCliente.Name = "busCliente"
        Me.busCliente.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Cliente
        Me.busCliente.Size = New System.Drawing.Size(150, 22)
        Me.LabelControl13.Location = New System.Drawing.Point(265, 489)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(95, 20)
        Me.LabelControl13.Text = "Moneda :"
        Me.LabelControl16.Location = New System.Drawing.Point(520, 489)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(95, 20)
        Me.LabelControl16.Text = "Vencimiento :"
        Me.LabelControl15.Location = New System.Drawing.Point(775, 489)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(95, 20)
        Me.LabelControl15.Text = "Forma Pago :"
        Me.LabelControl17.Location = New System.Drawing.Point(10, 517)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(95, 20)
        Me.LabelControl17.Text = "Cliente :"
        Me.LabelControl18.Location = New System.Drawing.Point(265, 517)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(95, 20)
        Me.LabelControl18.Text = "Empresa :"
        Me.LabelControl19.Location = New System.Drawing.Point(10, 573)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(95, 20)
        Me.LabelControl19.Text = "Total :"
        Me.txtImporteTotal.Location = New System.Drawing.Point(108, 570)
        Me.txtImporteTotal.Name = "txtImporteTotal"
        Me.txtImporteTotal.Properties.DisplayFormat.FormatString = "n2"
        Me.txtImporteTotal.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtImporteTotal.Size = New System.Drawing.Size(150, 22)
        Me.txtImporteDescuento.Location = New System.Drawing.Point(363, 570)
        Me.txtImporteDescuento.Name = "txtImporteDescuento"
        Me.txtImporteDescuento.Properties.DisplayFormat.FormatString = "n2"
        Me.txtImporteDescuento.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtImporteDescuento.Size = New System.Drawing.Size(150, 22)
        Me.txtImporteImpuesto.Location = New System.Drawing.Point(618, 570)
        Me.txtImporteImpuesto.Name = "txtImporteImpuesto"
        Me.txtImporteImpuesto.Properties.DisplayFormat.FormatString = "n2"
        Me.txtImporteImpuesto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtImporteImpuesto.Size = New System.Drawing.Size(150, 22)
        Me.txtImporteNeto.Location = New System.Drawing.Point(873, 570)
        Me.txtImporteNeto.Name = "txtImporteNeto"
        Me.txtImporteNeto.Properties.DisplayFormat.FormatString = "n2"
        Me.txtImporteNeto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtImporteNeto.Size = New System.Drawing.Size(150, 22)
        Me.cboEmpresas.Location = New System.Drawing.Point(363, 514)
        Me.cboEmpresas.Name = "cboEmpresas"
        Me.cboEmpresas.Size = New System.Drawing.Size(150, 22)
        Me.LabelControl21.Location = New System.Drawing.Point(265, 573)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(95, 20)
        Me.LabelControl21.Text = "Descuento :"
        Me.txtPorcPercepcion.Location = New System.Drawing.Point(618, 514)
        Me.txtPorcPercepcion.Name = "txtPorcPercepcion"
        Me.txtPorcPercepcion.Size = New System.Drawing.Size(150, 22)
        Me.lblPorcPercepcion.Location = New System.Drawing.Point(520, 517)
        Me.lblPorcPercepcion.Name = "lblPorcPercepcion"
        Me.lblPorcPercepcion.Size = New System.Drawing.Size(95, 20)
        Me.lblPorcPercepcion.Text = "Porc Percepcion"
        Me.txtImportePercepcion.Location = New System.Drawing.Point(873, 514)
        Me.txtImportePercepcion.Name = "txtImportePercepcion"
        Me.txtImportePercepcion.Size = New System.Drawing.Size(150, 22)
        Me.lblImportePercepcion.Location = New System.Drawing.Point(775, 517)
        Me.lblImportePercepcion.Name = "lblImportePercepcion"
        Me.lblImportePercepcion.Size = New System.Drawing.Size(95, 20)
        Me.lblImportePercepcion.Text = "Importe Percepcion"
        Me.LabelControl23.Location = New System.Drawing.Point(520, 573)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(95, 20)
        Me.LabelControl23.Text = "I.G.V. :"
        Me.LabelControl24.Location = New System.Drawing.Point(775, 573)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(95, 20)
        Me.LabelControl24.Text = "Neto :"
        Me.deFechaFin.Location = New System.Drawing.Point(618, 40)
        Me.deFechaFin.Name = "deFechaFin"
        Me.deFechaFin.Size = New System.Drawing.Size(150, 22)
        Me.deFechaInicio.Location = New System.Drawing.Point(363, 40)
        Me.deFechaInicio.Name = "deFechaInicio"
        Me.deFechaInicio.Size = New System.Drawing.Size(150, 22)
        Me.LabelControl9.Location = New System.Drawing.Point(272, 640)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Visible = False
        Me.LabelControl9.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl9.Text = "Label Control9"
        Me.cbAlmacen.Location = New System.Drawing.Point(873, 40)
        Me.cbAlmacen.Name = "cbAlmacen"
        Me.cbAlmacen.Size = New System.Drawing.Size(150, 22)
        Me.ProgressPanel.Location = New System.Drawing.Point(270, 598)
        Me.ProgressPanel.Name = "ProgressPanel"
        Me.ProgressPanel.Size = New System.Drawing.Size(240, 22)
        Me.SplitContainerControl1.Location = New System.Drawing.Point(12, 700)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        Me.SplitContainerControl1.Visible = False
        Me.SplitContainerControl1.Size = New System.Drawing.Size(760, 300)
        Me.SplitContainerControl2.Location = New System.Drawing.Point(12, 1010)
        Me.SplitContainerControl2.Name = "SplitContainerControl2"
        Me.SplitContainerControl2.Visible = False
        Me.SplitContainerControl2.Size = New System.Drawing.Size(760, 300)
        Me.gcPrincipal.Location = New System.Drawing.Point(10, 70)
        Me.gcPrincipal.Name = "gcPrincipal"
        Me.gcPrincipal.Size = New System.Drawing.Size(1020, 170)
        Me.gcDetalle.Location = New System.Drawing.Point(10, 246)
        Me.gcDetalle.Name = "gcDetalle"
        Me.gcDetalle.Size = New System.Drawing.Size(1020, 150)
        Me.GridSplitContainer2.Location = New System.Drawing.Point(12, 1940)
        Me.GridSplitContainer2.Name = "GridSplitContainer2"
        Me.GridSplitContainer2.Visible = False
        Me.GridSplitContainer2.Size = New System.Drawing.Size(760, 300)
        Me.GridSplitContainer1.Location = New System.Drawing.Point(12, 2250)
        Me.GridSplitContainer1.Name = "GridSplitContainer1"
        Me.GridSplitContainer1.Visible = False
        Me.GridSplitContainer1.Size = New System.Drawing.Size(760, 300)
        Me.cbSerie.Properties.ValueMember = "numero_serie"
        Me.cbSerie.Properties.DisplayMember = "serie"
        Me.cbMoneda.Properties.ValueMember = "codigo_moneda"
        Me.cbMoneda.Properties.DisplayMember = "moneda"
        Me.cbFormaPago.Properties.ValueMember = "codigo_forpag"
        Me.cbFormaPago.Properties.DisplayMember = "forma_pago"
        Me.cboMotivo.Properties.ValueMember = "codigo_motivo"
        Me.cboMotivo.Properties.DisplayMember = "motivo"
        Me.cbMovimiento.Properties.ValueMember = "idmovimiento"
        Me.cbMovimiento.Properties.DisplayMember = "movimiento_almacen"
        Me.cboSeriesAlmacen.Properties.ValueMember = "numero_serie"
        Me.cboSeriesAlmacen.Properties.DisplayMember = "serie"
        Me.busAlmacen.Properties.ValueMember = "idalmacen"
        Me.busAlmacen.Properties.DisplayMember = "almacen"
        Me.cboEmpresas.Properties.ValueMember = "idempresa"
        Me.cboEmpresas.Properties.DisplayMember = "empresa"
        Me.cbAlmacen.Properties.ValueMember = "idalmacen"
        Me.cbAlmacen.Properties.DisplayMember = "almacen"
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.lblProgreso)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.SplitContainerControl2)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.busCliente2)
        Me.Controls.Add(Me.LabelControl14)
        Me.Controls.Add(Me.gcPrincipal)
        Me.Controls.Add(Me.btnBuscar)
        Me.Controls.Add(Me.gcDetalle)
        Me.Controls.Add(Me.txtNumeroDocumentoAlmacen)
        Me.Controls.Add(Me.cboSeriesAlmacen)
        Me.Controls.Add(Me.lblNumeroAlmacen)
        Me.Controls.Add(Me.lblSerieAlmacen)
        Me.Controls.Add(Me.rgDocumentoAlmacen)
        Me.Controls.Add(Me.lbldocumentosAlmacen)
        Me.Controls.Add(Me.chIncluyeIGV)
        Me.Controls.Add(Me.chAfectaInventario)
        Me.Controls.Add(Me.txtObs)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.cbMovimiento)
        Me.Controls.Add(Me.LabelControl12)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.LabelControl20)
        Me.Controls.Add(Me.cboMotivo)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.busAlmacen)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.cboVendedor)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.txtNumero)
        Me.Controls.Add(Me.txtTipoCambio)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.cbSerie)
        Me.Controls.Add(Me.lblAlmacen)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.deFechaEmision)
        Me.Controls.Add(Me.busDocumento)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.cbMoneda)
        Me.Controls.Add(Me.LabelControl22)
        Me.Controls.Add(Me.deFechaVencimiento)
        Me.Controls.Add(Me.cbFormaPago)
        Me.Controls.Add(Me.btnCliente)
        Me.Controls.Add(Me.busCliente)
        Me.Controls.Add(Me.LabelControl13)
        Me.Controls.Add(Me.LabelControl16)
        Me.Controls.Add(Me.LabelControl15)
        Me.Controls.Add(Me.LabelControl17)
        Me.Controls.Add(Me.LabelControl18)
        Me.Controls.Add(Me.LabelControl19)
        Me.Controls.Add(Me.txtImporteTotal)
        Me.Controls.Add(Me.txtImporteDescuento)
        Me.Controls.Add(Me.txtImporteImpuesto)
        Me.Controls.Add(Me.txtImporteNeto)
        Me.Controls.Add(Me.cboEmpresas)
        Me.Controls.Add(Me.LabelControl21)
        Me.Controls.Add(Me.txtPorcPercepcion)
        Me.Controls.Add(Me.lblPorcPercepcion)
        Me.Controls.Add(Me.txtImportePercepcion)
        Me.Controls.Add(Me.lblImportePercepcion)
        Me.Controls.Add(Me.LabelControl23)
        Me.Controls.Add(Me.LabelControl24)
        Me.Controls.Add(Me.deFechaFin)
        Me.Controls.Add(Me.deFechaInicio)
        Me.Controls.Add(Me.GridSplitContainer2)
        Me.Controls.Add(Me.GridSplitContainer1)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.cbAlmacen)
        Me.Controls.Add(Me.ProgressPanel)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.rgDocumentoAlmacen.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("005", "Guia de Remision"), New DevExpress.XtraEditors.Controls.RadioGroupItem("008", "Salida de Mercaderia")})
        Me.ClientSize = New System.Drawing.Size(1040, 668)
        Me.Name = "FacturarPedidos"
        Me.Text = "Facturar Pedidos"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
