' The form's first designer code is lost; this lays out the controls its code uses: the bar on top, the customer or seller finder, the document's fields, the lines' grid with the customer's panel at its right, and the totals under it.
Partial Class VentaRapidaNuevaNCLocal

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.btnEditarCliente = New DevExpress.XtraEditors.SimpleButton()
        Me.busGeneral = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.lbGeneral = New DevExpress.XtraEditors.LabelControl()
        Me.lbFecha = New DevExpress.XtraEditors.LabelControl()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.btnVendedor = New DevExpress.XtraBars.BarCheckItem()
        Me.btnCliente = New DevExpress.XtraBars.BarCheckItem()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.UcLetras = New Mantenimientos.Win.UC_Letras()
        Me.popDecimal = New DevExpress.XtraEditors.PopupContainerControl()
        Me.UcDecimal = New Mantenimientos.Win.UC_Numeros()
        Me.txtDecimal = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.cbDecimal = New DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.txtNumero = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.btnVistaPrevia = New DevExpress.XtraBars.BarButtonItem()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.rgTipoNotaCredito = New DevExpress.XtraEditors.RadioGroup()
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtEntero = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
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
        Me.lbTipoCambio = New DevExpress.XtraBars.BarStaticItem()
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
        Me.BarLargeButtonItem2 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonControl2 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.btnSalir = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.btnImprimir = New DevExpress.XtraBars.BarButtonItem()
        Me.lbTienda = New DevExpress.XtraBars.BarStaticItem()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDscto = New DevExpress.XtraEditors.TextEdit()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodigo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombre = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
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
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.peFoto = New DevExpress.XtraEditors.PictureEdit()
        Me.VGridControl1 = New DevExpress.XtraVerticalGrid.VGridControl()
        Me.EditorRow1 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow2 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow3 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow4 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow5 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow6 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow7 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow8 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow9 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow10 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow11 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.SuspendLayout()
        Me.BarManager1.Form = Me
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnVendedor, Me.btnCliente, Me.btnVistaPrevia, Me.BarLargeButtonItem3, Me.BarLargeButtonItem1, Me.lbTipoCambio, Me.BarLargeButtonItem2, Me.btnSalir, Me.btnImprimir, Me.lbTienda})
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Width = 0
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Width = 0
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.Bar1.BarName = "Bar1"
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnVendedor), New DevExpress.XtraBars.LinkPersistInfo(Me.btnCliente), New DevExpress.XtraBars.LinkPersistInfo(Me.btnVistaPrevia), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImprimir)})
        Me.Bar1.Text = "Bar1"
        Me.btnVendedor.Caption = "Vendedor"
        Me.btnCliente.Caption = "Cliente"
        Me.btnVistaPrevia.Caption = "Vista Previa"
        Me.lbTipoCambio.Caption = "Tipo Cambio"
        Me.btnSalir.Caption = "Salir"
        Me.btnImprimir.Caption = "Imprimir"
        Me.lbTienda.Caption = "Tienda"
        Me.GridControl1.MainView = Me.GridView2
        Me.GridView2.GridControl = Me.GridControl1
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.txtDecimal, Me.cbDecimal, Me.RepositoryItemTextEdit1, Me.txtNumero, Me.txtEntero, Me.cbTipoDoc, Me.RepositoryItemRichTextEdit1, Me.RepositoryItemMarqueeProgressBar1})
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn7, Me.GridColumn14, Me.GridColumn15, Me.GridColumn2, Me.colCodigo, Me.colNombre, Me.colCantidad, Me.GridColumn10, Me.colPrecioUnitario, Me.GridColumn12, Me.colPorcentajeDescuento, Me.GridColumn13, Me.GridColumn8, Me.GridColumn9, Me.colCantidadRegalo, Me.GridColumn11, Me.colStock, Me.GridColumn6, Me.GridColumn1, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5})
        Me.GridColumn7.Caption = "Ok"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.FieldName = "Ok"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 0
        Me.GridColumn14.Caption = "Item"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.FieldName = "secuencia"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 1
        Me.GridColumn15.Caption = "Cód. Padre"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.FieldName = "codigo_padre"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 2
        Me.GridColumn2.Caption = "Amarre"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.FieldName = "codigo_amarre"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 3
        Me.colCodigo.Caption = "Código"
        Me.colCodigo.Name = "colCodigo"
        Me.colCodigo.FieldName = "codigo_producto"
        Me.colCodigo.Visible = True
        Me.colCodigo.VisibleIndex = 4
        Me.colNombre.Caption = "Descripción"
        Me.colNombre.Name = "colNombre"
        Me.colNombre.FieldName = "producto"
        Me.colNombre.Visible = True
        Me.colNombre.VisibleIndex = 5
        Me.colCantidad.Caption = "Cant."
        Me.colCantidad.Name = "colCantidad"
        Me.colCantidad.FieldName = "cantidad"
        Me.colCantidad.Visible = True
        Me.colCantidad.VisibleIndex = 6
        Me.GridColumn10.Caption = "Devuelta"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.FieldName = "cantidad_devuelta"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 7
        Me.colPrecioUnitario.Caption = "P.Unit."
        Me.colPrecioUnitario.Name = "colPrecioUnitario"
        Me.colPrecioUnitario.FieldName = "precio_unitario"
        Me.colPrecioUnitario.Visible = True
        Me.colPrecioUnitario.VisibleIndex = 8
        Me.GridColumn12.Caption = "P.Real"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.FieldName = "precio_unitario_real"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 9
        Me.colPorcentajeDescuento.Caption = "% Dscto."
        Me.colPorcentajeDescuento.Name = "colPorcentajeDescuento"
        Me.colPorcentajeDescuento.FieldName = "porc_descuento"
        Me.colPorcentajeDescuento.Visible = True
        Me.colPorcentajeDescuento.VisibleIndex = 10
        Me.GridColumn13.Caption = "% Dscto. 1"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.FieldName = "porc_descuento1"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 11
        Me.GridColumn8.Caption = "% Dscto. 2"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.FieldName = "porc_descuento2"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 12
        Me.GridColumn9.Caption = "Dscto."
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.FieldName = "importe_descuento"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 13
        Me.colCantidadRegalo.Caption = "Regalo"
        Me.colCantidadRegalo.Name = "colCantidadRegalo"
        Me.colCantidadRegalo.FieldName = "cantidad_regalo"
        Me.colCantidadRegalo.Visible = True
        Me.colCantidadRegalo.VisibleIndex = 14
        Me.GridColumn11.Caption = "Disponible"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.FieldName = "cantidad_disponible"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 15
        Me.colStock.Caption = "Stock"
        Me.colStock.Name = "colStock"
        Me.colStock.FieldName = "stock"
        Me.colStock.Visible = True
        Me.colStock.VisibleIndex = 16
        Me.GridColumn6.Caption = "Impuesto"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.FieldName = "importe_impuesto"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 17
        Me.GridColumn1.Caption = "Total"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.FieldName = "importe_total"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 18
        Me.GridColumn3.Caption = "Cant. Nueva"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.FieldName = "cantidad_new"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 19
        Me.GridColumn4.Caption = "Saldo"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.FieldName = "saldo"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 20
        Me.GridColumn5.Caption = "ICBPER"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.FieldName = "flag_icbper"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 21
        Me.lbGeneral.Location = New System.Drawing.Point(12, 36)
        Me.lbGeneral.Name = "lbGeneral"
        Me.lbGeneral.Text = "Cliente :"
        Me.busGeneral.Location = New System.Drawing.Point(80, 33)
        Me.busGeneral.Name = "busGeneral"
        Me.busGeneral.Size = New System.Drawing.Size(380, 22)
        Me.GridControl1.Location = New System.Drawing.Point(12, 100)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(700, 445)
        Me.GridControl1.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lbSoles.Location = New System.Drawing.Point(100, 572)
        Me.lbSoles.Name = "lbSoles"
        Me.lbSoles.Text = "S/ 0.00"
        Me.lbSoles.Appearance.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Me.lbSoles.Appearance.Options.UseFont = True
        Me.lbSoles.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.lbDolares.Location = New System.Drawing.Point(360, 572)
        Me.lbDolares.Name = "lbDolares"
        Me.lbDolares.Text = "US$ 0.00"
        Me.lbDolares.Appearance.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Me.lbDolares.Appearance.Options.UseFont = True
        Me.lbDolares.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.DockPanel2.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel2.Name = "DockPanel2"
        Me.DockPanel2.Width = 270
        Me.DockPanel2.Text = "Cliente"
        Me.DockPanel2.Controls.Add(Me.DockPanel2_Container)
        Me.DockPanel2_Container.Name = "DockPanel2_Container"
        Me.peFoto.Dock = System.Windows.Forms.DockStyle.Top
        Me.peFoto.Name = "peFoto"
        Me.peFoto.Height = 160
        Me.VGridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VGridControl1.Name = "VGridControl1"
        Me.DockPanel2_Container.Controls.Add(Me.VGridControl1)
        Me.DockPanel2_Container.Controls.Add(Me.peFoto)
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Name = "DockPanel1"
        Me.UcLetras.Location = New System.Drawing.Point(12, 100)
        Me.UcLetras.Name = "UcLetras"
        Me.UcLetras.Visible = False
        Me.cmdSalir.Location = New System.Drawing.Point(612, 574)
        Me.cmdSalir.Name = "cmdSalir"
        Me.cmdSalir.Size = New System.Drawing.Size(100, 26)
        Me.cmdSalir.Text = "Salir"
        Me.cmdSalir.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.LabelControl13.Location = New System.Drawing.Point(575, 69)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Text = "Dscto. % :"
        Me.txtDscto.Location = New System.Drawing.Point(640, 66)
        Me.txtDscto.Name = "txtDscto"
        Me.txtDscto.Size = New System.Drawing.Size(72, 22)
        Me.btnEditarCliente.Location = New System.Drawing.Point(466, 32)
        Me.btnEditarCliente.Name = "btnEditarCliente"
        Me.btnEditarCliente.Size = New System.Drawing.Size(110, 24)
        Me.btnEditarCliente.Text = "Editar Cliente"
        Me.lbFecha.Location = New System.Drawing.Point(12, 550)
        Me.lbFecha.Name = "lbFecha"
        Me.lbFecha.Text = "Fecha :"
        Me.lbFecha.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.LabelControl1.Location = New System.Drawing.Point(12, 69)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Text = "Tipo N.C. :"
        Me.rgTipoNotaCredito.Location = New System.Drawing.Point(90, 62)
        Me.rgTipoNotaCredito.Name = "rgTipoNotaCredito"
        Me.rgTipoNotaCredito.Size = New System.Drawing.Size(475, 30)
        Me.rgTipoNotaCredito.Properties.Columns = 4
        Me.rgTipoNotaCredito.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Cambio"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Devolución"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "Acreditación"), New DevExpress.XtraEditors.Controls.RadioGroupItem(4, "Igual Padre")})
        Me.rgTipoNotaCredito.EditValue = 1
        Me.popDecimal.Controls.Add(Me.UcDecimal)
        Me.popDecimal.Name = "popDecimal"
        Me.popDecimal.Visible = False
        Me.UcDecimal.Name = "UcDecimal"
        Me.UcDecimal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.UcLetras)
        Me.Controls.Add(Me.lbGeneral)
        Me.Controls.Add(Me.busGeneral)
        Me.Controls.Add(Me.lbSoles)
        Me.Controls.Add(Me.lbDolares)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.LabelControl13)
        Me.Controls.Add(Me.txtDscto)
        Me.Controls.Add(Me.DockPanel2)
        Me.Controls.Add(Me.btnEditarCliente)
        Me.Controls.Add(Me.lbFecha)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.rgTipoNotaCredito)
        Me.Controls.Add(Me.popDecimal)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.UcLetras.BringToFront()
        Me.ClientSize = New System.Drawing.Size(1000, 610)
        Me.Text = "Nota de Crédito"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
