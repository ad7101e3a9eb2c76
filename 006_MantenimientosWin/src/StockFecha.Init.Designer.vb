' Written for the build: the form's first designer code is lost; this lays out plainly the controls its code uses.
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
        Me.BarStaticItem1.Caption = "Static Item1"
        Me.btnActualizar.Caption = "Actualizar"
        Me.btnVerKardex.Caption = "Ver Kardex"
        Me.beProgreso.Caption = "be Progreso"
        Me.btnExportar.Caption = "Exportar"
        Me.BarLargeButtonItem1.Caption = "Large Button Item1"
        Me.btnImprimir.Caption = "Imprimir"
        Me.btnRecalcular.Caption = "Recalcular"
        Me.BarButtonItem1.Caption = "Button Item1"
        Me.BarButtonItem2.Caption = "Button Item2"
        Me.BarLargeButtonItem3.Caption = "Large Button Item3"
        Me.BarStaticItem2.Caption = "Static Item2"
        Me.GridControl1.MainView = Me.GridView1
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.RepositoryItemMarqueeProgressBar1, Me.txt})
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.colCantidad, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.colTotalSeparado, Me.colDisponible, Me.ColCosto, Me.colCostoUnitario, Me.GridColumn19, Me.colCajas, Me.colBotellas, Me.colCostoUnitME, Me.colCostoME, Me.colAlmacen, Me.GridColumn3, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn20, Me.GridColumn21, Me.GridColumn15, Me.GridColumn22, Me.GridColumn23})
        Me.GridColumn1.Caption = "Grid Column1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn2.Caption = "Grid Column2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.colCantidad.Caption = "Cantidad"
        Me.colCantidad.FieldName = "Cantidad"
        Me.colCantidad.Visible = True
        Me.colCantidad.VisibleIndex = 2
        Me.GridColumn4.Caption = "Grid Column4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        Me.GridColumn5.Caption = "Grid Column5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        Me.GridColumn6.Caption = "Grid Column6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 5
        Me.GridColumn7.Caption = "Grid Column7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 6
        Me.GridColumn8.Caption = "Grid Column8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 7
        Me.GridColumn9.Caption = "Grid Column9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 8
        Me.GridColumn10.Caption = "Grid Column10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 9
        Me.colTotalSeparado.Caption = "Total Separado"
        Me.colTotalSeparado.FieldName = "TotalSeparado"
        Me.colTotalSeparado.Visible = True
        Me.colTotalSeparado.VisibleIndex = 10
        Me.colDisponible.Caption = "Disponible"
        Me.colDisponible.FieldName = "Disponible"
        Me.colDisponible.Visible = True
        Me.colDisponible.VisibleIndex = 11
        Me.ColCosto.Caption = "Costo"
        Me.ColCosto.FieldName = "Costo"
        Me.ColCosto.Visible = True
        Me.ColCosto.VisibleIndex = 12
        Me.colCostoUnitario.Caption = "Costo Unitario"
        Me.colCostoUnitario.FieldName = "CostoUnitario"
        Me.colCostoUnitario.Visible = True
        Me.colCostoUnitario.VisibleIndex = 13
        Me.GridColumn19.Caption = "Grid Column19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 14
        Me.colCajas.Caption = "Cajas"
        Me.colCajas.FieldName = "Cajas"
        Me.colCajas.Visible = True
        Me.colCajas.VisibleIndex = 15
        Me.colBotellas.Caption = "Botellas"
        Me.colBotellas.FieldName = "Botellas"
        Me.colBotellas.Visible = True
        Me.colBotellas.VisibleIndex = 16
        Me.colCostoUnitME.Caption = "Costo Unit ME"
        Me.colCostoUnitME.FieldName = "CostoUnitME"
        Me.colCostoUnitME.Visible = True
        Me.colCostoUnitME.VisibleIndex = 17
        Me.colCostoME.Caption = "Costo ME"
        Me.colCostoME.FieldName = "CostoME"
        Me.colCostoME.Visible = True
        Me.colCostoME.VisibleIndex = 18
        Me.colAlmacen.Caption = "Almacen"
        Me.colAlmacen.FieldName = "Almacen"
        Me.colAlmacen.Visible = True
        Me.colAlmacen.VisibleIndex = 19
        Me.GridColumn3.Caption = "Grid Column3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 20
        Me.GridColumn11.Caption = "Grid Column11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 21
        Me.GridColumn12.Caption = "Grid Column12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 22
        Me.GridColumn13.Caption = "Grid Column13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 23
        Me.GridColumn14.Caption = "Grid Column14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 24
        Me.GridColumn16.Caption = "Grid Column16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 25
        Me.GridColumn17.Caption = "Grid Column17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 26
        Me.GridColumn18.Caption = "Grid Column18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 27
        Me.GridColumn20.Caption = "Grid Column20"
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 28
        Me.GridColumn21.Caption = "Grid Column21"
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 29
        Me.GridColumn15.Caption = "Grid Column15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 30
        Me.GridColumn22.Caption = "Grid Column22"
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 31
        Me.GridColumn23.Caption = "Grid Column23"
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 32
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        Me.XtraTabPage1.Text = "Xtra Tab Page1"
        Me.XtraTabPage2.Text = "Xtra Tab Page2"
        Me.cmdSalir.Location = New System.Drawing.Point(12, 40)
        Me.cmdSalir.Name = "cmdSalir"
        Me.cmdSalir.Size = New System.Drawing.Size(240, 22)
        Me.cmdSalir.Text = "Salir"
        Me.GroupControl1.Location = New System.Drawing.Point(272, 40)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(240, 22)
        Me.cboTemporada.Location = New System.Drawing.Point(532, 40)
        Me.cboTemporada.Name = "cboTemporada"
        Me.cboTemporada.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl18.Location = New System.Drawing.Point(12, 70)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl18.Text = "Label Control18"
        Me.btnBuscar.Location = New System.Drawing.Point(272, 70)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(240, 22)
        Me.btnBuscar.Text = "Buscar"
        Me.rgFiltro.Location = New System.Drawing.Point(532, 70)
        Me.rgFiltro.Name = "rgFiltro"
        Me.rgFiltro.Size = New System.Drawing.Size(240, 22)
        Me.txtFlitro.Location = New System.Drawing.Point(12, 100)
        Me.txtFlitro.Name = "txtFlitro"
        Me.txtFlitro.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl9.Location = New System.Drawing.Point(272, 100)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl9.Text = "Label Control9"
        Me.LabelControl7.Location = New System.Drawing.Point(532, 100)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl7.Text = "Label Control7"
        Me.chGenerico.Location = New System.Drawing.Point(12, 130)
        Me.chGenerico.Name = "chGenerico"
        Me.chGenerico.Size = New System.Drawing.Size(240, 22)
        Me.chGenerico.Text = "ch Generico"
        Me.LabelControl5.Location = New System.Drawing.Point(272, 130)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl5.Text = "Label Control5"
        Me.deFecha.Location = New System.Drawing.Point(532, 130)
        Me.deFecha.Name = "deFecha"
        Me.deFecha.Size = New System.Drawing.Size(240, 22)
        Me.cbMarca.Location = New System.Drawing.Point(12, 160)
        Me.cbMarca.Name = "cbMarca"
        Me.cbMarca.Size = New System.Drawing.Size(240, 22)
        Me.cbLinea.Location = New System.Drawing.Point(272, 160)
        Me.cbLinea.Name = "cbLinea"
        Me.cbLinea.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl3.Location = New System.Drawing.Point(532, 160)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl3.Text = "Label Control3"
        Me.LabelControl1.Location = New System.Drawing.Point(12, 190)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl1.Text = "Label Control1"
        Me.cbCategoria.Location = New System.Drawing.Point(272, 190)
        Me.cbCategoria.Name = "cbCategoria"
        Me.cbCategoria.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl4.Location = New System.Drawing.Point(532, 190)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl4.Text = "Label Control4"
        Me.cbAlmacen.Location = New System.Drawing.Point(12, 220)
        Me.cbAlmacen.Name = "cbAlmacen"
        Me.cbAlmacen.Size = New System.Drawing.Size(240, 22)
        Me.chkStockCero.Location = New System.Drawing.Point(272, 220)
        Me.chkStockCero.Name = "chkStockCero"
        Me.chkStockCero.Size = New System.Drawing.Size(240, 22)
        Me.chkStockCero.Text = "Stock Cero"
        Me.chkVerStockPorAlmacen.Location = New System.Drawing.Point(532, 220)
        Me.chkVerStockPorAlmacen.Name = "chkVerStockPorAlmacen"
        Me.chkVerStockPorAlmacen.Size = New System.Drawing.Size(240, 22)
        Me.chkVerStockPorAlmacen.Text = "Ver Stock Por Almacen"
        Me.chkAlmacenContable.Location = New System.Drawing.Point(12, 250)
        Me.chkAlmacenContable.Name = "chkAlmacenContable"
        Me.chkAlmacenContable.Size = New System.Drawing.Size(240, 22)
        Me.chkAlmacenContable.Text = "Almacen Contable"
        Me.chkSinConsignacion.Location = New System.Drawing.Point(272, 250)
        Me.chkSinConsignacion.Name = "chkSinConsignacion"
        Me.chkSinConsignacion.Size = New System.Drawing.Size(240, 22)
        Me.chkSinConsignacion.Text = "Sin Consignacion"
        Me.XtraTabControl1.Location = New System.Drawing.Point(12, 280)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.Size = New System.Drawing.Size(760, 300)
        Me.GridControl1.Location = New System.Drawing.Point(12, 590)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(760, 300)
        Me.ccStock.Location = New System.Drawing.Point(12, 900)
        Me.ccStock.Name = "ccStock"
        Me.ccStock.Size = New System.Drawing.Size(760, 300)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.cboTemporada)
        Me.Controls.Add(Me.LabelControl18)
        Me.Controls.Add(Me.btnBuscar)
        Me.Controls.Add(Me.rgFiltro)
        Me.Controls.Add(Me.txtFlitro)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.chGenerico)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.deFecha)
        Me.Controls.Add(Me.cbMarca)
        Me.Controls.Add(Me.cbLinea)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.cbCategoria)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.ccStock)
        Me.Controls.Add(Me.cbAlmacen)
        Me.Controls.Add(Me.chkStockCero)
        Me.Controls.Add(Me.chkVerStockPorAlmacen)
        Me.Controls.Add(Me.chkAlmacenContable)
        Me.Controls.Add(Me.chkSinConsignacion)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.ClientSize = New System.Drawing.Size(784, 1250)
        Me.Name = "StockFecha"
        Me.Text = "Stock Fecha"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
