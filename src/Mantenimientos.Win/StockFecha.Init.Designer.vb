' The form's first designer code is lost; this lays out plainly the controls its code uses.
Partial Class StockFecha

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController()
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.cmdSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.btnActualizar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnVerKardex = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.beProgreso = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.btnExportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarLargeButtonItem1 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnImprimir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnRecalcular = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BackgroundWorker2 = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorker3 = New System.ComponentModel.BackgroundWorker()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txt = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colTotalSeparado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDisponible = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColCosto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostoUnitario = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCajas = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBotellas = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostoUnitME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostoME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.cboTemporada = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.btnBuscar = New DevExpress.XtraEditors.SimpleButton()
        Me.rgFiltro = New DevExpress.XtraEditors.RadioGroup()
        Me.txtFlitro = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.chGenerico = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.deFecha = New DevExpress.XtraEditors.DateEdit()
        Me.cbMarca = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.cbLinea = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.cbCategoria = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.ccStock = New DevExpress.XtraCharts.ChartControl()
        Me.cbAlmacen = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.chkStockCero = New DevExpress.XtraEditors.CheckEdit()
        Me.chkVerStockPorAlmacen = New DevExpress.XtraEditors.CheckEdit()
        Me.colAlmacen = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkAlmacenContable = New DevExpress.XtraEditors.CheckEdit()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkSinConsignacion = New DevExpress.XtraEditors.CheckEdit()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BackgroundWorker4 = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorker5 = New System.ComponentModel.BackgroundWorker()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BackgroundWorker6 = New System.ComponentModel.BackgroundWorker()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarLargeButtonItem3 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BackgroundWorker7 = New System.ComponentModel.BackgroundWorker()
        Me.BarStaticItem2 = New DevExpress.XtraBars.BarStaticItem()
        Me.SuspendLayout()
        Me.BarManager1.Form = Me
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2})
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnSalir, Me.BarStaticItem1, Me.btnActualizar, Me.btnVerKardex, Me.beProgreso, Me.btnExportar, Me.BarLargeButtonItem1, Me.btnImprimir, Me.btnRecalcular, Me.BarButtonItem1, Me.BarButtonItem2, Me.BarLargeButtonItem3, Me.BarStaticItem2})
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
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir), New DevExpress.XtraBars.LinkPersistInfo(Me.btnActualizar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnVerKardex), New DevExpress.XtraBars.LinkPersistInfo(Me.beProgreso), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportar), New DevExpress.XtraBars.LinkPersistInfo(Me.BarLargeButtonItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImprimir), New DevExpress.XtraBars.LinkPersistInfo(Me.btnRecalcular), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.BarLargeButtonItem3)})
        Me.Bar2.Text = "Bar2"
        Me.btnSalir.Caption = "Salir"
        Me.BarStaticItem1.Caption = " "
        Me.btnActualizar.Caption = "Actualizar"
        Me.btnVerKardex.Caption = "Ver Kardex"
        Me.beProgreso.Caption = " "
        Me.btnExportar.Caption = "Exportar"
        Me.BarLargeButtonItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.btnImprimir.Caption = "Imprimir"
        Me.btnRecalcular.Caption = "Recalcular"
        Me.BarButtonItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.BarButtonItem2.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.BarLargeButtonItem3.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.BarStaticItem2.Caption = " "
        Me.GridControl1.MainView = Me.GridView1
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.RepositoryItemMarqueeProgressBar1, Me.txt})
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.colCantidad, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.colTotalSeparado, Me.colDisponible, Me.ColCosto, Me.colCostoUnitario, Me.GridColumn19, Me.colCajas, Me.colBotellas, Me.colCostoUnitME, Me.colCostoME, Me.colAlmacen, Me.GridColumn3, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn20, Me.GridColumn21, Me.GridColumn15, Me.GridColumn22, Me.GridColumn23})
        Me.GridColumn1.Caption = "Código"
        Me.GridColumn1.FieldName = "codigo_producto"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn2.Caption = "Producto"
        Me.GridColumn2.FieldName = "producto"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.colCantidad.Caption = "Cantidad"
        Me.colCantidad.FieldName = "stock_fecha"
        Me.colCantidad.Visible = True
        Me.colCantidad.VisibleIndex = 2
        Me.GridColumn4.Caption = "U.M."
        Me.GridColumn4.FieldName = "unidad_medida"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        Me.GridColumn5.Caption = "Categoria"
        Me.GridColumn5.FieldName = "categoria"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        Me.GridColumn6.Caption = "Linea"
        Me.GridColumn6.FieldName = "linea"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 5
        Me.GridColumn7.Caption = "Marca"
        Me.GridColumn7.FieldName = "marca"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 6
        Me.GridColumn8.Caption = "Temporada"
        Me.GridColumn8.FieldName = "temporada"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 7
        Me.GridColumn9.Caption = "Código de Barras"
        Me.GridColumn9.FieldName = "codigo_barras"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 8
        Me.GridColumn10.Caption = "Dias Estancia"
        Me.GridColumn10.FieldName = "estancia"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 9
        Me.colTotalSeparado.Caption = "Total Separado"
        Me.colTotalSeparado.FieldName = "total_separado"
        Me.colTotalSeparado.Visible = True
        Me.colTotalSeparado.VisibleIndex = 10
        Me.colDisponible.Caption = "Disponible"
        Me.colDisponible.FieldName = "disponible"
        Me.colDisponible.Visible = True
        Me.colDisponible.VisibleIndex = 11
        Me.ColCosto.Caption = "Costo"
        Me.ColCosto.FieldName = "costo"
        Me.ColCosto.Visible = True
        Me.ColCosto.VisibleIndex = 12
        Me.colCostoUnitario.Caption = "Costo Unitario"
        Me.colCostoUnitario.FieldName = "costo_unitario"
        Me.colCostoUnitario.Visible = True
        Me.colCostoUnitario.VisibleIndex = 13
        Me.colCajas.Caption = "Cajas"
        Me.colCajas.FieldName = "cajas"
        Me.colCajas.Visible = True
        Me.colCajas.VisibleIndex = 15
        Me.colBotellas.Caption = "Botellas"
        Me.colBotellas.FieldName = "botellas"
        Me.colBotellas.Visible = True
        Me.colBotellas.VisibleIndex = 16
        Me.colCostoUnitME.Caption = "Costo Unit ME"
        Me.colCostoUnitME.FieldName = "costo_unitario_me"
        Me.colCostoUnitME.Visible = True
        Me.colCostoUnitME.VisibleIndex = 17
        Me.colCostoME.Caption = "Costo ME"
        Me.colCostoME.FieldName = "costo_me"
        Me.colCostoME.Visible = True
        Me.colCostoME.VisibleIndex = 18
        Me.colAlmacen.Caption = "Almacen"
        Me.colAlmacen.FieldName = "almacen"
        Me.colAlmacen.Visible = True
        Me.colAlmacen.VisibleIndex = 19
        Me.GridColumn3.Caption = "Código Padre"
        Me.GridColumn3.FieldName = "codigo_padre"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 20
        Me.GridColumn11.Caption = "Coleccón"
        Me.GridColumn11.FieldName = "coleccion"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 21
        Me.GridColumn12.Caption = "Tipo Prod."
        Me.GridColumn12.FieldName = "tipo_producto"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 22
        Me.GridColumn13.Caption = "Origen"
        Me.GridColumn13.FieldName = "origen"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 23
        Me.GridColumn14.Caption = "Días Estancia"
        Me.GridColumn14.FieldName = "estancia"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 24
        Me.GridColumn16.Caption = "Color"
        Me.GridColumn16.FieldName = "color"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 25
        Me.GridColumn17.Caption = "Subcategoria"
        Me.GridColumn17.FieldName = "subcategoria"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 26
        Me.GridColumn18.Caption = "Material"
        Me.GridColumn18.FieldName = "material"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 27
        Me.GridColumn15.Caption = "Talla"
        Me.GridColumn15.FieldName = "talla"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 30
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        Me.XtraTabPage1.Text = "CONSULTA"
        Me.XtraTabPage2.Text = "GRAFICO"
        Me.cmdSalir.Location = New System.Drawing.Point(-159, 288)
        Me.cmdSalir.Name = "cmdSalir"
        Me.cmdSalir.Size = New System.Drawing.Size(75, 23)
        Me.cmdSalir.Text = "Salir"
        Me.GroupControl1.Location = New System.Drawing.Point(2, 6)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(990, 110)
        Me.LabelControl4.Location = New System.Drawing.Point(10, 8)
        Me.LabelControl4.Text = "Categoria :"
        Me.cbCategoria.Location = New System.Drawing.Point(90, 5)
        Me.cbCategoria.Name = "cbCategoria"
        Me.cbCategoria.Properties.DisplayMember = "categoria"
        Me.cbCategoria.Properties.ValueMember = "idcategoria"
        Me.cbCategoria.Size = New System.Drawing.Size(200, 23)
        Me.LabelControl1.Location = New System.Drawing.Point(10, 34)
        Me.LabelControl1.Text = "Linea :"
        Me.cbLinea.Location = New System.Drawing.Point(90, 31)
        Me.cbLinea.Name = "cbLinea"
        Me.cbLinea.Properties.DisplayMember = "linea"
        Me.cbLinea.Properties.ValueMember = "idlinea"
        Me.cbLinea.Size = New System.Drawing.Size(200, 23)
        Me.LabelControl3.Location = New System.Drawing.Point(305, 8)
        Me.LabelControl3.Text = "Marca :"
        Me.cbMarca.Location = New System.Drawing.Point(385, 5)
        Me.cbMarca.Name = "cbMarca"
        Me.cbMarca.Properties.DisplayMember = "marca"
        Me.cbMarca.Properties.ValueMember = "codigo_marca"
        Me.cbMarca.Size = New System.Drawing.Size(200, 23)
        Me.LabelControl18.Location = New System.Drawing.Point(305, 34)
        Me.LabelControl18.Text = "Temporada :"
        Me.cboTemporada.Location = New System.Drawing.Point(385, 31)
        Me.cboTemporada.Name = "cboTemporada"
        Me.cboTemporada.Size = New System.Drawing.Size(200, 23)
        Me.LabelControl7.Location = New System.Drawing.Point(600, 8)
        Me.LabelControl7.Text = "Almacén :"
        Me.cbAlmacen.Location = New System.Drawing.Point(665, 5)
        Me.cbAlmacen.Name = "cbAlmacen"
        Me.cbAlmacen.Properties.DisplayMember = "almacen"
        Me.cbAlmacen.Properties.ValueMember = "idalmacen"
        Me.cbAlmacen.Size = New System.Drawing.Size(230, 23)
        Me.LabelControl5.Location = New System.Drawing.Point(600, 34)
        Me.LabelControl5.Text = "Fecha :"
        Me.deFecha.Location = New System.Drawing.Point(665, 31)
        Me.deFecha.Name = "deFecha"
        Me.deFecha.Size = New System.Drawing.Size(120, 23)
        Me.btnBuscar.Location = New System.Drawing.Point(905, 5)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(75, 23)
        Me.btnBuscar.Text = "Buscar"
        Me.LabelControl9.Location = New System.Drawing.Point(10, 60)
        Me.LabelControl9.Text = "Filtrar por :"
        Me.txtFlitro.Location = New System.Drawing.Point(90, 57)
        Me.txtFlitro.Name = "txtFlitro"
        Me.txtFlitro.Size = New System.Drawing.Size(372, 23)
        Me.rgFiltro.Location = New System.Drawing.Point(468, 57)
        Me.rgFiltro.Name = "rgFiltro"
        Me.rgFiltro.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Código"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Descripción"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Código de Barras"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Todos")})
        Me.rgFiltro.Size = New System.Drawing.Size(512, 23)
        Me.chGenerico.Location = New System.Drawing.Point(8, 84)
        Me.chGenerico.Name = "chGenerico"
        Me.chGenerico.Size = New System.Drawing.Size(170, 22)
        Me.chGenerico.Text = "Agrupar por Generico"
        Me.chkStockCero.Location = New System.Drawing.Point(190, 84)
        Me.chkStockCero.Name = "chkStockCero"
        Me.chkStockCero.Size = New System.Drawing.Size(120, 22)
        Me.chkStockCero.Text = "Stock Cero"
        Me.chkStockCero.Properties.ValueChecked = "S"
        Me.chkStockCero.Properties.ValueUnchecked = "N"
        Me.chkStockCero.EditValue = "N"
        Me.chkVerStockPorAlmacen.Location = New System.Drawing.Point(320, 84)
        Me.chkVerStockPorAlmacen.Name = "chkVerStockPorAlmacen"
        Me.chkVerStockPorAlmacen.Size = New System.Drawing.Size(180, 22)
        Me.chkVerStockPorAlmacen.Text = "Ver Stock Por Almacen"
        Me.chkAlmacenContable.Location = New System.Drawing.Point(510, 84)
        Me.chkAlmacenContable.Name = "chkAlmacenContable"
        Me.chkAlmacenContable.Size = New System.Drawing.Size(160, 22)
        Me.chkAlmacenContable.Text = "Almacen Contable"
        Me.chkSinConsignacion.Location = New System.Drawing.Point(680, 84)
        Me.chkSinConsignacion.Name = "chkSinConsignacion"
        Me.chkSinConsignacion.Size = New System.Drawing.Size(160, 22)
        Me.chkSinConsignacion.Text = "Sin Consignacion"
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 60)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.Size = New System.Drawing.Size(1000, 560)
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.Location = New System.Drawing.Point(2, 120)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(990, 405)
        Me.ccStock.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ccStock.Name = "ccStock"
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.cbCategoria)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.cbLinea)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.cbMarca)
        Me.GroupControl1.Controls.Add(Me.LabelControl18)
        Me.GroupControl1.Controls.Add(Me.cboTemporada)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.cbAlmacen)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.deFecha)
        Me.GroupControl1.Controls.Add(Me.btnBuscar)
        Me.GroupControl1.Controls.Add(Me.LabelControl9)
        Me.GroupControl1.Controls.Add(Me.txtFlitro)
        Me.GroupControl1.Controls.Add(Me.rgFiltro)
        Me.GroupControl1.Controls.Add(Me.chGenerico)
        Me.GroupControl1.Controls.Add(Me.chkStockCero)
        Me.GroupControl1.Controls.Add(Me.chkVerStockPorAlmacen)
        Me.GroupControl1.Controls.Add(Me.chkAlmacenContable)
        Me.GroupControl1.Controls.Add(Me.chkSinConsignacion)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl1)
        Me.XtraTabPage1.Controls.Add(Me.GridControl1)
        Me.XtraTabPage2.Controls.Add(Me.ccStock)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.ClientSize = New System.Drawing.Size(1000, 620)
        Me.Name = "StockFecha"
        Me.Text = "Stock a la Fecha"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
