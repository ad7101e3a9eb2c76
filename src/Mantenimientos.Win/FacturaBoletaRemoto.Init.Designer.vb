' The form's first designer code is lost; this lays out plainly the controls its code uses.
Partial Class FacturaBoletaRemoto

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnAceptar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController()
        Me.cbTipoDoc = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemRichTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit()
        Me.lbTipoCambio = New DevExpress.XtraBars.BarStaticItem()
        Me.DigitalBackgroundLayerComponent1 = New DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.cmdSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.deFechaFin = New DevExpress.XtraEditors.DateEdit()
        Me.deFechaInicio = New DevExpress.XtraEditors.DateEdit()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodigo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombre = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidadRegalo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrecioUnitario = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPorcentajeDescuento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colImp_FPV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnBuscar = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn32 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn33 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn34 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn35 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorker2 = New System.ComponentModel.BackgroundWorker()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemMarqueeProgressBar2 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.SuspendLayout()
        Me.BarManager1.Form = Me
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar3, Me.Bar1})
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnAceptar, Me.btnSalir, Me.lbTipoCambio, Me.btnExportar, Me.BarEditItem1})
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
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnAceptar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportar), New DevExpress.XtraBars.LinkPersistInfo(Me.BarEditItem1)})
        Me.Bar3.Text = "Bar3"
        Me.Bar1.BarName = "Bar1"
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.lbTipoCambio)})
        Me.Bar1.Text = "Bar1"
        Me.btnAceptar.Caption = "Aceptar"
        Me.btnSalir.Caption = "Salir"
        Me.lbTipoCambio.Caption = "Tipo Cambio"
        Me.btnExportar.Caption = "Exportar"
        Me.BarEditItem1.Caption = "Edit Item1"
        Me.GridControl2.MainView = Me.GridView1
        Me.GridView1.GridControl = Me.GridControl2
        Me.GridControl3.MainView = Me.GridView3
        Me.GridView3.GridControl = Me.GridControl3
        Me.GridControl1.MainView = Me.GridView2
        Me.GridView2.GridControl = Me.GridControl1
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cbTipoDoc, Me.RepositoryItemRichTextEdit1, Me.RepositoryItemMarqueeProgressBar1, Me.RepositoryItemMarqueeProgressBar2})
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn7, Me.colCodigo, Me.colNombre, Me.colCantidad, Me.colCantidadRegalo, Me.colPrecioUnitario, Me.colPorcentajeDescuento, Me.GridColumn13, Me.GridColumn8, Me.GridColumn9, Me.GridColumn25, Me.GridColumn10, Me.GridColumn16, Me.GridColumn11, Me.GridColumn12, Me.GridColumn14, Me.colImp_FPV, Me.GridColumn17, Me.GridColumn18, Me.GridColumn19, Me.GridColumn20, Me.GridColumn21, Me.GridColumn22, Me.GridColumn23, Me.GridColumn15, Me.GridColumn24, Me.GridColumn26, Me.GridColumn27, Me.GridColumn28, Me.GridColumn29, Me.GridColumn30, Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn31, Me.GridColumn32, Me.GridColumn33, Me.GridColumn34, Me.GridColumn35})
        Me.GridColumn7.Caption = "Grid Column7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 0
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
        Me.GridColumn25.Caption = "Grid Column25"
        Me.GridColumn25.Visible = True
        Me.GridColumn25.VisibleIndex = 10
        Me.GridColumn10.Caption = "Grid Column10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 11
        Me.GridColumn16.Caption = "Grid Column16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 12
        Me.GridColumn11.Caption = "Grid Column11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 13
        Me.GridColumn12.Caption = "Grid Column12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 14
        Me.GridColumn14.Caption = "Grid Column14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 15
        Me.colImp_FPV.Caption = "Imp FPV"
        Me.colImp_FPV.FieldName = "Imp_FPV"
        Me.colImp_FPV.Visible = True
        Me.colImp_FPV.VisibleIndex = 16
        Me.GridColumn17.Caption = "Grid Column17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 17
        Me.GridColumn18.Caption = "Grid Column18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 18
        Me.GridColumn19.Caption = "Grid Column19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 19
        Me.GridColumn20.Caption = "Grid Column20"
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 20
        Me.GridColumn21.Caption = "Grid Column21"
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 21
        Me.GridColumn22.Caption = "Grid Column22"
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 22
        Me.GridColumn23.Caption = "Grid Column23"
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 23
        Me.GridColumn15.Caption = "Grid Column15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 24
        Me.GridColumn24.Caption = "Grid Column24"
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 25
        Me.GridColumn26.Caption = "Grid Column26"
        Me.GridColumn26.Visible = True
        Me.GridColumn26.VisibleIndex = 26
        Me.GridColumn27.Caption = "Grid Column27"
        Me.GridColumn27.Visible = True
        Me.GridColumn27.VisibleIndex = 27
        Me.GridColumn28.Caption = "Grid Column28"
        Me.GridColumn28.Visible = True
        Me.GridColumn28.VisibleIndex = 28
        Me.GridColumn29.Caption = "Grid Column29"
        Me.GridColumn29.Visible = True
        Me.GridColumn29.VisibleIndex = 29
        Me.GridColumn30.Caption = "Grid Column30"
        Me.GridColumn30.Visible = True
        Me.GridColumn30.VisibleIndex = 30
        Me.GridColumn1.Caption = "Grid Column1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 31
        Me.GridColumn2.Caption = "Grid Column2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 32
        Me.GridColumn3.Caption = "Grid Column3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 33
        Me.GridColumn4.Caption = "Grid Column4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 34
        Me.GridColumn5.Caption = "Grid Column5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 35
        Me.GridColumn6.Caption = "Grid Column6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 36
        Me.GridColumn31.Caption = "Grid Column31"
        Me.GridColumn31.Visible = True
        Me.GridColumn31.VisibleIndex = 37
        Me.GridColumn32.Caption = "Grid Column32"
        Me.GridColumn32.Visible = True
        Me.GridColumn32.VisibleIndex = 38
        Me.GridColumn33.Caption = "Grid Column33"
        Me.GridColumn33.Visible = True
        Me.GridColumn33.VisibleIndex = 39
        Me.GridColumn34.Caption = "Grid Column34"
        Me.GridColumn34.Visible = True
        Me.GridColumn34.VisibleIndex = 40
        Me.GridColumn35.Caption = "Grid Column35"
        Me.GridColumn35.Visible = True
        Me.GridColumn35.VisibleIndex = 41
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
        Me.LabelControl1.Location = New System.Drawing.Point(532, 40)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl1.Text = "Label Control1"
        Me.LabelControl6.Location = New System.Drawing.Point(12, 70)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl6.Text = "Label Control6"
        Me.LabelControl5.Location = New System.Drawing.Point(272, 70)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl5.Text = "Label Control5"
        Me.deFechaFin.Location = New System.Drawing.Point(532, 70)
        Me.deFechaFin.Name = "deFechaFin"
        Me.deFechaFin.Size = New System.Drawing.Size(240, 22)
        Me.deFechaInicio.Location = New System.Drawing.Point(12, 100)
        Me.deFechaInicio.Name = "deFechaInicio"
        Me.deFechaInicio.Size = New System.Drawing.Size(240, 22)
        Me.btnBuscar.Location = New System.Drawing.Point(272, 100)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(240, 22)
        Me.btnBuscar.Text = "Buscar"
        Me.SplitContainerControl1.Location = New System.Drawing.Point(12, 130)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(760, 300)
        Me.XtraTabControl1.Location = New System.Drawing.Point(12, 440)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.Size = New System.Drawing.Size(760, 300)
        Me.GridControl2.Location = New System.Drawing.Point(12, 750)
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(760, 300)
        Me.GridControl3.Location = New System.Drawing.Point(12, 1060)
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.Size = New System.Drawing.Size(760, 300)
        Me.GridControl1.Location = New System.Drawing.Point(12, 1370)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(760, 300)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.deFechaFin)
        Me.Controls.Add(Me.deFechaInicio)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.GridControl2)
        Me.Controls.Add(Me.GridControl3)
        Me.Controls.Add(Me.btnBuscar)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.ClientSize = New System.Drawing.Size(784, 1720)
        Me.Name = "FacturaBoletaRemoto"
        Me.Text = "Factura Boleta Remoto"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
