' The form's first designer code is lost; this lays out plainly the controls its code uses.
Partial Class CierreCaja

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.txtEfectivo_D = New DevExpress.XtraEditors.LabelControl()
        Me.txtSaldoCajaChica = New DevExpress.XtraEditors.LabelControl()
        Me.txtFondoCaja = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController()
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnExportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.btnCambioMoneda = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.cmdSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBuscar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnImprimir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.check = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.lbEfectivo_S = New DevExpress.XtraEditors.LabelControl()
        Me.lbNoEfectivo_D = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.lbNoEfectivo_S = New DevExpress.XtraEditors.LabelControl()
        Me.lbEfectivo_D = New DevExpress.XtraEditors.LabelControl()
        Me.cbCaja = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.btnAbrirGaveta = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnGrabar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.lbTotal_S = New DevExpress.XtraEditors.LabelControl()
        Me.lbTtotal = New DevExpress.XtraEditors.LabelControl()
        Me.lbComentario = New DevExpress.XtraEditors.LabelControl()
        Me.deFechaFin = New DevExpress.XtraEditors.DateEdit()
        Me.deFechaInicio = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorker2 = New System.ComponentModel.BackgroundWorker()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.GridSplitContainer1 = New DevExpress.XtraGrid.GridSplitContainer()
        Me.btnCerrarDeposito = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.txtEfectivo_S = New DevExpress.XtraEditors.LabelControl()
        Me.txtTotalFinal = New DevExpress.XtraEditors.LabelControl()
        Me.txtTotalNoEfectivo1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtVentasOtros = New DevExpress.XtraEditors.LabelControl()
        Me.txtVentasTarjetas = New DevExpress.XtraEditors.LabelControl()
        Me.txtTotalEfectivo2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTotalEfectivo1 = New DevExpress.XtraEditors.LabelControl()
        Me.SuspendLayout()
        Me.BarManager1.Form = Me
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2})
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnSalir, Me.btnExportar, Me.BarStaticItem1, Me.btnCambioMoneda, Me.btnBuscar, Me.btnImprimir, Me.btnAbrirGaveta, Me.btnGrabar, Me.BarEditItem1, Me.btnCerrarDeposito})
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
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnCambioMoneda), New DevExpress.XtraBars.LinkPersistInfo(Me.btnBuscar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImprimir), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAbrirGaveta), New DevExpress.XtraBars.LinkPersistInfo(Me.btnGrabar), New DevExpress.XtraBars.LinkPersistInfo(Me.BarEditItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.btnCerrarDeposito)})
        Me.Bar2.Text = "Bar2"
        Me.btnSalir.Caption = "Salir"
        Me.btnExportar.Caption = "Exportar"
        Me.BarStaticItem1.Caption = "Static Item1"
        Me.btnCambioMoneda.Caption = "Cambio Moneda"
        Me.btnBuscar.Caption = "Buscar"
        Me.btnImprimir.Caption = "Imprimir"
        Me.btnAbrirGaveta.Caption = "Abrir Gaveta"
        Me.btnGrabar.Caption = "Grabar"
        Me.BarEditItem1.Caption = "Edit Item1"
        Me.btnCerrarDeposito.Caption = "Cerrar Deposito"
        Me.GridControl1.MainView = Me.GridView2
        Me.GridView2.GridControl = Me.GridControl1
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.check, Me.RepositoryItemMarqueeProgressBar1})
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4})
        Me.GridColumn1.Caption = "Codigo"
        Me.GridColumn1.FieldName = "codigo_forma_pagoventa"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn2.Caption = "Forma de Pago"
        Me.GridColumn2.FieldName = "forma_pagoventa"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn3.Caption = "Importe S/"
        Me.GridColumn3.FieldName = "imp_s"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn4.Caption = "Importe US$"
        Me.GridColumn4.FieldName = "imp_d"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        Me.txtEfectivo_D.Location = New System.Drawing.Point(270, 105)
        Me.txtEfectivo_D.Name = "txtEfectivo_D"
        Me.txtEfectivo_D.Size = New System.Drawing.Size(110, 22)
        Me.txtEfectivo_D.Text = "0.00"
        Me.txtSaldoCajaChica.Location = New System.Drawing.Point(650, 230)
        Me.txtSaldoCajaChica.Name = "txtSaldoCajaChica"
        Me.txtSaldoCajaChica.Size = New System.Drawing.Size(120, 22)
        Me.txtSaldoCajaChica.Text = "0.00"
        Me.txtFondoCaja.Location = New System.Drawing.Point(270, 130)
        Me.txtFondoCaja.Name = "txtFondoCaja"
        Me.txtFondoCaja.Size = New System.Drawing.Size(110, 22)
        Me.txtFondoCaja.Text = "0.00"
        Me.PictureEdit1.Location = New System.Drawing.Point(12, 600)
        Me.PictureEdit1.Visible = False
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl16.Location = New System.Drawing.Point(400, 255)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl16.Text = "Total Final"
        Me.LabelControl17.Location = New System.Drawing.Point(12, 290)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(400, 22)
        Me.LabelControl17.Text = "Pagos del Dia por Forma de Pago"
        Me.GroupControl1.Location = New System.Drawing.Point(12, 600)
        Me.GroupControl1.Visible = False
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(240, 22)
        Me.cmdSalir.Location = New System.Drawing.Point(12, 600)
        Me.cmdSalir.Visible = False
        Me.cmdSalir.Name = "cmdSalir"
        Me.cmdSalir.Size = New System.Drawing.Size(240, 22)
        Me.cmdSalir.Text = "Salir"
        Me.LabelControl4.Location = New System.Drawing.Point(12, 105)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(250, 22)
        Me.LabelControl4.Text = "Ventas en Efectivo US$"
        Me.lbEfectivo_S.Location = New System.Drawing.Point(650, 80)
        Me.lbEfectivo_S.Name = "lbEfectivo_S"
        Me.lbEfectivo_S.Size = New System.Drawing.Size(120, 22)
        Me.lbEfectivo_S.Text = "0.00"
        Me.lbNoEfectivo_D.Location = New System.Drawing.Point(650, 155)
        Me.lbNoEfectivo_D.Name = "lbNoEfectivo_D"
        Me.lbNoEfectivo_D.Size = New System.Drawing.Size(120, 22)
        Me.lbNoEfectivo_D.Text = "0.00"
        Me.LabelControl7.Location = New System.Drawing.Point(12, 180)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(250, 22)
        Me.LabelControl7.Text = "Ventas con Tarjeta"
        Me.lbNoEfectivo_S.Location = New System.Drawing.Point(650, 130)
        Me.lbNoEfectivo_S.Name = "lbNoEfectivo_S"
        Me.lbNoEfectivo_S.Size = New System.Drawing.Size(120, 22)
        Me.lbNoEfectivo_S.Text = "0.00"
        Me.lbEfectivo_D.Location = New System.Drawing.Point(650, 105)
        Me.lbEfectivo_D.Name = "lbEfectivo_D"
        Me.lbEfectivo_D.Size = New System.Drawing.Size(120, 22)
        Me.lbEfectivo_D.Text = "0.00"
        Me.cbCaja.Location = New System.Drawing.Point(100, 40)
        Me.cbCaja.Name = "cbCaja"
        Me.cbCaja.Size = New System.Drawing.Size(300, 22)
        Me.cbCaja.Properties.ValueMember = "indice"
        Me.cbCaja.Properties.DisplayMember = "descripcion"
        Me.LabelControl2.Location = New System.Drawing.Point(420, 40)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(60, 22)
        Me.LabelControl2.Text = "Fecha"
        Me.lbTotal_S.Location = New System.Drawing.Point(650, 180)
        Me.lbTotal_S.Name = "lbTotal_S"
        Me.lbTotal_S.Size = New System.Drawing.Size(120, 22)
        Me.lbTotal_S.Text = "0.00"
        Me.lbTtotal.Location = New System.Drawing.Point(400, 180)
        Me.lbTtotal.Name = "lbTtotal"
        Me.lbTtotal.Size = New System.Drawing.Size(240, 22)
        Me.lbTtotal.Text = "Total"
        Me.lbComentario.Location = New System.Drawing.Point(12, 600)
        Me.lbComentario.Visible = False
        Me.lbComentario.Name = "lbComentario"
        Me.lbComentario.Size = New System.Drawing.Size(240, 22)
        Me.lbComentario.Text = ""
        Me.deFechaFin.Location = New System.Drawing.Point(640, 40)
        Me.deFechaFin.Visible = False
        Me.deFechaFin.Name = "deFechaFin"
        Me.deFechaFin.Size = New System.Drawing.Size(130, 22)
        Me.deFechaInicio.Location = New System.Drawing.Point(490, 40)
        Me.deFechaInicio.Name = "deFechaInicio"
        Me.deFechaInicio.Size = New System.Drawing.Size(140, 22)
        Me.LabelControl1.Location = New System.Drawing.Point(12, 40)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(80, 22)
        Me.LabelControl1.Text = "Caja"
        Me.LabelControl8.Location = New System.Drawing.Point(12, 205)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(250, 22)
        Me.LabelControl8.Text = "Otras Formas de Pago"
        Me.LabelControl3.Location = New System.Drawing.Point(12, 80)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(250, 22)
        Me.LabelControl3.Text = "Ventas en Efectivo S/"
        Me.LabelControl15.Location = New System.Drawing.Point(400, 230)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl15.Text = "Saldo de Caja Chica"
        Me.LabelControl14.Location = New System.Drawing.Point(400, 205)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl14.Text = "Total Efectivo"
        Me.LabelControl13.Location = New System.Drawing.Point(400, 155)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl13.Text = "No Efectivo US$"
        Me.LabelControl12.Location = New System.Drawing.Point(400, 130)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl12.Text = "No Efectivo S/"
        Me.LabelControl11.Location = New System.Drawing.Point(400, 105)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl11.Text = "Efectivo US$"
        Me.LabelControl10.Location = New System.Drawing.Point(400, 80)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl10.Text = "Efectivo S/"
        Me.LabelControl9.Location = New System.Drawing.Point(12, 230)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(250, 22)
        Me.LabelControl9.Text = "Total No Efectivo"
        Me.LabelControl6.Location = New System.Drawing.Point(12, 155)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(250, 22)
        Me.LabelControl6.Text = "Total Efectivo (Ventas + Fondo + Ingresos)"
        Me.LabelControl5.Location = New System.Drawing.Point(12, 130)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(250, 22)
        Me.LabelControl5.Text = "Fondo de Caja"
        Me.GroupControl2.Location = New System.Drawing.Point(12, 600)
        Me.GroupControl2.Visible = False
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(240, 22)
        Me.txtEfectivo_S.Location = New System.Drawing.Point(270, 80)
        Me.txtEfectivo_S.Name = "txtEfectivo_S"
        Me.txtEfectivo_S.Size = New System.Drawing.Size(110, 22)
        Me.txtEfectivo_S.Text = "0.00"
        Me.txtTotalFinal.Location = New System.Drawing.Point(650, 255)
        Me.txtTotalFinal.Name = "txtTotalFinal"
        Me.txtTotalFinal.Size = New System.Drawing.Size(120, 22)
        Me.txtTotalFinal.Text = "0.00"
        Me.txtTotalNoEfectivo1.Location = New System.Drawing.Point(270, 230)
        Me.txtTotalNoEfectivo1.Name = "txtTotalNoEfectivo1"
        Me.txtTotalNoEfectivo1.Size = New System.Drawing.Size(110, 22)
        Me.txtTotalNoEfectivo1.Text = "0.00"
        Me.txtVentasOtros.Location = New System.Drawing.Point(270, 205)
        Me.txtVentasOtros.Name = "txtVentasOtros"
        Me.txtVentasOtros.Size = New System.Drawing.Size(110, 22)
        Me.txtVentasOtros.Text = "0.00"
        Me.txtVentasTarjetas.Location = New System.Drawing.Point(270, 180)
        Me.txtVentasTarjetas.Name = "txtVentasTarjetas"
        Me.txtVentasTarjetas.Size = New System.Drawing.Size(110, 22)
        Me.txtVentasTarjetas.Text = "0.00"
        Me.txtTotalEfectivo2.Location = New System.Drawing.Point(650, 205)
        Me.txtTotalEfectivo2.Name = "txtTotalEfectivo2"
        Me.txtTotalEfectivo2.Size = New System.Drawing.Size(120, 22)
        Me.txtTotalEfectivo2.Text = "0.00"
        Me.txtTotalEfectivo1.Location = New System.Drawing.Point(270, 155)
        Me.txtTotalEfectivo1.Name = "txtTotalEfectivo1"
        Me.txtTotalEfectivo1.Size = New System.Drawing.Size(110, 22)
        Me.txtTotalEfectivo1.Text = "0.00"
        Me.GridControl1.Location = New System.Drawing.Point(12, 315)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(760, 300)
        Me.GridSplitContainer1.Location = New System.Drawing.Point(12, 600)
        Me.GridSplitContainer1.Visible = False
        Me.GridSplitContainer1.Name = "GridSplitContainer1"
        Me.GridSplitContainer1.Size = New System.Drawing.Size(240, 22)
        Me.Controls.Add(Me.txtEfectivo_D)
        Me.Controls.Add(Me.txtSaldoCajaChica)
        Me.Controls.Add(Me.txtFondoCaja)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.LabelControl16)
        Me.Controls.Add(Me.LabelControl17)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.lbEfectivo_S)
        Me.Controls.Add(Me.lbNoEfectivo_D)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.lbNoEfectivo_S)
        Me.Controls.Add(Me.lbEfectivo_D)
        Me.Controls.Add(Me.cbCaja)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.lbTotal_S)
        Me.Controls.Add(Me.lbTtotal)
        Me.Controls.Add(Me.lbComentario)
        Me.Controls.Add(Me.deFechaFin)
        Me.Controls.Add(Me.deFechaInicio)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl15)
        Me.Controls.Add(Me.LabelControl14)
        Me.Controls.Add(Me.LabelControl13)
        Me.Controls.Add(Me.LabelControl12)
        Me.Controls.Add(Me.LabelControl11)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GridSplitContainer1)
        Me.Controls.Add(Me.txtEfectivo_S)
        Me.Controls.Add(Me.txtTotalFinal)
        Me.Controls.Add(Me.txtTotalNoEfectivo1)
        Me.Controls.Add(Me.txtVentasOtros)
        Me.Controls.Add(Me.txtVentasTarjetas)
        Me.Controls.Add(Me.txtTotalEfectivo2)
        Me.Controls.Add(Me.txtTotalEfectivo1)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.ClientSize = New System.Drawing.Size(784, 630)
        Me.Name = "CierreCaja"
        Me.Text = "Cierre Caja"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
