' The form's first designer code is lost; this lays out plainly the controls its code uses.
Partial Class VentaRapidaNuevaNCRemoto

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.BarLargeButtonItem3 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController()
        Me.BarLargeButtonItem1 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.cbTipoDoc = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemRichTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit()
        Me.busGeneral = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.lbGeneral = New DevExpress.XtraEditors.LabelControl()
        Me.lbTipoCambio = New DevExpress.XtraBars.BarStaticItem()
        Me.peFoto = New DevExpress.XtraEditors.PictureEdit()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.DockPanel2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.DigitalBackgroundLayerComponent1 = New DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.cmdSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.Timer1 = New System.Windows.Forms.Timer()
        Me.lbSoles = New DevExpress.XtraEditors.LabelControl()
        Me.lbDolares = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.lbFecha = New DevExpress.XtraEditors.LabelControl()
        Me.BarLargeButtonItem2 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonControl2 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.btnCalc = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSalir = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.tabcontrol = New DevExpress.XtraTab.XtraTabControl()
        Me.panelProducto = New DevExpress.XtraTab.XtraTabPage()
        Me.btnImprimir = New DevExpress.XtraBars.BarButtonItem()
        Me.popNumero = New DevExpress.XtraEditors.PopupContainerControl()
        Me.UcNumero = New Mantenimientos.Win.UC_Numeros()
        Me.lbTienda = New DevExpress.XtraBars.BarStaticItem()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDscto = New DevExpress.XtraEditors.TextEdit()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodigo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombre = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtNumero = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtDecimal = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colPrecioUnitario = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPorcentajeDescuento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidadRegalo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStock = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.cbNumero = New DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lbSubLinea = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.lbLinea = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.lbCategoria = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.lbUM = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.lbDisenio = New DevExpress.XtraEditors.LabelControl()
        Me.lbCodigo = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.lbModelo = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.lbTemporada = New DevExpress.XtraEditors.LabelControl()
        Me.lbProducto = New DevExpress.XtraEditors.LabelControl()
        Me.lbMarca = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.lbColor = New DevExpress.XtraEditors.LabelControl()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SuspendLayout()
        Me.BarManager1.Form = Me
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarLargeButtonItem3, Me.BarLargeButtonItem1, Me.lbTipoCambio, Me.BarLargeButtonItem2, Me.btnCalc, Me.btnSalir, Me.btnImprimir, Me.lbTienda})
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.Bar1.BarName = "Bar1"
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnCalc), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImprimir)})
        Me.Bar1.Text = "Bar1"
        Me.lbTipoCambio.Caption = "Tipo Cambio"
        Me.btnCalc.Caption = "Calc"
        Me.btnSalir.Caption = "Salir"
        Me.btnImprimir.Caption = "Imprimir"
        Me.lbTienda.Caption = "Tienda"
        Me.GridControl1.MainView = Me.GridView2
        Me.GridView2.GridControl = Me.GridControl1
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cbTipoDoc, Me.RepositoryItemRichTextEdit1, Me.RepositoryItemMarqueeProgressBar1, Me.txtNumero, Me.txtDecimal, Me.cbNumero})
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn2, Me.colCodigo, Me.colNombre, Me.colCantidad, Me.GridColumn10, Me.colPrecioUnitario, Me.GridColumn12, Me.colPorcentajeDescuento, Me.GridColumn13, Me.GridColumn8, Me.GridColumn9, Me.colCantidadRegalo, Me.GridColumn11, Me.colStock, Me.GridColumn6, Me.GridColumn1, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5})
        Me.GridColumn2.Caption = "Grid Column2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 0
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
        Me.GridColumn10.Caption = "Grid Column10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 4
        Me.colPrecioUnitario.Caption = "Precio Unitario"
        Me.colPrecioUnitario.FieldName = "PrecioUnitario"
        Me.colPrecioUnitario.Visible = True
        Me.colPrecioUnitario.VisibleIndex = 5
        Me.GridColumn12.Caption = "Grid Column12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 6
        Me.colPorcentajeDescuento.Caption = "Porcentaje Descuento"
        Me.colPorcentajeDescuento.FieldName = "PorcentajeDescuento"
        Me.colPorcentajeDescuento.Visible = True
        Me.colPorcentajeDescuento.VisibleIndex = 7
        Me.GridColumn13.Caption = "Grid Column13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 8
        Me.GridColumn8.Caption = "Grid Column8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 9
        Me.GridColumn9.Caption = "Grid Column9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 10
        Me.colCantidadRegalo.Caption = "Cantidad Regalo"
        Me.colCantidadRegalo.FieldName = "CantidadRegalo"
        Me.colCantidadRegalo.Visible = True
        Me.colCantidadRegalo.VisibleIndex = 11
        Me.GridColumn11.Caption = "Grid Column11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 12
        Me.colStock.Caption = "Stock"
        Me.colStock.FieldName = "Stock"
        Me.colStock.Visible = True
        Me.colStock.VisibleIndex = 13
        Me.GridColumn6.Caption = "Grid Column6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 14
        Me.GridColumn1.Caption = "Grid Column1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 15
        Me.GridColumn3.Caption = "Grid Column3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 16
        Me.GridColumn4.Caption = "Grid Column4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 17
        Me.GridColumn5.Caption = "Grid Column5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 18
        Me.tabcontrol.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.panelProducto})
        Me.panelProducto.Text = "panel Producto"
        Me.busGeneral.Location = New System.Drawing.Point(12, 40)
        Me.busGeneral.Name = "busGeneral"
        Me.busGeneral.Size = New System.Drawing.Size(240, 22)
        Me.lbGeneral.Location = New System.Drawing.Point(272, 40)
        Me.lbGeneral.Name = "lbGeneral"
        Me.lbGeneral.Size = New System.Drawing.Size(240, 22)
        Me.lbGeneral.Text = "General"
        Me.peFoto.Location = New System.Drawing.Point(532, 40)
        Me.peFoto.Name = "peFoto"
        Me.peFoto.Size = New System.Drawing.Size(240, 22)
        Me.DockPanel1.Location = New System.Drawing.Point(12, 70)
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.Size = New System.Drawing.Size(240, 22)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(272, 70)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(240, 22)
        Me.DockPanel2.Location = New System.Drawing.Point(532, 70)
        Me.DockPanel2.Name = "DockPanel2"
        Me.DockPanel2.Size = New System.Drawing.Size(240, 22)
        Me.DockPanel2_Container.Location = New System.Drawing.Point(12, 100)
        Me.DockPanel2_Container.Name = "DockPanel2_Container"
        Me.DockPanel2_Container.Size = New System.Drawing.Size(240, 22)
        Me.cmdSalir.Location = New System.Drawing.Point(272, 100)
        Me.cmdSalir.Name = "cmdSalir"
        Me.cmdSalir.Size = New System.Drawing.Size(240, 22)
        Me.cmdSalir.Text = "Salir"
        Me.lbSoles.Location = New System.Drawing.Point(532, 100)
        Me.lbSoles.Name = "lbSoles"
        Me.lbSoles.Size = New System.Drawing.Size(240, 22)
        Me.lbSoles.Text = "Soles"
        Me.lbDolares.Location = New System.Drawing.Point(12, 130)
        Me.lbDolares.Name = "lbDolares"
        Me.lbDolares.Size = New System.Drawing.Size(240, 22)
        Me.lbDolares.Text = "Dolares"
        Me.lbFecha.Location = New System.Drawing.Point(272, 130)
        Me.lbFecha.Name = "lbFecha"
        Me.lbFecha.Size = New System.Drawing.Size(240, 22)
        Me.lbFecha.Text = "Fecha"
        Me.RibbonControl2.Location = New System.Drawing.Point(532, 130)
        Me.RibbonControl2.Name = "RibbonControl2"
        Me.RibbonControl2.Size = New System.Drawing.Size(240, 22)
        Me.popNumero.Location = New System.Drawing.Point(12, 160)
        Me.popNumero.Name = "popNumero"
        Me.popNumero.Size = New System.Drawing.Size(240, 22)
        Me.UcNumero.Location = New System.Drawing.Point(272, 160)
        Me.UcNumero.Name = "UcNumero"
        Me.UcNumero.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl13.Location = New System.Drawing.Point(532, 160)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl13.Text = "Label Control13"
        Me.txtDscto.Location = New System.Drawing.Point(12, 190)
        Me.txtDscto.Name = "txtDscto"
        Me.txtDscto.Size = New System.Drawing.Size(240, 22)
        Me.lbSubLinea.Location = New System.Drawing.Point(272, 190)
        Me.lbSubLinea.Name = "lbSubLinea"
        Me.lbSubLinea.Size = New System.Drawing.Size(240, 22)
        Me.lbSubLinea.Text = "Sub Linea"
        Me.LabelControl21.Location = New System.Drawing.Point(532, 190)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl21.Text = "Label Control21"
        Me.lbLinea.Location = New System.Drawing.Point(12, 220)
        Me.lbLinea.Name = "lbLinea"
        Me.lbLinea.Size = New System.Drawing.Size(240, 22)
        Me.lbLinea.Text = "inea"
        Me.LabelControl19.Location = New System.Drawing.Point(272, 220)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl19.Text = "Label Control19"
        Me.lbCategoria.Location = New System.Drawing.Point(532, 220)
        Me.lbCategoria.Name = "lbCategoria"
        Me.lbCategoria.Size = New System.Drawing.Size(240, 22)
        Me.lbCategoria.Text = "Categoria"
        Me.LabelControl15.Location = New System.Drawing.Point(12, 250)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl15.Text = "Label Control15"
        Me.LabelControl4.Location = New System.Drawing.Point(272, 250)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl4.Text = "Label Control4"
        Me.lbUM.Location = New System.Drawing.Point(532, 250)
        Me.lbUM.Name = "lbUM"
        Me.lbUM.Size = New System.Drawing.Size(240, 22)
        Me.lbUM.Text = "UM"
        Me.LabelControl14.Location = New System.Drawing.Point(12, 280)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl14.Text = "Label Control14"
        Me.lbDisenio.Location = New System.Drawing.Point(272, 280)
        Me.lbDisenio.Name = "lbDisenio"
        Me.lbDisenio.Size = New System.Drawing.Size(240, 22)
        Me.lbDisenio.Text = "Disenio"
        Me.lbCodigo.Location = New System.Drawing.Point(532, 280)
        Me.lbCodigo.Name = "lbCodigo"
        Me.lbCodigo.Size = New System.Drawing.Size(240, 22)
        Me.lbCodigo.Text = "Codigo"
        Me.LabelControl18.Location = New System.Drawing.Point(12, 310)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl18.Text = "Label Control18"
        Me.LabelControl10.Location = New System.Drawing.Point(272, 310)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl10.Text = "Label Control10"
        Me.lbModelo.Location = New System.Drawing.Point(532, 310)
        Me.lbModelo.Name = "lbModelo"
        Me.lbModelo.Size = New System.Drawing.Size(240, 22)
        Me.lbModelo.Text = "Modelo"
        Me.LabelControl8.Location = New System.Drawing.Point(12, 340)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl8.Text = "Label Control8"
        Me.LabelControl6.Location = New System.Drawing.Point(272, 340)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl6.Text = "Label Control6"
        Me.lbTemporada.Location = New System.Drawing.Point(532, 340)
        Me.lbTemporada.Name = "lbTemporada"
        Me.lbTemporada.Size = New System.Drawing.Size(240, 22)
        Me.lbTemporada.Text = "Temporada"
        Me.lbProducto.Location = New System.Drawing.Point(12, 370)
        Me.lbProducto.Name = "lbProducto"
        Me.lbProducto.Size = New System.Drawing.Size(240, 22)
        Me.lbProducto.Text = "Producto"
        Me.lbMarca.Location = New System.Drawing.Point(272, 370)
        Me.lbMarca.Name = "lbMarca"
        Me.lbMarca.Size = New System.Drawing.Size(240, 22)
        Me.lbMarca.Text = "Marca"
        Me.LabelControl1.Location = New System.Drawing.Point(532, 370)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl1.Text = "Label Control1"
        Me.LabelControl16.Location = New System.Drawing.Point(12, 400)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl16.Text = "Label Control16"
        Me.lbColor.Location = New System.Drawing.Point(272, 400)
        Me.lbColor.Name = "lbColor"
        Me.lbColor.Size = New System.Drawing.Size(240, 22)
        Me.lbColor.Text = "Color"
        Me.PanelControl2.Location = New System.Drawing.Point(12, 430)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(760, 300)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 740)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(760, 300)
        Me.tabcontrol.Location = New System.Drawing.Point(12, 1050)
        Me.tabcontrol.Name = "tabcontrol"
        Me.tabcontrol.Size = New System.Drawing.Size(760, 300)
        Me.GridControl1.Location = New System.Drawing.Point(12, 1360)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(760, 300)
        Me.Controls.Add(Me.busGeneral)
        Me.Controls.Add(Me.lbGeneral)
        Me.Controls.Add(Me.peFoto)
        Me.Controls.Add(Me.DockPanel1)
        Me.Controls.Add(Me.DockPanel1_Container)
        Me.Controls.Add(Me.DockPanel2)
        Me.Controls.Add(Me.DockPanel2_Container)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.lbSoles)
        Me.Controls.Add(Me.lbDolares)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.lbFecha)
        Me.Controls.Add(Me.RibbonControl2)
        Me.Controls.Add(Me.tabcontrol)
        Me.Controls.Add(Me.popNumero)
        Me.Controls.Add(Me.UcNumero)
        Me.Controls.Add(Me.LabelControl13)
        Me.Controls.Add(Me.txtDscto)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.lbSubLinea)
        Me.Controls.Add(Me.LabelControl21)
        Me.Controls.Add(Me.lbLinea)
        Me.Controls.Add(Me.LabelControl19)
        Me.Controls.Add(Me.lbCategoria)
        Me.Controls.Add(Me.LabelControl15)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.lbUM)
        Me.Controls.Add(Me.LabelControl14)
        Me.Controls.Add(Me.lbDisenio)
        Me.Controls.Add(Me.lbCodigo)
        Me.Controls.Add(Me.LabelControl18)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.lbModelo)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.lbTemporada)
        Me.Controls.Add(Me.lbProducto)
        Me.Controls.Add(Me.lbMarca)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.LabelControl16)
        Me.Controls.Add(Me.lbColor)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.ClientSize = New System.Drawing.Size(784, 1710)
        Me.Name = "VentaRapidaNuevaNCRemoto"
        Me.Text = "Venta Rapida Nueva NCRemoto"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
