' The form's first designer code is lost; this lays out plainly the controls its code uses.
Partial Class GuiasPedidos

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.hiloDatos = New System.ComponentModel.BackgroundWorker()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnGenerar = New DevExpress.XtraBars.BarLargeButtonItem()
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
        Me.busCliente2 = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.btnBuscar = New DevExpress.XtraEditors.SimpleButton()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.txtImporteTotal = New DevExpress.XtraEditors.TextEdit()
        Me.txtImporteDescuento = New DevExpress.XtraEditors.TextEdit()
        Me.txtImporteImpuesto = New DevExpress.XtraEditors.TextEdit()
        Me.txtImporteNeto = New DevExpress.XtraEditors.TextEdit()
        Me.lblAlmacenDestino = New DevExpress.XtraEditors.LabelControl()
        Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.gcPrincipal = New DevExpress.XtraGrid.GridControl()
        Me.gvPrincipal = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkOK = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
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
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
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
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cbEmpresa = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.cboMarcas = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.cboEstablecimientos = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.lblEstablecimientos = New DevExpress.XtraEditors.LabelControl()
        Me.cboAlmacenDestino = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.rgImpresion = New DevExpress.XtraEditors.RadioGroup()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.deFechaTraslado = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.deFechaEmision = New DevExpress.XtraEditors.DateEdit()
        Me.cboSucursal = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.lblSucursal = New DevExpress.XtraEditors.LabelControl()
        Me.txtObs = New DevExpress.XtraEditors.MemoEdit()
        Me.cbAlmacen = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblDireccionEntrega = New DevExpress.XtraEditors.LabelControl()
        Me.txtDireccionEntrega = New DevExpress.XtraEditors.TextEdit()
        Me.txtNumero_documento = New DevExpress.XtraEditors.TextEdit()
        Me.cboSeries = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.lblTransportista = New DevExpress.XtraEditors.LabelControl()
        Me.lblSerie = New DevExpress.XtraEditors.LabelControl()
        Me.busTransportista = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.rgTPersona = New DevExpress.XtraEditors.RadioGroup()
        Me.busAuxiliar = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.lblRazonSocial = New DevExpress.XtraEditors.LabelControl()
        Me.busMovimiento = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtObsxxx = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.cboEmpresas = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTipoCambio = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.SuspendLayout()
        Me.BarManager1.Form = Me
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar3})
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnGenerar, Me.btnExportar, Me.btnSalir, Me.beProgreso})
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
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnGenerar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir), New DevExpress.XtraBars.LinkPersistInfo(Me.beProgreso)})
        Me.Bar3.Text = "Bar3"
        Me.btnGenerar.Caption = "Generar"
        Me.btnExportar.Caption = "Exportar"
        Me.btnSalir.Caption = "Salir"
        Me.beProgreso.Caption = "be Progreso"
        Me.GridControl1.MainView = Me.GridView1
        Me.GridView1.GridControl = Me.GridControl1
        Me.gcPrincipal.MainView = Me.gvPrincipal
        Me.gvPrincipal.GridControl = Me.gcPrincipal
        Me.gcDetalle.MainView = Me.gvDetalle
        Me.gvDetalle.GridControl = Me.gcDetalle
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMarqueeProgressBar1, Me.chkOK, Me.cboMarcas})
        Me.gcDetalle.RepositoryItems.Add(Me.cbEmpresa)
        Me.gvPrincipal.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn4, Me.GridColumn24, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn15, Me.GridColumn16, Me.colOrdenCliente, Me.colLocal, Me.GridColumn17, Me.GridColumn18})
        Me.GridColumn4.Caption = "Documento"
        Me.GridColumn4.FieldName = "documento"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 0
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn24.Caption = "Fecha"
        Me.GridColumn24.FieldName = "fecha"
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 1
        Me.GridColumn24.OptionsColumn.AllowEdit = False
        Me.GridColumn5.Caption = "Cliente"
        Me.GridColumn5.FieldName = "persona"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 2
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn6.Caption = "RUC/DNI"
        Me.GridColumn6.FieldName = "NUMERO_IDENTIDAD"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 3
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn7.Caption = "Almacén"
        Me.GridColumn7.FieldName = "almacen"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 4
        Me.GridColumn7.OptionsColumn.AllowEdit = False
        Me.GridColumn8.Caption = "Moneda"
        Me.GridColumn8.FieldName = "moneda"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 5
        Me.GridColumn8.OptionsColumn.AllowEdit = False
        Me.GridColumn9.Caption = "Forma Pago"
        Me.GridColumn9.FieldName = "forma_pago"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 6
        Me.GridColumn9.OptionsColumn.AllowEdit = False
        Me.GridColumn10.Caption = "Vendedor"
        Me.GridColumn10.FieldName = "vendedor"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 7
        Me.GridColumn10.OptionsColumn.AllowEdit = False
        Me.GridColumn11.Caption = "Zona"
        Me.GridColumn11.FieldName = "zona"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 8
        Me.GridColumn11.OptionsColumn.AllowEdit = False
        Me.GridColumn12.Caption = "Neto"
        Me.GridColumn12.FieldName = "importe_neto"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 9
        Me.GridColumn12.OptionsColumn.AllowEdit = False
        Me.GridColumn13.Caption = "I.G.V."
        Me.GridColumn13.FieldName = "importe_impuesto"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 10
        Me.GridColumn13.OptionsColumn.AllowEdit = False
        Me.GridColumn15.Caption = "Total"
        Me.GridColumn15.FieldName = "importe_total"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 11
        Me.GridColumn15.OptionsColumn.AllowEdit = False
        Me.GridColumn16.Caption = "Cantidad"
        Me.GridColumn16.FieldName = "cantidad"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 12
        Me.GridColumn16.OptionsColumn.AllowEdit = False
        Me.colOrdenCliente.Caption = "Orden Cliente"
        Me.colOrdenCliente.FieldName = "orden_cliente"
        Me.colOrdenCliente.Visible = True
        Me.colOrdenCliente.VisibleIndex = 13
        Me.colOrdenCliente.OptionsColumn.AllowEdit = False
        Me.colLocal.Caption = "Local"
        Me.colLocal.FieldName = "local"
        Me.colLocal.Visible = True
        Me.colLocal.VisibleIndex = 14
        Me.colLocal.OptionsColumn.AllowEdit = False
        Me.GridColumn17.Caption = "Estado"
        Me.GridColumn17.FieldName = "estado"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 15
        Me.GridColumn17.OptionsColumn.AllowEdit = False
        Me.GridColumn18.Caption = "Dirección Entrega"
        Me.GridColumn18.FieldName = "direccion_entrega"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 16
        Me.GridColumn18.OptionsColumn.AllowEdit = False
        Me.gvDetalle.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn2, Me.GridColumn1, Me.GridColumn3, Me.colCodigo, Me.GridColumn14, Me.GridColumn19, Me.GridColumn20, Me.GridColumn21, Me.GridColumn22, Me.GridColumn23, Me.GridColumn25})
        Me.GridColumn2.Caption = "Código"
        Me.GridColumn2.FieldName = "codigo_producto"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 0
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn1.Caption = "Producto"
        Me.GridColumn1.FieldName = "producto"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 1
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn3.Caption = "Cantidad"
        Me.GridColumn3.FieldName = "cantidad"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.colCodigo.Caption = "SKU Cliente"
        Me.colCodigo.FieldName = "sku_cliente"
        Me.colCodigo.Visible = True
        Me.colCodigo.VisibleIndex = 3
        Me.colCodigo.OptionsColumn.AllowEdit = False
        Me.GridColumn14.Caption = "Atendido"
        Me.GridColumn14.FieldName = "atendido_almacen"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 4
        Me.GridColumn14.OptionsColumn.AllowEdit = False
        Me.GridColumn19.Caption = "Atender Ahora"
        Me.GridColumn19.FieldName = "atender_ahora"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 5
        Me.GridColumn20.Caption = "U.M."
        Me.GridColumn20.FieldName = "unidad_medida"
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 6
        Me.GridColumn20.OptionsColumn.AllowEdit = False
        Me.GridColumn21.Caption = "Precio"
        Me.GridColumn21.FieldName = "precio_unitario"
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 7
        Me.GridColumn21.OptionsColumn.AllowEdit = False
        Me.GridColumn22.Caption = "Total"
        Me.GridColumn22.FieldName = "importe_total"
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 8
        Me.GridColumn22.OptionsColumn.AllowEdit = False
        Me.GridColumn23.Caption = "Empresa"
        Me.GridColumn23.FieldName = "idempresa"
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 9
        Me.GridColumn23.OptionsColumn.AllowEdit = False
        Me.GridColumn25.Caption = "Obs."
        Me.GridColumn25.FieldName = "obs"
        Me.GridColumn25.Visible = True
        Me.GridColumn25.VisibleIndex = 10
        Me.GridColumn25.OptionsColumn.AllowEdit = False
        Me.GridColumn23.ColumnEdit = Me.cbEmpresa
        Me.cbEmpresa.DisplayMember = "empresa"
        Me.cbEmpresa.ValueMember = "idempresa"
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(0, 0)
        Me.lblProgreso.Location = New System.Drawing.Point(630, 255)
        Me.lblProgreso.Name = "lblProgreso"
        Me.lblProgreso.Size = New System.Drawing.Size(120, 20)
        Me.lblProgreso.Text = "Progreso"
        Me.busCliente2.Location = New System.Drawing.Point(125, 255)
        Me.busCliente2.Name = "busCliente2"
        Me.busCliente2.Size = New System.Drawing.Size(400, 22)
        Me.LabelControl14.Location = New System.Drawing.Point(10, 255)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(110, 20)
        Me.LabelControl14.Text = "Cliente :"
        Me.btnBuscar.Location = New System.Drawing.Point(535, 255)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(80, 22)
        Me.btnBuscar.Text = "Buscar"
        Me.LabelControl16.Location = New System.Drawing.Point(10, 680)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(110, 20)
        Me.LabelControl16.Text = "Descuento :"
        Me.LabelControl15.Location = New System.Drawing.Point(710, 680)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(85, 20)
        Me.LabelControl15.Text = "I.G.V. :"
        Me.LabelControl17.Location = New System.Drawing.Point(380, 680)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(110, 20)
        Me.LabelControl17.Text = "Neto :"
        Me.LabelControl18.Location = New System.Drawing.Point(710, 710)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(85, 20)
        Me.LabelControl18.Text = "Total :"
        Me.LabelControl19.Location = New System.Drawing.Point(10, 480)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(300, 20)
        Me.LabelControl19.Text = "Detalle del pedido"
        Me.txtImporteTotal.Location = New System.Drawing.Point(800, 710)
        Me.txtImporteTotal.Name = "txtImporteTotal"
        Me.txtImporteTotal.Size = New System.Drawing.Size(150, 22)
        Me.txtImporteDescuento.Location = New System.Drawing.Point(125, 680)
        Me.txtImporteDescuento.Name = "txtImporteDescuento"
        Me.txtImporteDescuento.Size = New System.Drawing.Size(150, 22)
        Me.txtImporteImpuesto.Location = New System.Drawing.Point(800, 680)
        Me.txtImporteImpuesto.Name = "txtImporteImpuesto"
        Me.txtImporteImpuesto.Size = New System.Drawing.Size(150, 22)
        Me.txtImporteNeto.Location = New System.Drawing.Point(495, 680)
        Me.txtImporteNeto.Name = "txtImporteNeto"
        Me.txtImporteNeto.Size = New System.Drawing.Size(150, 22)
        Me.lblAlmacenDestino.Location = New System.Drawing.Point(700, 160)
        Me.lblAlmacenDestino.Name = "lblAlmacenDestino"
        Me.lblAlmacenDestino.Size = New System.Drawing.Size(110, 20)
        Me.lblAlmacenDestino.Text = "Almacén Destino :"
        Me.LabelControl10.Location = New System.Drawing.Point(10, 285)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(300, 20)
        Me.LabelControl10.Text = "Pedidos aprobados"
        Me.cboEstablecimientos.Location = New System.Drawing.Point(125, 160)
        Me.cboEstablecimientos.Name = "cboEstablecimientos"
        Me.cboEstablecimientos.Size = New System.Drawing.Size(240, 22)
        Me.lblEstablecimientos.Location = New System.Drawing.Point(10, 160)
        Me.lblEstablecimientos.Name = "lblEstablecimientos"
        Me.lblEstablecimientos.Size = New System.Drawing.Size(110, 20)
        Me.lblEstablecimientos.Text = "Establecimiento :"
        Me.cboAlmacenDestino.Location = New System.Drawing.Point(815, 160)
        Me.cboAlmacenDestino.Name = "cboAlmacenDestino"
        Me.cboAlmacenDestino.Size = New System.Drawing.Size(180, 22)
        Me.LabelControl1.Location = New System.Drawing.Point(700, 70)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(110, 20)
        Me.LabelControl1.Text = "T.C. :"
        Me.LabelControl2.Location = New System.Drawing.Point(700, 100)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(110, 20)
        Me.LabelControl2.Text = "Impresión :"
        Me.rgImpresion.Location = New System.Drawing.Point(815, 100)
        Me.rgImpresion.Name = "rgImpresion"
        Me.rgImpresion.Size = New System.Drawing.Size(180, 22)
        Me.LabelControl8.Location = New System.Drawing.Point(380, 100)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(110, 20)
        Me.LabelControl8.Text = "F. Traslado :"
        Me.deFechaTraslado.Location = New System.Drawing.Point(495, 100)
        Me.deFechaTraslado.Name = "deFechaTraslado"
        Me.deFechaTraslado.Size = New System.Drawing.Size(200, 22)
        Me.LabelControl7.Location = New System.Drawing.Point(10, 100)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(110, 20)
        Me.LabelControl7.Text = "F. Emisión :"
        Me.deFechaEmision.Location = New System.Drawing.Point(125, 100)
        Me.deFechaEmision.Name = "deFechaEmision"
        Me.deFechaEmision.Size = New System.Drawing.Size(240, 22)
        Me.cboSucursal.Location = New System.Drawing.Point(495, 160)
        Me.cboSucursal.Name = "cboSucursal"
        Me.cboSucursal.Size = New System.Drawing.Size(200, 22)
        Me.lblSucursal.Location = New System.Drawing.Point(380, 160)
        Me.lblSucursal.Name = "lblSucursal"
        Me.lblSucursal.Size = New System.Drawing.Size(110, 20)
        Me.lblSucursal.Text = "Sucursal :"
        Me.txtObs.Location = New System.Drawing.Point(125, 220)
        Me.txtObs.Name = "txtObs"
        Me.txtObs.Size = New System.Drawing.Size(865, 22)
        Me.cbAlmacen.Location = New System.Drawing.Point(495, 40)
        Me.cbAlmacen.Name = "cbAlmacen"
        Me.cbAlmacen.Size = New System.Drawing.Size(200, 22)
        Me.lblDireccionEntrega.Location = New System.Drawing.Point(10, 190)
        Me.lblDireccionEntrega.Name = "lblDireccionEntrega"
        Me.lblDireccionEntrega.Size = New System.Drawing.Size(110, 20)
        Me.lblDireccionEntrega.Text = "Dirección Entrega :"
        Me.txtDireccionEntrega.Location = New System.Drawing.Point(125, 190)
        Me.txtDireccionEntrega.Name = "txtDireccionEntrega"
        Me.txtDireccionEntrega.Size = New System.Drawing.Size(560, 22)
        Me.txtNumero_documento.Location = New System.Drawing.Point(495, 70)
        Me.txtNumero_documento.Name = "txtNumero_documento"
        Me.txtNumero_documento.Size = New System.Drawing.Size(200, 22)
        Me.cboSeries.Location = New System.Drawing.Point(125, 70)
        Me.cboSeries.Name = "cboSeries"
        Me.cboSeries.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl6.Location = New System.Drawing.Point(10, 220)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(110, 20)
        Me.LabelControl6.Text = "Observación :"
        Me.lblTransportista.Location = New System.Drawing.Point(700, 190)
        Me.lblTransportista.Name = "lblTransportista"
        Me.lblTransportista.Size = New System.Drawing.Size(110, 20)
        Me.lblTransportista.Text = "Transportista :"
        Me.lblSerie.Location = New System.Drawing.Point(10, 70)
        Me.lblSerie.Name = "lblSerie"
        Me.lblSerie.Size = New System.Drawing.Size(110, 20)
        Me.lblSerie.Text = "Serie :"
        Me.busTransportista.Location = New System.Drawing.Point(815, 190)
        Me.busTransportista.Name = "busTransportista"
        Me.busTransportista.Size = New System.Drawing.Size(180, 22)
        Me.rgTPersona.Location = New System.Drawing.Point(125, 130)
        Me.rgTPersona.Name = "rgTPersona"
        Me.rgTPersona.Size = New System.Drawing.Size(240, 22)
        Me.busAuxiliar.Location = New System.Drawing.Point(495, 130)
        Me.busAuxiliar.Name = "busAuxiliar"
        Me.busAuxiliar.Size = New System.Drawing.Size(495, 22)
        Me.lblRazonSocial.Location = New System.Drawing.Point(380, 130)
        Me.lblRazonSocial.Name = "lblRazonSocial"
        Me.lblRazonSocial.Size = New System.Drawing.Size(110, 20)
        Me.lblRazonSocial.Text = "Razón Social :"
        Me.busMovimiento.Location = New System.Drawing.Point(815, 40)
        Me.busMovimiento.Name = "busMovimiento"
        Me.busMovimiento.Size = New System.Drawing.Size(180, 22)
        Me.LabelControl3.Location = New System.Drawing.Point(700, 40)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(110, 20)
        Me.LabelControl3.Text = "Movimiento :"
        Me.LabelControl5.Location = New System.Drawing.Point(380, 40)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(110, 20)
        Me.LabelControl5.Text = "Almacén :"
        Me.txtObsxxx.Location = New System.Drawing.Point(0, 0)
        Me.txtObsxxx.Name = "txtObsxxx"
        Me.txtObsxxx.Size = New System.Drawing.Size(0, 0)
        Me.LabelControl9.Location = New System.Drawing.Point(10, 130)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(110, 20)
        Me.LabelControl9.Text = "Tipo :"
        Me.cboEmpresas.Location = New System.Drawing.Point(125, 40)
        Me.cboEmpresas.Name = "cboEmpresas"
        Me.cboEmpresas.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl21.Location = New System.Drawing.Point(10, 40)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(110, 20)
        Me.LabelControl21.Text = "Empresa :"
        Me.txtTipoCambio.Location = New System.Drawing.Point(815, 70)
        Me.txtTipoCambio.Name = "txtTipoCambio"
        Me.txtTipoCambio.Size = New System.Drawing.Size(180, 22)
        Me.LabelControl11.Location = New System.Drawing.Point(380, 70)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(110, 20)
        Me.LabelControl11.Text = "Nro :"
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(0, 0)
        Me.GridControl1.Visible = False
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(0, 0)
        Me.SplitContainerControl2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl2.Name = "SplitContainerControl2"
        Me.SplitContainerControl2.Size = New System.Drawing.Size(0, 0)
        Me.gcPrincipal.Location = New System.Drawing.Point(10, 305)
        Me.gcPrincipal.Name = "gcPrincipal"
        Me.gcPrincipal.Size = New System.Drawing.Size(980, 170)
        Me.gcDetalle.Location = New System.Drawing.Point(10, 500)
        Me.gcDetalle.Name = "gcDetalle"
        Me.gcDetalle.Size = New System.Drawing.Size(980, 170)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.lblProgreso)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.busCliente2)
        Me.Controls.Add(Me.LabelControl14)
        Me.Controls.Add(Me.btnBuscar)
        Me.Controls.Add(Me.LabelControl16)
        Me.Controls.Add(Me.LabelControl15)
        Me.Controls.Add(Me.LabelControl17)
        Me.Controls.Add(Me.LabelControl18)
        Me.Controls.Add(Me.LabelControl19)
        Me.Controls.Add(Me.txtImporteTotal)
        Me.Controls.Add(Me.txtImporteDescuento)
        Me.Controls.Add(Me.txtImporteImpuesto)
        Me.Controls.Add(Me.txtImporteNeto)
        Me.Controls.Add(Me.lblAlmacenDestino)
        Me.Controls.Add(Me.SplitContainerControl2)
        Me.Controls.Add(Me.gcPrincipal)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.gcDetalle)
        Me.Controls.Add(Me.cboEstablecimientos)
        Me.Controls.Add(Me.lblEstablecimientos)
        Me.Controls.Add(Me.cboAlmacenDestino)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.rgImpresion)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.deFechaTraslado)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.deFechaEmision)
        Me.Controls.Add(Me.cboSucursal)
        Me.Controls.Add(Me.lblSucursal)
        Me.Controls.Add(Me.txtObs)
        Me.Controls.Add(Me.cbAlmacen)
        Me.Controls.Add(Me.lblDireccionEntrega)
        Me.Controls.Add(Me.txtDireccionEntrega)
        Me.Controls.Add(Me.txtNumero_documento)
        Me.Controls.Add(Me.cboSeries)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.lblTransportista)
        Me.Controls.Add(Me.lblSerie)
        Me.Controls.Add(Me.busTransportista)
        Me.Controls.Add(Me.rgTPersona)
        Me.Controls.Add(Me.busAuxiliar)
        Me.Controls.Add(Me.lblRazonSocial)
        Me.Controls.Add(Me.busMovimiento)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.txtObsxxx)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.cboEmpresas)
        Me.Controls.Add(Me.LabelControl21)
        Me.Controls.Add(Me.txtTipoCambio)
        Me.Controls.Add(Me.LabelControl11)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        ' Key and text columns of the lookups, and the finders' kinds.
        Me.cboSeries.Properties.ValueMember = "numero_serie"
        Me.cboSeries.Properties.DisplayMember = "serie"
        Me.cbAlmacen.Properties.ValueMember = "idalmacen"
        Me.cbAlmacen.Properties.DisplayMember = "almacen"
        Me.cboEmpresas.Properties.ValueMember = "idempresa"
        Me.cboEmpresas.Properties.DisplayMember = "empresa"
        Me.busCliente2.CargarTodo = True
        Me.busAuxiliar.CargarTodo = True
        Me.busMovimiento.CargarTodo = True
        Me.cboAlmacenDestino.CargarTodo = True
        Me.busTransportista.CargarTodo = True
        Me.cboSucursal.CargarTodo = True
        Me.cboEstablecimientos.CargarTodo = True
        Me.busCliente2.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Entidad_SegunAcceso
        Me.busAuxiliar.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Persona
        Me.busMovimiento.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.MOVIMIENTO
        Me.cboAlmacenDestino.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Almacen
        Me.busTransportista.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Transportista
        Me.rgTPersona.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Cliente"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Proveedor")})
        Me.rgTPersona.EditValue = 1
        Me.rgImpresion.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Normal"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Detallado")})
        Me.rgImpresion.EditValue = 1
        Me.ClientSize = New System.Drawing.Size(1000, 745)
        Me.Name = "GuiasPedidos"
        Me.Text = "Guias Pedidos"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
