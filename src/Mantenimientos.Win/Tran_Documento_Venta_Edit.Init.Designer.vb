' The form's first designer code is lost; this lays out plainly the controls its code uses.
Partial Class Tran_Documento_Venta_Edit

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chIncluyeIGV = New DevExpress.XtraEditors.CheckEdit()
        Me.btnVerAsiento = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.cbSerie = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtImpuesto = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTipoCambio = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNumero = New DevExpress.XtraEditors.TextEdit()
        Me.lbProyecto = New DevExpress.XtraEditors.LabelControl()
        Me.busProyecto = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.busDocRef = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.chAfectaInventario = New DevExpress.XtraEditors.CheckEdit()
        Me.chIgvDiferido = New DevExpress.XtraEditors.CheckEdit()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColCajas = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColBotellas = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.cboVendedor = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAgregarVarios = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDescuentoGlobal = New DevExpress.XtraEditors.TextEdit()
        Me.busAlmacen = New DevExpress.XtraEditors.LookUpEdit()
        Me.chkVentaInafecta = New DevExpress.XtraEditors.CheckEdit()
        Me.chkTransferenciaGratuita = New DevExpress.XtraEditors.CheckEdit()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkTituloGratuito = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarLargeButtonItem1 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarLargeButtonItem2 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.cboMotivo = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.cbMovimiento = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.lblOrdenDistribucion = New DevExpress.XtraEditors.LabelControl()
        Me.cboOrdenDistribucion = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.btnImportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnCobranza = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.txtNumeroDocumentoAlmacen = New DevExpress.XtraEditors.TextEdit()
        Me.cboSeriesAlmacen = New DevExpress.XtraEditors.LookUpEdit()
        Me.rgDocumentoAlmacen = New DevExpress.XtraEditors.RadioGroup()
        Me.lbldocumentosAlmacen = New DevExpress.XtraEditors.LabelControl()
        Me.lblNumeroAlmacen = New DevExpress.XtraEditors.LabelControl()
        Me.lblSerieAlmacen = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.rgImpresion = New DevExpress.XtraEditors.RadioGroup()
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.btnDocumentosAlmacen = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.txtPorcPercepcion = New DevExpress.XtraEditors.TextEdit()
        Me.lblPorcPercepcion = New DevExpress.XtraEditors.LabelControl()
        Me.txtImportePercepcion = New DevExpress.XtraEditors.TextEdit()
        Me.lblImportePercepcion = New DevExpress.XtraEditors.LabelControl()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.rgPromociones = New DevExpress.XtraEditors.RadioGroup()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkConsignacion = New DevExpress.XtraEditors.CheckEdit()
        Me.GridSplitContainer1 = New DevExpress.XtraGrid.GridSplitContainer()
        Me.cbIGV = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.cboCanal = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.txtOC = New DevExpress.XtraEditors.TextEdit()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl()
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
        Me.txtObs = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.btnExportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.RepositoryItemMarqueeProgressBar3 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.RepositoryItemMarqueeProgressBar2 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.cbFormaPago = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTotal = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDescuento = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.txtInafecto = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSubTotal = New DevExpress.XtraEditors.TextEdit()
        Me.btnImprimir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnAgregar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.deFechaEmision = New DevExpress.XtraEditors.DateEdit()
        Me.busDocumento = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.busCliente = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.cbMoneda = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.deFechaVencimiento = New DevExpress.XtraEditors.DateEdit()
        Me.BarDockControl1 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl2 = New DevExpress.XtraBars.BarDockControl()
        Me.gcDetalle = New DevExpress.XtraGrid.GridControl()
        Me.gvDetalle = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColCantidad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmdSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEditar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnEliminar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lblAlmacen = New DevExpress.XtraEditors.LabelControl()
        Me.btnCliente = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        Me.BarManager1.Form = Me
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2})
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnVerAsiento, Me.BarButtonItem1, Me.btnAgregarVarios, Me.BarLargeButtonItem1, Me.BarLargeButtonItem2, Me.btnImportar, Me.btnCobranza, Me.BarSubItem1, Me.btnDocumentosAlmacen, Me.btnGrabar, Me.btnSalir, Me.btnExportar, Me.btnImprimir, Me.btnAgregar, Me.btnEditar, Me.btnEliminar})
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
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnVerAsiento), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAgregarVarios), New DevExpress.XtraBars.LinkPersistInfo(Me.BarLargeButtonItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.BarLargeButtonItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImportar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnCobranza), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.btnDocumentosAlmacen), New DevExpress.XtraBars.LinkPersistInfo(Me.btnGrabar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImprimir), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAgregar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnEditar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnEliminar)})
        Me.Bar2.Text = "Bar2"
        Me.btnVerAsiento.Caption = "Ver Asiento"
        Me.BarButtonItem1.Caption = "Button Item1"
        Me.btnAgregarVarios.Caption = "Agregar Varios"
        Me.BarLargeButtonItem1.Caption = "Large Button Item1"
        Me.BarLargeButtonItem2.Caption = "Large Button Item2"
        Me.btnImportar.Caption = "Importar"
        Me.btnCobranza.Caption = "Cobranza"
        Me.BarSubItem1.Caption = "Sub Item1"
        Me.btnDocumentosAlmacen.Caption = "Documentos Almacen"
        Me.btnGrabar.Caption = "Grabar"
        Me.btnSalir.Caption = "Salir"
        Me.btnExportar.Caption = "Exportar"
        Me.btnImprimir.Caption = "Imprimir"
        Me.btnAgregar.Caption = "Agregar"
        Me.btnEditar.Caption = "Editar"
        Me.btnEliminar.Caption = "Eliminar"
        Me.gcDetalle.MainView = Me.gvDetalle
        Me.gvDetalle.GridControl = Me.gcDetalle
        Me.gcDetalle.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkTituloGratuito, Me.cbTipoDoc, Me.RepositoryItemRichTextEdit1, Me.RepositoryItemMarqueeProgressBar1, Me.RepositoryItemMarqueeProgressBar3, Me.RepositoryItemMarqueeProgressBar2})
        Me.gvDetalle.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn8, Me.GridColumn9, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn19, Me.GridColumn20, Me.GridColumn21, Me.GridColumn22, Me.ColCajas, Me.ColBotellas, Me.GridColumn5, Me.GridColumn23, Me.GridColumn24, Me.GridColumn25, Me.GridColumn26, Me.GridColumn27, Me.GridColumn1, Me.GridColumn2, Me.ColCantidad, Me.GridColumn4, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn3, Me.GridColumn6, Me.GridColumn7})
        Me.GridColumn8.Caption = "Sec."
        Me.GridColumn8.FieldName = "secuencia"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 0
        Me.GridColumn9.Caption = "Código"
        Me.GridColumn9.FieldName = "codigo_producto"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 1
        Me.GridColumn14.Caption = "Producto"
        Me.GridColumn14.FieldName = "producto"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 2
        Me.GridColumn15.Caption = "U.M."
        Me.GridColumn15.FieldName = "codigo_unimed"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 3
        Me.GridColumn16.Caption = "P.U."
        Me.GridColumn16.FieldName = "precio_unitario"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 4
        Me.GridColumn17.Caption = "% Dscto"
        Me.GridColumn17.FieldName = "porc_descuento"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 5
        Me.GridColumn18.Caption = "Dscto"
        Me.GridColumn18.FieldName = "descuento"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 6
        Me.GridColumn19.Caption = "Sub Total"
        Me.GridColumn19.FieldName = "importe_subtotal"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 7
        Me.GridColumn20.Caption = "I.G.V."
        Me.GridColumn20.FieldName = "importe_impuesto"
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 8
        Me.GridColumn21.Caption = "Total"
        Me.GridColumn21.FieldName = "importe_total"
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 9
        Me.GridColumn22.Caption = "Inafecto"
        Me.GridColumn22.FieldName = "flag_inafecto"
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 10
        Me.ColCajas.Caption = "Cajas"
        Me.ColCajas.FieldName = "Cajas"
        Me.ColCajas.Visible = True
        Me.ColCajas.VisibleIndex = 11
        Me.ColBotellas.Caption = "Botellas"
        Me.ColBotellas.FieldName = "Botellas"
        Me.ColBotellas.Visible = True
        Me.ColBotellas.VisibleIndex = 12
        Me.GridColumn5.Caption = "Glosa"
        Me.GridColumn5.FieldName = "glosa"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 13
        Me.GridColumn23.Caption = "Guía"
        Me.GridColumn23.FieldName = "numero_guia"
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 14
        Me.GridColumn24.Caption = "Cuenta"
        Me.GridColumn24.FieldName = "cuenta"
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 15
        Me.GridColumn25.Caption = "Partida"
        Me.GridColumn25.FieldName = "partida"
        Me.GridColumn25.Visible = True
        Me.GridColumn25.VisibleIndex = 16
        Me.GridColumn26.Caption = "Concepto"
        Me.GridColumn26.FieldName = "codigo_concepto"
        Me.GridColumn26.Visible = True
        Me.GridColumn26.VisibleIndex = 17
        Me.GridColumn27.Caption = "Título Gratuito"
        Me.GridColumn27.FieldName = "flag_titulo"
        Me.GridColumn27.Visible = True
        Me.GridColumn27.VisibleIndex = 18
        Me.GridColumn1.Caption = "Regalo"
        Me.GridColumn1.FieldName = "cantidad_regalo"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 19
        Me.GridColumn2.Caption = "Costo"
        Me.GridColumn2.FieldName = "costo_unitario"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 20
        Me.ColCantidad.Caption = "Cantidad"
        Me.ColCantidad.FieldName = "cantidad"
        Me.ColCantidad.Visible = True
        Me.ColCantidad.VisibleIndex = 21
        Me.GridColumn4.Caption = "Doc. Percepción"
        Me.GridColumn4.FieldName = "documento"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 22
        Me.GridColumn10.Caption = "% Percepción"
        Me.GridColumn10.FieldName = "porc_percepcion"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 23
        Me.GridColumn11.Caption = "Percepción"
        Me.GridColumn11.FieldName = "importe_percepcion"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 24
        Me.GridColumn12.Caption = "Cuenta Venta"
        Me.GridColumn12.FieldName = "cuenta_vta"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 25
        Me.GridColumn13.Caption = "idkardex"
        Me.GridColumn13.FieldName = "idkardex"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 26
        Me.GridColumn3.Caption = "Promoción"
        Me.GridColumn3.FieldName = "flag_promocion"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 27
        Me.GridColumn6.Caption = "Unidad"
        Me.GridColumn6.FieldName = "unidad_medida"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 28
        Me.GridColumn7.Caption = "U.M. SUNAT"
        Me.GridColumn7.FieldName = "codigo_unimed_sunat"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 29
        Me.chIncluyeIGV.Location = New System.Drawing.Point(10, 236)
        Me.chIncluyeIGV.Name = "chIncluyeIGV"
        Me.chIncluyeIGV.Size = New System.Drawing.Size(150, 22)
        Me.chIncluyeIGV.Text = "ch Incluye IGV"
        Me.cbSerie.Location = New System.Drawing.Point(108, 40)
        Me.cbSerie.Name = "cbSerie"
        Me.cbSerie.Size = New System.Drawing.Size(150, 22)
        Me.LabelControl6.Location = New System.Drawing.Point(10, 43)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(95, 20)
        Me.LabelControl6.Text = "Serie :"
        Me.txtImpuesto.Location = New System.Drawing.Point(108, 530)
        Me.txtImpuesto.Name = "txtImpuesto"
        Me.txtImpuesto.Size = New System.Drawing.Size(150, 22)
        Me.LabelControl18.Location = New System.Drawing.Point(265, 43)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(95, 20)
        Me.LabelControl18.Text = "T.C. :"
        Me.txtTipoCambio.Location = New System.Drawing.Point(363, 40)
        Me.txtTipoCambio.Name = "txtTipoCambio"
        Me.txtTipoCambio.Size = New System.Drawing.Size(150, 22)
        Me.LabelControl1.Location = New System.Drawing.Point(520, 43)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(95, 20)
        Me.LabelControl1.Text = "Nro :"
        Me.txtNumero.Location = New System.Drawing.Point(618, 40)
        Me.txtNumero.Name = "txtNumero"
        Me.txtNumero.Size = New System.Drawing.Size(150, 22)
        Me.lbProyecto.Location = New System.Drawing.Point(775, 43)
        Me.lbProyecto.Name = "lbProyecto"
        Me.lbProyecto.Size = New System.Drawing.Size(95, 20)
        Me.lbProyecto.Text = "Proyecto"
        Me.busProyecto.Location = New System.Drawing.Point(873, 40)
        Me.busProyecto.Name = "busProyecto"
        Me.busProyecto.Size = New System.Drawing.Size(150, 22)
        Me.LabelControl9.Location = New System.Drawing.Point(10, 71)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(95, 20)
        Me.LabelControl9.Text = "Doc. Ref. :"
        Me.busDocRef.Location = New System.Drawing.Point(108, 68)
        Me.busDocRef.Name = "busDocRef"
        Me.busDocRef.Size = New System.Drawing.Size(150, 22)
        Me.chAfectaInventario.Location = New System.Drawing.Point(170, 236)
        Me.chAfectaInventario.Name = "chAfectaInventario"
        Me.chAfectaInventario.Size = New System.Drawing.Size(150, 22)
        Me.chAfectaInventario.Text = "ch Afecta Inventario"
        Me.chIgvDiferido.Location = New System.Drawing.Point(330, 236)
        Me.chIgvDiferido.Name = "chIgvDiferido"
        Me.chIgvDiferido.Size = New System.Drawing.Size(150, 22)
        Me.chIgvDiferido.Text = "ch Igv Diferido"
        Me.LabelControl4.Location = New System.Drawing.Point(265, 71)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(95, 20)
        Me.LabelControl4.Text = "Vendedor :"
        Me.LabelControl7.Location = New System.Drawing.Point(520, 71)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(95, 20)
        Me.LabelControl7.Text = "Dscto. Global :"
        Me.cboVendedor.Location = New System.Drawing.Point(363, 68)
        Me.cboVendedor.Name = "cboVendedor"
        Me.cboVendedor.Size = New System.Drawing.Size(150, 22)
        Me.LabelControl11.Location = New System.Drawing.Point(10, 99)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(95, 20)
        Me.LabelControl11.Text = "Motivo :"
        Me.txtDescuentoGlobal.Location = New System.Drawing.Point(618, 68)
        Me.txtDescuentoGlobal.Name = "txtDescuentoGlobal"
        Me.txtDescuentoGlobal.Size = New System.Drawing.Size(150, 22)
        Me.busAlmacen.Location = New System.Drawing.Point(873, 68)
        Me.busAlmacen.Name = "busAlmacen"
        Me.busAlmacen.Size = New System.Drawing.Size(150, 22)
        Me.chkVentaInafecta.Location = New System.Drawing.Point(490, 236)
        Me.chkVentaInafecta.Name = "chkVentaInafecta"
        Me.chkVentaInafecta.Size = New System.Drawing.Size(150, 22)
        Me.chkVentaInafecta.Text = "Venta Inafecta"
        Me.chkTransferenciaGratuita.Location = New System.Drawing.Point(650, 236)
        Me.chkTransferenciaGratuita.Name = "chkTransferenciaGratuita"
        Me.chkTransferenciaGratuita.Size = New System.Drawing.Size(150, 22)
        Me.chkTransferenciaGratuita.Text = "Transferencia Gratuita"
        Me.cboMotivo.Location = New System.Drawing.Point(108, 96)
        Me.cboMotivo.Name = "cboMotivo"
        Me.cboMotivo.Size = New System.Drawing.Size(150, 22)
        Me.LabelControl3.Location = New System.Drawing.Point(265, 99)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(95, 20)
        Me.LabelControl3.Text = "Movimiento :"
        Me.cbMovimiento.Location = New System.Drawing.Point(363, 96)
        Me.cbMovimiento.Name = "cbMovimiento"
        Me.cbMovimiento.Size = New System.Drawing.Size(150, 22)
        Me.LabelControl12.Location = New System.Drawing.Point(520, 127)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(95, 20)
        Me.LabelControl12.Text = "Impresión :"
        Me.LabelControl20.Location = New System.Drawing.Point(265, 155)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(95, 20)
        Me.LabelControl20.Text = "Promociones :"
        Me.lblOrdenDistribucion.Location = New System.Drawing.Point(520, 99)
        Me.lblOrdenDistribucion.Name = "lblOrdenDistribucion"
        Me.lblOrdenDistribucion.Size = New System.Drawing.Size(95, 20)
        Me.lblOrdenDistribucion.Text = "Orden Distribucion"
        Me.cboOrdenDistribucion.Location = New System.Drawing.Point(618, 96)
        Me.cboOrdenDistribucion.Name = "cboOrdenDistribucion"
        Me.cboOrdenDistribucion.Size = New System.Drawing.Size(150, 22)
        Me.txtNumeroDocumentoAlmacen.Location = New System.Drawing.Point(873, 96)
        Me.txtNumeroDocumentoAlmacen.Name = "txtNumeroDocumentoAlmacen"
        Me.txtNumeroDocumentoAlmacen.Size = New System.Drawing.Size(150, 22)
        Me.cboSeriesAlmacen.Location = New System.Drawing.Point(108, 124)
        Me.cboSeriesAlmacen.Name = "cboSeriesAlmacen"
        Me.cboSeriesAlmacen.Size = New System.Drawing.Size(150, 22)
        Me.rgDocumentoAlmacen.Location = New System.Drawing.Point(363, 124)
        Me.rgDocumentoAlmacen.Name = "rgDocumentoAlmacen"
        Me.rgDocumentoAlmacen.Size = New System.Drawing.Size(150, 22)
        Me.rgDocumentoAlmacen.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("005", "Guia de Remision"), New DevExpress.XtraEditors.Controls.RadioGroupItem("008", "Salida de Mercaderia")})
        Me.lbldocumentosAlmacen.Location = New System.Drawing.Point(265, 127)
        Me.lbldocumentosAlmacen.Name = "lbldocumentosAlmacen"
        Me.lbldocumentosAlmacen.Size = New System.Drawing.Size(95, 20)
        Me.lbldocumentosAlmacen.Text = "documentos Almacen"
        Me.lblNumeroAlmacen.Location = New System.Drawing.Point(775, 99)
        Me.lblNumeroAlmacen.Name = "lblNumeroAlmacen"
        Me.lblNumeroAlmacen.Size = New System.Drawing.Size(95, 20)
        Me.lblNumeroAlmacen.Text = "Numero Almacen"
        Me.lblSerieAlmacen.Location = New System.Drawing.Point(10, 127)
        Me.lblSerieAlmacen.Name = "lblSerieAlmacen"
        Me.lblSerieAlmacen.Size = New System.Drawing.Size(95, 20)
        Me.lblSerieAlmacen.Text = "Serie Almacen"
        Me.LabelControl23.Location = New System.Drawing.Point(520, 155)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(95, 20)
        Me.LabelControl23.Text = "I.G.V. % :"
        Me.rgImpresion.Location = New System.Drawing.Point(618, 124)
        Me.rgImpresion.Name = "rgImpresion"
        Me.rgImpresion.Size = New System.Drawing.Size(150, 22)
        Me.rgImpresion.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Normal"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Detallado")})
        Me.rgImpresion.EditValue = 1
        Me.txtPorcPercepcion.Location = New System.Drawing.Point(873, 124)
        Me.txtPorcPercepcion.Name = "txtPorcPercepcion"
        Me.txtPorcPercepcion.Size = New System.Drawing.Size(150, 22)
        Me.lblPorcPercepcion.Location = New System.Drawing.Point(775, 127)
        Me.lblPorcPercepcion.Name = "lblPorcPercepcion"
        Me.lblPorcPercepcion.Size = New System.Drawing.Size(95, 20)
        Me.lblPorcPercepcion.Text = "Porc Percepcion"
        Me.txtImportePercepcion.Location = New System.Drawing.Point(108, 152)
        Me.txtImportePercepcion.Name = "txtImportePercepcion"
        Me.txtImportePercepcion.Size = New System.Drawing.Size(150, 22)
        Me.lblImportePercepcion.Location = New System.Drawing.Point(10, 155)
        Me.lblImportePercepcion.Name = "lblImportePercepcion"
        Me.lblImportePercepcion.Size = New System.Drawing.Size(95, 20)
        Me.lblImportePercepcion.Text = "Importe Percepcion"
        Me.LabelControl13.Location = New System.Drawing.Point(775, 155)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(95, 20)
        Me.LabelControl13.Text = "Canal :"
        Me.rgPromociones.Location = New System.Drawing.Point(363, 152)
        Me.rgPromociones.Name = "rgPromociones"
        Me.rgPromociones.Size = New System.Drawing.Size(150, 22)
        Me.chkConsignacion.Location = New System.Drawing.Point(810, 236)
        Me.chkConsignacion.Name = "chkConsignacion"
        Me.chkConsignacion.Size = New System.Drawing.Size(150, 22)
        Me.chkConsignacion.Text = "Consignacion"
        Me.cbIGV.Location = New System.Drawing.Point(618, 152)
        Me.cbIGV.Name = "cbIGV"
        Me.cbIGV.Size = New System.Drawing.Size(150, 22)
        Me.LabelControl21.Location = New System.Drawing.Point(10, 183)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(95, 20)
        Me.LabelControl21.Text = "O/C :"
        Me.cboCanal.Location = New System.Drawing.Point(873, 152)
        Me.cboCanal.Name = "cboCanal"
        Me.cboCanal.Size = New System.Drawing.Size(150, 22)
        Me.LabelControl24.Location = New System.Drawing.Point(265, 183)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(95, 20)
        Me.LabelControl24.Text = "Observación :"
        Me.txtOC.Location = New System.Drawing.Point(108, 180)
        Me.txtOC.Name = "txtOC"
        Me.txtOC.Size = New System.Drawing.Size(150, 22)
        Me.txtObs.Location = New System.Drawing.Point(363, 180)
        Me.txtObs.Name = "txtObs"
        Me.txtObs.Size = New System.Drawing.Size(150, 22)
        Me.LabelControl5.Location = New System.Drawing.Point(520, 183)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(95, 20)
        Me.LabelControl5.Text = "Forma Pago :"
        Me.LabelControl10.Location = New System.Drawing.Point(775, 183)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(95, 20)
        Me.LabelControl10.Text = "Fecha :"
        Me.cbFormaPago.Location = New System.Drawing.Point(618, 180)
        Me.cbFormaPago.Name = "cbFormaPago"
        Me.cbFormaPago.Size = New System.Drawing.Size(150, 22)
        Me.LabelControl15.Location = New System.Drawing.Point(10, 211)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(95, 20)
        Me.LabelControl15.Text = "Documento :"
        Me.txtTotal.Location = New System.Drawing.Point(363, 530)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Size = New System.Drawing.Size(150, 22)
        Me.LabelControl19.Location = New System.Drawing.Point(265, 211)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(95, 20)
        Me.LabelControl19.Text = "Cliente :"
        Me.txtDescuento.Location = New System.Drawing.Point(618, 530)
        Me.txtDescuento.Name = "txtDescuento"
        Me.txtDescuento.Size = New System.Drawing.Size(150, 22)
        Me.LabelControl17.Location = New System.Drawing.Point(520, 211)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(95, 20)
        Me.LabelControl17.Text = "Moneda :"
        Me.txtInafecto.Location = New System.Drawing.Point(873, 530)
        Me.txtInafecto.Name = "txtInafecto"
        Me.txtInafecto.Size = New System.Drawing.Size(150, 22)
        Me.LabelControl16.Location = New System.Drawing.Point(775, 211)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(95, 20)
        Me.LabelControl16.Text = "Vencimiento :"
        Me.txtSubTotal.Location = New System.Drawing.Point(108, 558)
        Me.txtSubTotal.Name = "txtSubTotal"
        Me.txtSubTotal.Size = New System.Drawing.Size(150, 22)
        Me.LabelControl2.Location = New System.Drawing.Point(10, 533)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(95, 20)
        Me.LabelControl2.Text = "I.G.V. :"
        Me.deFechaEmision.Location = New System.Drawing.Point(873, 180)
        Me.deFechaEmision.Name = "deFechaEmision"
        Me.deFechaEmision.Size = New System.Drawing.Size(150, 22)
        Me.busDocumento.Location = New System.Drawing.Point(108, 208)
        Me.busDocumento.Name = "busDocumento"
        Me.busDocumento.Size = New System.Drawing.Size(150, 22)
        Me.LabelControl8.Location = New System.Drawing.Point(265, 533)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(95, 20)
        Me.LabelControl8.Text = "Total :"
        Me.busCliente.Location = New System.Drawing.Point(363, 208)
        Me.busCliente.Name = "busCliente"
        Me.busCliente.Size = New System.Drawing.Size(150, 22)
        Me.LabelControl14.Location = New System.Drawing.Point(520, 533)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(95, 20)
        Me.LabelControl14.Text = "Descuento :"
        Me.cbMoneda.Location = New System.Drawing.Point(618, 208)
        Me.cbMoneda.Name = "cbMoneda"
        Me.cbMoneda.Size = New System.Drawing.Size(150, 22)
        Me.LabelControl22.Location = New System.Drawing.Point(775, 533)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(95, 20)
        Me.LabelControl22.Text = "Inafecto :"
        Me.deFechaVencimiento.Location = New System.Drawing.Point(873, 208)
        Me.deFechaVencimiento.Name = "deFechaVencimiento"
        Me.deFechaVencimiento.Size = New System.Drawing.Size(150, 22)
        Me.cmdSalir.Location = New System.Drawing.Point(10, 586)
        Me.cmdSalir.Name = "cmdSalir"
        Me.cmdSalir.Size = New System.Drawing.Size(240, 22)
        Me.cmdSalir.Text = "Salir"
        Me.lblAlmacen.Location = New System.Drawing.Point(775, 71)
        Me.lblAlmacen.Name = "lblAlmacen"
        Me.lblAlmacen.Size = New System.Drawing.Size(95, 20)
        Me.lblAlmacen.Text = "Almacen"
        Me.btnCliente.Location = New System.Drawing.Point(970, 236)
        Me.btnCliente.Name = "btnCliente"
        Me.btnCliente.Size = New System.Drawing.Size(110, 22)
        Me.btnCliente.Text = "Cliente"
        Me.GridSplitContainer1.Location = New System.Drawing.Point(12, 790)
        Me.GridSplitContainer1.Name = "GridSplitContainer1"
        Me.GridSplitContainer1.Visible = False
        Me.GridSplitContainer1.Size = New System.Drawing.Size(760, 300)
        Me.gcDetalle.Location = New System.Drawing.Point(10, 264)
        Me.gcDetalle.Name = "gcDetalle"
        Me.gcDetalle.Size = New System.Drawing.Size(1020, 260)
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
        Me.cbIGV.Properties.ValueMember = "tasa_igv"
        Me.cbIGV.Properties.DisplayMember = "tasa_igv"
        ' The checks hold S/N as the code sets and reads them; their handlers read the motives, which have their columns before a document is chosen.
        TBMotivos = TelviZo.BusinessLogic.Documento_BL.traerMotivos("", "")
        Me.chIncluyeIGV.Properties.ValueChecked = "N"
        Me.chIncluyeIGV.Properties.ValueUnchecked = "S"
        For Each ch As DevExpress.XtraEditors.CheckEdit In {Me.chAfectaInventario, Me.chIgvDiferido, Me.chkVentaInafecta, Me.chkTransferenciaGratuita, Me.chkConsignacion}
            ch.Properties.ValueChecked = "S"
            ch.Properties.ValueUnchecked = "N"
            ch.EditValue = "N"
        Next
        Me.chIncluyeIGV.EditValue = "N"
        Me.txtObs.EditValue = ""
        Me.busDocumento.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Documento_Venta
        Me.busCliente.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Cliente
        Me.cboVendedor.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Vendedor
        Me.busDocRef.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.DocumentoRef
        Me.cboCanal.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Canales
        Me.cboOrdenDistribucion.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.orden_distribucion
        Me.Controls.Add(Me.chIncluyeIGV)
        Me.Controls.Add(Me.cbSerie)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.txtImpuesto)
        Me.Controls.Add(Me.LabelControl18)
        Me.Controls.Add(Me.txtTipoCambio)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.txtNumero)
        Me.Controls.Add(Me.lbProyecto)
        Me.Controls.Add(Me.busProyecto)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.busDocRef)
        Me.Controls.Add(Me.chAfectaInventario)
        Me.Controls.Add(Me.chIgvDiferido)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.cboVendedor)
        Me.Controls.Add(Me.LabelControl11)
        Me.Controls.Add(Me.txtDescuentoGlobal)
        Me.Controls.Add(Me.busAlmacen)
        Me.Controls.Add(Me.chkVentaInafecta)
        Me.Controls.Add(Me.chkTransferenciaGratuita)
        Me.Controls.Add(Me.cboMotivo)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.cbMovimiento)
        Me.Controls.Add(Me.LabelControl12)
        Me.Controls.Add(Me.LabelControl20)
        Me.Controls.Add(Me.lblOrdenDistribucion)
        Me.Controls.Add(Me.cboOrdenDistribucion)
        Me.Controls.Add(Me.txtNumeroDocumentoAlmacen)
        Me.Controls.Add(Me.cboSeriesAlmacen)
        Me.Controls.Add(Me.rgDocumentoAlmacen)
        Me.Controls.Add(Me.lbldocumentosAlmacen)
        Me.Controls.Add(Me.lblNumeroAlmacen)
        Me.Controls.Add(Me.lblSerieAlmacen)
        Me.Controls.Add(Me.LabelControl23)
        Me.Controls.Add(Me.rgImpresion)
        Me.Controls.Add(Me.txtPorcPercepcion)
        Me.Controls.Add(Me.lblPorcPercepcion)
        Me.Controls.Add(Me.txtImportePercepcion)
        Me.Controls.Add(Me.lblImportePercepcion)
        Me.Controls.Add(Me.LabelControl13)
        Me.Controls.Add(Me.rgPromociones)
        Me.Controls.Add(Me.chkConsignacion)
        Me.Controls.Add(Me.GridSplitContainer1)
        Me.Controls.Add(Me.cbIGV)
        Me.Controls.Add(Me.LabelControl21)
        Me.Controls.Add(Me.cboCanal)
        Me.Controls.Add(Me.LabelControl24)
        Me.Controls.Add(Me.txtOC)
        Me.Controls.Add(Me.txtObs)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.cbFormaPago)
        Me.Controls.Add(Me.LabelControl15)
        Me.Controls.Add(Me.txtTotal)
        Me.Controls.Add(Me.LabelControl19)
        Me.Controls.Add(Me.txtDescuento)
        Me.Controls.Add(Me.LabelControl17)
        Me.Controls.Add(Me.txtInafecto)
        Me.Controls.Add(Me.LabelControl16)
        Me.Controls.Add(Me.txtSubTotal)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.deFechaEmision)
        Me.Controls.Add(Me.busDocumento)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.busCliente)
        Me.Controls.Add(Me.LabelControl14)
        Me.Controls.Add(Me.cbMoneda)
        Me.Controls.Add(Me.LabelControl22)
        Me.Controls.Add(Me.deFechaVencimiento)
        Me.Controls.Add(Me.gcDetalle)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.lblAlmacen)
        Me.Controls.Add(Me.btnCliente)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.BarDockControl1)
        Me.Controls.Add(Me.BarDockControl2)
        Me.ClientSize = New System.Drawing.Size(1040, 656)
        Me.Name = "Tran_Documento_Venta_Edit"
        Me.Text = "Tran Documento Venta Edit"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
