' The form's first designer code is lost; this lays out plainly the controls its code uses.
Partial Class FacturarGuias

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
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
        Me.cboOferta = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkTitulo = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboTitulo = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.gcPrincipal = New DevExpress.XtraGrid.GridControl()
        Me.gvPrincipal = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkOK = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.check = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtImporteInafecto = New DevExpress.XtraEditors.TextEdit()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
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
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.busCliente2 = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.btnBuscar = New DevExpress.XtraEditors.SimpleButton()
        Me.gcDetalle = New DevExpress.XtraGrid.GridControl()
        Me.gvDetalle = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodigo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboMarcas = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.txtNumero_documento = New DevExpress.XtraEditors.TextEdit()
        Me.cboSeries = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.lblSerie = New DevExpress.XtraEditors.LabelControl()
        Me.rgDocumentoAlmacen = New DevExpress.XtraEditors.RadioGroup()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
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
        Me.gcPrincipal.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cbEmpresa, Me.cboOferta, Me.chkTitulo, Me.cboTitulo, Me.chkOK, Me.check, Me.RepositoryItemMarqueeProgressBar1, Me.cboMarcas})
        Me.gvPrincipal.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn7, Me.GridColumn13, Me.GridColumn5, Me.GridColumn14, Me.GridColumn4, Me.GridColumn8, Me.GridColumn12, Me.colCantidad, Me.GridColumn6, Me.GridColumn16, Me.GridColumn11, Me.GridColumn10, Me.GridColumn15, Me.GridColumn2, Me.GridColumn9, Me.GridColumn17})
        Me.gvDetalle.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCodigo, Me.GridColumn3, Me.GridColumn29, Me.GridColumn19, Me.GridColumn20, Me.GridColumn22, Me.GridColumn23, Me.GridColumn27, Me.GridColumn28, Me.GridColumn1})
        ' The guides (Kardex_BL.salidasPorFacturar) are ticked in "ok"; of their lines only the quantity to invoice is typed.
        Me.GridColumn7.Caption = "OK"
        Me.GridColumn7.FieldName = "ok"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 0
        Me.GridColumn13.Caption = "Guía"
        Me.GridColumn13.FieldName = "documento"
        Me.GridColumn13.OptionsColumn.AllowEdit = False
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 1
        Me.GridColumn5.Caption = "Fecha"
        Me.GridColumn5.FieldName = "fecha"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 2
        Me.GridColumn14.Caption = "Fecha Traslado"
        Me.GridColumn14.FieldName = "fecha_traslado"
        Me.GridColumn14.OptionsColumn.AllowEdit = False
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 3
        Me.GridColumn4.Caption = "Almacén"
        Me.GridColumn4.FieldName = "almacen"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 4
        Me.GridColumn8.Caption = "Cliente"
        Me.GridColumn8.FieldName = "nombre"
        Me.GridColumn8.OptionsColumn.AllowEdit = False
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 5
        Me.GridColumn12.Caption = "Movimiento"
        Me.GridColumn12.FieldName = "movimiento_almacen"
        Me.GridColumn12.OptionsColumn.AllowEdit = False
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 6
        Me.colCantidad.Caption = "Cantidad"
        Me.colCantidad.FieldName = "cantidad"
        Me.colCantidad.OptionsColumn.AllowEdit = False
        Me.colCantidad.Visible = True
        Me.colCantidad.VisibleIndex = 7
        Me.GridColumn6.Caption = "Moneda"
        Me.GridColumn6.FieldName = "codigo_moneda"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 8
        Me.GridColumn16.Caption = "Dirección Entrega"
        Me.GridColumn16.FieldName = "direccion_entrega"
        Me.GridColumn16.OptionsColumn.AllowEdit = False
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 9
        Me.GridColumn11.Caption = "Glosa"
        Me.GridColumn11.FieldName = "glosa"
        Me.GridColumn11.OptionsColumn.AllowEdit = False
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 10
        Me.GridColumn10.Caption = "Estado"
        Me.GridColumn10.FieldName = "estado"
        Me.GridColumn10.OptionsColumn.AllowEdit = False
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 11
        Me.GridColumn15.Caption = "Usuario"
        Me.GridColumn15.FieldName = "usuario_creador"
        Me.GridColumn15.OptionsColumn.AllowEdit = False
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 12
        Me.GridColumn2.Caption = "Id"
        Me.GridColumn2.FieldName = "idkardex"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 13
        Me.GridColumn9.Caption = "Id Almacén"
        Me.GridColumn9.FieldName = "idalmacen"
        Me.GridColumn9.OptionsColumn.AllowEdit = False
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 14
        Me.GridColumn17.Caption = "Auditoría"
        Me.GridColumn17.FieldName = "idauditoria"
        Me.GridColumn17.OptionsColumn.AllowEdit = False
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 15
        Me.colCodigo.Caption = "Código"
        Me.colCodigo.FieldName = "codigo_producto"
        Me.colCodigo.OptionsColumn.AllowEdit = False
        Me.colCodigo.Visible = True
        Me.colCodigo.VisibleIndex = 0
        Me.GridColumn3.Caption = "Producto"
        Me.GridColumn3.FieldName = "producto"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 1
        Me.GridColumn29.Caption = "U.M."
        Me.GridColumn29.FieldName = "unidad_medida"
        Me.GridColumn29.OptionsColumn.AllowEdit = False
        Me.GridColumn29.Visible = True
        Me.GridColumn29.VisibleIndex = 2
        Me.GridColumn19.Caption = "Cantidad"
        Me.GridColumn19.FieldName = "cantidad"
        Me.GridColumn19.OptionsColumn.AllowEdit = False
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 3
        Me.GridColumn20.Caption = "Facturado"
        Me.GridColumn20.FieldName = "cantidad_atendida"
        Me.GridColumn20.OptionsColumn.AllowEdit = False
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 4
        Me.GridColumn22.Caption = "A Facturar"
        Me.GridColumn22.FieldName = "atender_ahora"
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 5
        Me.GridColumn23.Caption = "Precio"
        Me.GridColumn23.FieldName = "precio_publico"
        Me.GridColumn23.OptionsColumn.AllowEdit = False
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 6
        Me.GridColumn27.Caption = "% Dscto"
        Me.GridColumn27.FieldName = "porcentaje_descuento"
        Me.GridColumn27.OptionsColumn.AllowEdit = False
        Me.GridColumn27.Visible = True
        Me.GridColumn27.VisibleIndex = 7
        Me.GridColumn28.Caption = "Descuento"
        Me.GridColumn28.FieldName = "descuento"
        Me.GridColumn28.OptionsColumn.AllowEdit = False
        Me.GridColumn28.Visible = True
        Me.GridColumn28.VisibleIndex = 8
        Me.GridColumn1.Caption = "Importe"
        Me.GridColumn1.FieldName = "importe"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 9
        Me.GridColumn7.ColumnEdit = Me.chkOK
        Me.btnCliente.Location = New System.Drawing.Point(10, 40)
        Me.btnCliente.Name = "btnCliente"
        Me.btnCliente.Size = New System.Drawing.Size(90, 20)
        Me.btnCliente.Text = "Cliente"
        Me.busCliente.Location = New System.Drawing.Point(105, 40)
        Me.busCliente.Name = "busCliente"
        Me.busCliente.Size = New System.Drawing.Size(250, 22)
        Me.LabelControl13.Location = New System.Drawing.Point(700, 725)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(90, 20)
        Me.LabelControl13.Text = "Total :"
        Me.LabelControl16.Location = New System.Drawing.Point(380, 665)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(90, 20)
        Me.LabelControl16.Text = "Descuento :"
        Me.LabelControl15.Location = New System.Drawing.Point(700, 695)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(90, 20)
        Me.LabelControl15.Text = "I.G.V. :"
        Me.LabelControl17.Location = New System.Drawing.Point(700, 665)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(90, 20)
        Me.LabelControl17.Text = "Neto :"
        Me.LabelControl18.Location = New System.Drawing.Point(10, 665)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(90, 20)
        Me.LabelControl18.Text = "Inafecto :"
        Me.LabelControl19.Location = New System.Drawing.Point(700, 100)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(90, 20)
        Me.LabelControl19.Text = "Vencimiento :"
        Me.txtImporteTotal.Location = New System.Drawing.Point(795, 725)
        Me.txtImporteTotal.Name = "txtImporteTotal"
        Me.txtImporteTotal.Properties.DisplayFormat.FormatString = "n2"
        Me.txtImporteTotal.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtImporteTotal.Size = New System.Drawing.Size(150, 22)
        Me.txtImporteDescuento.Location = New System.Drawing.Point(475, 665)
        Me.txtImporteDescuento.Name = "txtImporteDescuento"
        Me.txtImporteDescuento.Size = New System.Drawing.Size(150, 22)
        Me.txtImporteImpuesto.Location = New System.Drawing.Point(795, 695)
        Me.txtImporteImpuesto.Name = "txtImporteImpuesto"
        Me.txtImporteImpuesto.Properties.DisplayFormat.FormatString = "n2"
        Me.txtImporteImpuesto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtImporteImpuesto.Size = New System.Drawing.Size(150, 22)
        Me.txtImporteNeto.Location = New System.Drawing.Point(795, 665)
        Me.txtImporteNeto.Name = "txtImporteNeto"
        Me.txtImporteNeto.Properties.DisplayFormat.FormatString = "n2"
        Me.txtImporteNeto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtImporteNeto.Size = New System.Drawing.Size(150, 22)
        Me.cboEmpresas.Location = New System.Drawing.Point(475, 40)
        Me.cboEmpresas.Name = "cboEmpresas"
        Me.cboEmpresas.Size = New System.Drawing.Size(200, 22)
        Me.LabelControl21.Location = New System.Drawing.Point(380, 40)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(90, 20)
        Me.LabelControl21.Text = "Empresa :"
        Me.txtPorcPercepcion.Location = New System.Drawing.Point(105, 695)
        Me.txtPorcPercepcion.Name = "txtPorcPercepcion"
        Me.txtPorcPercepcion.Size = New System.Drawing.Size(150, 22)
        Me.lblPorcPercepcion.Location = New System.Drawing.Point(10, 695)
        Me.lblPorcPercepcion.Name = "lblPorcPercepcion"
        Me.lblPorcPercepcion.Size = New System.Drawing.Size(90, 20)
        Me.lblPorcPercepcion.Text = "% Percepción :"
        Me.txtImportePercepcion.Location = New System.Drawing.Point(475, 695)
        Me.txtImportePercepcion.Name = "txtImportePercepcion"
        Me.txtImportePercepcion.Size = New System.Drawing.Size(150, 22)
        Me.lblImportePercepcion.Location = New System.Drawing.Point(380, 695)
        Me.lblImportePercepcion.Name = "lblImportePercepcion"
        Me.lblImportePercepcion.Size = New System.Drawing.Size(90, 20)
        Me.lblImportePercepcion.Text = "Percepción :"
        Me.LabelControl23.Location = New System.Drawing.Point(700, 275)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(90, 20)
        Me.LabelControl23.Text = "Al :"
        Me.LabelControl24.Location = New System.Drawing.Point(380, 275)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(90, 20)
        Me.LabelControl24.Text = "Del :"
        Me.deFechaFin.Location = New System.Drawing.Point(795, 275)
        Me.deFechaFin.Name = "deFechaFin"
        Me.deFechaFin.Size = New System.Drawing.Size(120, 22)
        Me.deFechaInicio.Location = New System.Drawing.Point(475, 275)
        Me.deFechaInicio.Name = "deFechaInicio"
        Me.deFechaInicio.Size = New System.Drawing.Size(150, 22)
        Me.txtImporteInafecto.Location = New System.Drawing.Point(105, 665)
        Me.txtImporteInafecto.Name = "txtImporteInafecto"
        Me.txtImporteInafecto.Size = New System.Drawing.Size(150, 22)
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(0, 0)
        Me.LabelControl10.Location = New System.Drawing.Point(10, 252)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(200, 20)
        Me.LabelControl10.Text = "Guías por facturar"
        Me.busCliente2.Location = New System.Drawing.Point(105, 275)
        Me.busCliente2.Name = "busCliente2"
        Me.busCliente2.Size = New System.Drawing.Size(250, 22)
        Me.LabelControl14.Location = New System.Drawing.Point(10, 275)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(90, 20)
        Me.LabelControl14.Text = "Cliente :"
        Me.btnBuscar.Location = New System.Drawing.Point(920, 275)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(75, 22)
        Me.btnBuscar.Text = "Buscar"
        Me.txtNumero_documento.Location = New System.Drawing.Point(475, 190)
        Me.txtNumero_documento.Name = "txtNumero_documento"
        Me.txtNumero_documento.Size = New System.Drawing.Size(200, 22)
        Me.cboSeries.Location = New System.Drawing.Point(105, 190)
        Me.cboSeries.Name = "cboSeries"
        Me.cboSeries.Size = New System.Drawing.Size(250, 22)
        Me.LabelControl11.Location = New System.Drawing.Point(380, 190)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(90, 20)
        Me.LabelControl11.Text = "Nro :"
        Me.lblSerie.Location = New System.Drawing.Point(10, 190)
        Me.lblSerie.Name = "lblSerie"
        Me.lblSerie.Size = New System.Drawing.Size(90, 20)
        Me.lblSerie.Text = "Serie :"
        Me.rgDocumentoAlmacen.Location = New System.Drawing.Point(795, 130)
        Me.rgDocumentoAlmacen.Name = "rgDocumentoAlmacen"
        Me.rgDocumentoAlmacen.Size = New System.Drawing.Size(290, 22)
        Me.LabelControl9.Location = New System.Drawing.Point(700, 130)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(90, 20)
        Me.LabelControl9.Text = "Doc Almacén :"
        Me.chIncluyeIGV.Location = New System.Drawing.Point(700, 190)
        Me.chIncluyeIGV.Name = "chIncluyeIGV"
        Me.chIncluyeIGV.Size = New System.Drawing.Size(140, 22)
        Me.chIncluyeIGV.Text = "Incluye IGV"
        Me.chAfectaInventario.Location = New System.Drawing.Point(845, 190)
        Me.chAfectaInventario.Name = "chAfectaInventario"
        Me.chAfectaInventario.Size = New System.Drawing.Size(150, 22)
        Me.chAfectaInventario.Text = "Afecta Inventario"
        Me.txtObs.Location = New System.Drawing.Point(105, 220)
        Me.txtObs.Name = "txtObs"
        Me.txtObs.Size = New System.Drawing.Size(885, 22)
        Me.LabelControl6.Location = New System.Drawing.Point(10, 220)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(90, 20)
        Me.LabelControl6.Text = "Observación :"
        Me.cbMovimiento.Location = New System.Drawing.Point(105, 160)
        Me.cbMovimiento.Name = "cbMovimiento"
        Me.cbMovimiento.Size = New System.Drawing.Size(250, 22)
        Me.LabelControl12.Location = New System.Drawing.Point(10, 160)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(90, 20)
        Me.LabelControl12.Text = "Movimiento :"
        Me.LabelControl5.Location = New System.Drawing.Point(10, 130)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(90, 20)
        Me.LabelControl5.Text = "Forma Pago :"
        Me.LabelControl20.Location = New System.Drawing.Point(700, 70)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(90, 20)
        Me.LabelControl20.Text = "Nro :"
        Me.cboMotivo.Location = New System.Drawing.Point(795, 160)
        Me.cboMotivo.Name = "cboMotivo"
        Me.cboMotivo.Size = New System.Drawing.Size(190, 22)
        Me.LabelControl3.Location = New System.Drawing.Point(700, 160)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(90, 20)
        Me.LabelControl3.Text = "Motivo :"
        Me.busAlmacen.Location = New System.Drawing.Point(475, 160)
        Me.busAlmacen.Name = "busAlmacen"
        Me.busAlmacen.Size = New System.Drawing.Size(200, 22)
        Me.LabelControl7.Location = New System.Drawing.Point(380, 130)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(90, 20)
        Me.LabelControl7.Text = "Vendedor :"
        Me.cboVendedor.Location = New System.Drawing.Point(475, 130)
        Me.cboVendedor.Name = "cboVendedor"
        Me.cboVendedor.Size = New System.Drawing.Size(200, 22)
        Me.LabelControl4.Location = New System.Drawing.Point(380, 70)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(90, 20)
        Me.LabelControl4.Text = "Serie :"
        Me.txtNumero.Location = New System.Drawing.Point(795, 70)
        Me.txtNumero.Name = "txtNumero"
        Me.txtNumero.Size = New System.Drawing.Size(190, 22)
        Me.txtTipoCambio.Location = New System.Drawing.Point(475, 100)
        Me.txtTipoCambio.Name = "txtTipoCambio"
        Me.txtTipoCambio.Size = New System.Drawing.Size(200, 22)
        Me.LabelControl1.Location = New System.Drawing.Point(380, 100)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(90, 20)
        Me.LabelControl1.Text = "T.C. :"
        Me.cbSerie.Location = New System.Drawing.Point(475, 70)
        Me.cbSerie.Name = "cbSerie"
        Me.cbSerie.Size = New System.Drawing.Size(200, 22)
        Me.lblAlmacen.Location = New System.Drawing.Point(380, 160)
        Me.lblAlmacen.Name = "lblAlmacen"
        Me.lblAlmacen.Size = New System.Drawing.Size(90, 20)
        Me.lblAlmacen.Text = "Almacén :"
        Me.LabelControl2.Location = New System.Drawing.Point(700, 40)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(90, 20)
        Me.LabelControl2.Text = "Fecha :"
        Me.busDocumento.Location = New System.Drawing.Point(105, 70)
        Me.busDocumento.Name = "busDocumento"
        Me.busDocumento.Size = New System.Drawing.Size(250, 22)
        Me.LabelControl8.Location = New System.Drawing.Point(10, 70)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(90, 20)
        Me.LabelControl8.Text = "Documento :"
        Me.cbMoneda.Location = New System.Drawing.Point(105, 100)
        Me.cbMoneda.Name = "cbMoneda"
        Me.cbMoneda.Size = New System.Drawing.Size(250, 22)
        Me.LabelControl22.Location = New System.Drawing.Point(10, 100)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(90, 20)
        Me.LabelControl22.Text = "Moneda :"
        Me.deFechaVencimiento.Location = New System.Drawing.Point(795, 100)
        Me.deFechaVencimiento.Name = "deFechaVencimiento"
        Me.deFechaVencimiento.Size = New System.Drawing.Size(190, 22)
        Me.gcPrincipal.Location = New System.Drawing.Point(10, 305)
        Me.gcPrincipal.Name = "gcPrincipal"
        Me.gcPrincipal.Size = New System.Drawing.Size(985, 170)
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(0, 0)
        Me.SplitContainerControl2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl2.Name = "SplitContainerControl2"
        Me.SplitContainerControl2.Size = New System.Drawing.Size(0, 0)
        Me.gcDetalle.Location = New System.Drawing.Point(10, 485)
        Me.gcDetalle.Name = "gcDetalle"
        Me.gcDetalle.Size = New System.Drawing.Size(985, 170)
        Me.deFechaEmision.Location = New System.Drawing.Point(795, 40)
        Me.deFechaEmision.Name = "deFechaEmision"
        Me.deFechaEmision.Size = New System.Drawing.Size(190, 22)
        Me.cbFormaPago.Location = New System.Drawing.Point(105, 130)
        Me.cbFormaPago.Name = "cbFormaPago"
        Me.cbFormaPago.Size = New System.Drawing.Size(250, 22)
        Me.Controls.Add(Me.deFechaEmision)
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
        Me.Controls.Add(Me.gcPrincipal)
        Me.Controls.Add(Me.txtImporteInafecto)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.SplitContainerControl2)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.busCliente2)
        Me.Controls.Add(Me.LabelControl14)
        Me.Controls.Add(Me.btnBuscar)
        Me.Controls.Add(Me.gcDetalle)
        Me.Controls.Add(Me.txtNumero_documento)
        Me.Controls.Add(Me.cboSeries)
        Me.Controls.Add(Me.LabelControl11)
        Me.Controls.Add(Me.lblSerie)
        Me.Controls.Add(Me.rgDocumentoAlmacen)
        Me.Controls.Add(Me.LabelControl9)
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
        Me.Controls.Add(Me.busDocumento)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.cbMoneda)
        Me.Controls.Add(Me.LabelControl22)
        Me.Controls.Add(Me.deFechaVencimiento)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        ' Key and text columns of the lookups.
        Me.busCliente.CargarTodo = True
        Me.busCliente2.CargarTodo = True
        Me.busDocumento.CargarTodo = True
        Me.cboVendedor.CargarTodo = True
        Me.busCliente.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Entidad_SegunAcceso
        Me.busCliente2.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Entidad_SegunAcceso
        Me.busDocumento.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.DOCUMENTO_EMISION
        Me.cboVendedor.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.VENDEDORES
        Me.chIncluyeIGV.Properties.ValueChecked = "N"
        Me.chIncluyeIGV.Properties.ValueUnchecked = "S"
        Me.chAfectaInventario.Properties.ValueChecked = "S"
        Me.chAfectaInventario.Properties.ValueUnchecked = "N"
        Me.chIncluyeIGV.EditValue = "N"
        Me.chAfectaInventario.EditValue = "N"
        Me.cbFormaPago.Properties.ValueMember = "codigo_forpag"
        Me.cbFormaPago.Properties.DisplayMember = "forma_pago"
        Me.cboEmpresas.Properties.ValueMember = "idempresa"
        Me.cboEmpresas.Properties.DisplayMember = "empresa"
        Me.cboSeries.Properties.ValueMember = "numero_serie"
        Me.cboSeries.Properties.DisplayMember = "serie"
        Me.cbMovimiento.Properties.ValueMember = "idmovimiento"
        Me.cbMovimiento.Properties.DisplayMember = "movimiento_almacen"
        Me.cboMotivo.Properties.ValueMember = "codigo_motivo"
        Me.cboMotivo.Properties.DisplayMember = "motivo"
        Me.busAlmacen.Properties.ValueMember = "idalmacen"
        Me.busAlmacen.Properties.DisplayMember = "almacen"
        Me.cbSerie.Properties.ValueMember = "numero_serie"
        Me.cbSerie.Properties.DisplayMember = "serie"
        Me.cbMoneda.Properties.ValueMember = "codigo_moneda"
        Me.cbMoneda.Properties.DisplayMember = "moneda"
        Me.cbEmpresa.ValueMember = "idempresa"
        Me.cbEmpresa.DisplayMember = "empresa"
        Me.cboOferta.ValueMember = "idoferta"
        Me.cboOferta.DisplayMember = "oferta"
        Me.rgDocumentoAlmacen.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("005", "Guia de Remision"), New DevExpress.XtraEditors.Controls.RadioGroupItem("008", "Salida de Mercaderia")})
        Me.ClientSize = New System.Drawing.Size(1005, 760)
        Me.Name = "FacturarGuias"
        Me.Text = "Facturar Guias"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
