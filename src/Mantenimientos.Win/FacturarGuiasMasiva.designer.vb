Partial Class FacturarGuiasMasiva
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FacturarGuiasMasiva))
        Me.colCodEstado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEstado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.hiloDatos = New System.ComponentModel.BackgroundWorker()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.beProgreso = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.blbFacturarLetras = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btImprimirFT = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btImprimirLE = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.blbCuotas = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btnNuevo = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnExportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.bbiFacturar = New DevExpress.XtraBars.BarButtonItem()
        Me.bbiImprimirFT = New DevExpress.XtraBars.BarButtonItem()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.deFechaFin = New DevExpress.XtraEditors.DateEdit()
        Me.deFechaInicio = New DevExpress.XtraEditors.DateEdit()
        Me.btnBuscar = New DevExpress.XtraEditors.SimpleButton()
        Me.busCliente2 = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.gcPrincipal = New DevExpress.XtraGrid.GridControl()
        Me.gvPrincipal = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkOK = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.Pedido = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.check = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.btnVerCuotas = New DevExpress.XtraEditors.SimpleButton()
        Me.txtFrecuencia = New DevExpress.XtraEditors.TextEdit()
        Me.txtDias = New DevExpress.XtraEditors.TextEdit()
        Me.txtCantidadLetra = New DevExpress.XtraEditors.TextEdit()
        Me.txtImporteInafecto = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPorcPercepcion = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.lblPorcPercepcion = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.txtImportePed = New DevExpress.XtraEditors.TextEdit()
        Me.cboEmpresas = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblImportePed = New DevExpress.XtraEditors.LabelControl()
        Me.btnCliente = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.busCliente = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNumero_documento = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.txtImporteTotal = New DevExpress.XtraEditors.TextEdit()
        Me.cboSeries = New DevExpress.XtraEditors.LookUpEdit()
        Me.txtImporteDescuento = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.txtImporteImpuesto = New DevExpress.XtraEditors.TextEdit()
        Me.lblSerie = New DevExpress.XtraEditors.LabelControl()
        Me.txtImporteNeto = New DevExpress.XtraEditors.TextEdit()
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
        Me.cbFormaPago = New DevExpress.XtraEditors.LookUpEdit()
        Me.SplitContainerControl3 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.gcFactura = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn18 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn15 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn8 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.banSoles = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn9 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn10 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIGVSoles = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIVA_Ecuador_Soles = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn11 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn12 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAcuentaSoles = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.ColAbono_Ecuador_soles = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn13 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.banDolares = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colBIInafecto_Ecuador = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBIAfecto_Ecuador = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn18 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn14 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.ColIGVDolares = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIva_Ecuador_Dolares = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn17 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn16 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAcuentaDolares = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAbono_Ecuador_Dolares = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn19 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand5 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn20 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn21 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn22 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn23 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn24 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn25 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn26 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn27 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.gcLetra = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        Me.GridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn28 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn29 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn30 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn31 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand6 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn32 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand7 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn33 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand8 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn34 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand10 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn35 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn36 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colProyecto_C = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn37 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn38 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand11 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn39 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn40 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn41 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn42 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn43 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.ch = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.deFechaFin.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaFin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl2.SuspendLayout()
        CType(Me.gcPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFrecuencia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDias.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCantidadLetra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImporteInafecto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPorcPercepcion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImportePed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboEmpresas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumero_documento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImporteTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboSeries.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImporteDescuento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImporteImpuesto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImporteNeto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgDocumentoAlmacen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chIncluyeIGV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chAfectaInventario.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObs.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbMovimiento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboMotivo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.busAlmacen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumero.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTipoCambio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbSerie.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaEmision.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaEmision.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbMoneda.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaVencimiento.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaVencimiento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbFormaPago.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl3.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcFactura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcLetra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colCodEstado
        '
        Me.colCodEstado.Caption = "codigo_estado"
        Me.colCodEstado.FieldName = "codigo_estado"
        Me.colCodEstado.Name = "colCodEstado"
        Me.colCodEstado.Width = 95
        '
        'colEstado
        '
        Me.colEstado.Caption = "codigo_estado"
        Me.colEstado.FieldName = "codigo_estado"
        Me.colEstado.Name = "colEstado"
        Me.colEstado.Width = 95
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar3})
        Me.BarManager1.Controller = Me.BarAndDockingController1
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnNuevo, Me.btnExportar, Me.btnSalir, Me.beProgreso, Me.bbiFacturar, Me.blbFacturarLetras, Me.bbiImprimirFT, Me.btImprimirFT, Me.btImprimirLE, Me.blbCuotas})
        Me.BarManager1.MaxItemId = 15
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMarqueeProgressBar1})
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar3
        '
        Me.Bar3.BarAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.Bar3.BarAppearance.Normal.Options.UseFont = True
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.beProgreso), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir), New DevExpress.XtraBars.LinkPersistInfo(Me.blbFacturarLetras), New DevExpress.XtraBars.LinkPersistInfo(Me.btImprimirFT), New DevExpress.XtraBars.LinkPersistInfo(Me.btImprimirLE), New DevExpress.XtraBars.LinkPersistInfo(Me.blbCuotas)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'beProgreso
        '
        Me.beProgreso.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.beProgreso.Edit = Me.RepositoryItemMarqueeProgressBar1
        Me.beProgreso.Id = 8
        Me.beProgreso.Name = "beProgreso"
        Me.beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.beProgreso.Width = 100
        '
        'RepositoryItemMarqueeProgressBar1
        '
        Me.RepositoryItemMarqueeProgressBar1.Name = "RepositoryItemMarqueeProgressBar1"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnSalir.Caption = "Salir"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnSalir.Id = 7
        Me.btnSalir.LargeGlyph = CType(resources.GetObject("btnSalir.LargeGlyph"), System.Drawing.Image)
        Me.btnSalir.Name = "btnSalir"
        '
        'blbFacturarLetras
        '
        Me.blbFacturarLetras.Caption = "Generar Documentos"
        Me.blbFacturarLetras.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.blbFacturarLetras.Id = 10
        Me.blbFacturarLetras.LargeGlyph = My.Resources.Resources.accept
        Me.blbFacturarLetras.Name = "blbFacturarLetras"
        '
        'btImprimirFT
        '
        Me.btImprimirFT.Caption = "Imprimir FT"
        Me.btImprimirFT.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btImprimirFT.Id = 12
        Me.btImprimirFT.LargeGlyph = My.Resources.Resources.printer_accept
        Me.btImprimirFT.Name = "btImprimirFT"
        '
        'btImprimirLE
        '
        Me.btImprimirLE.Caption = "Imprimir LE"
        Me.btImprimirLE.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btImprimirLE.Id = 13
        Me.btImprimirLE.LargeGlyph = My.Resources.Resources.printer_accept
        Me.btImprimirLE.Name = "btImprimirLE"
        '
        'blbCuotas
        '
        Me.blbCuotas.Caption = "Ver Cuotas"
        Me.blbCuotas.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.blbCuotas.Id = 14
        Me.blbCuotas.LargeGlyph = My.Resources.Resources.accept_page2
        Me.blbCuotas.Name = "blbCuotas"
        '
        'BarAndDockingController1
        '
        Me.BarAndDockingController1.LookAndFeel.SkinName = "Blue"
        Me.BarAndDockingController1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BarAndDockingController1.PropertiesBar.AllowLinkLighting = False
        Me.BarAndDockingController1.PropertiesBar.DefaultGlyphSize = New System.Drawing.Size(16, 16)
        Me.BarAndDockingController1.PropertiesBar.DefaultLargeGlyphSize = New System.Drawing.Size(32, 32)
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(1206, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 542)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1206, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 542)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1206, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 542)
        '
        'btnNuevo
        '
        Me.btnNuevo.Caption = "Facturar [F1]"
        Me.btnNuevo.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnNuevo.Id = 0
        Me.btnNuevo.LargeGlyph = CType(resources.GetObject("btnNuevo.LargeGlyph"), System.Drawing.Image)
        Me.btnNuevo.Name = "btnNuevo"
        '
        'btnExportar
        '
        Me.btnExportar.Caption = "Exportar [F4]"
        Me.btnExportar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnExportar.Id = 4
        Me.btnExportar.LargeGlyph = CType(resources.GetObject("btnExportar.LargeGlyph"), System.Drawing.Image)
        Me.btnExportar.Name = "btnExportar"
        '
        'bbiFacturar
        '
        Me.bbiFacturar.Caption = "Facturar"
        Me.bbiFacturar.Id = 9
        Me.bbiFacturar.LargeGlyph = My.Resources.Resources._next
        Me.bbiFacturar.Name = "bbiFacturar"
        '
        'bbiImprimirFT
        '
        Me.bbiImprimirFT.Caption = "Imprimir"
        Me.bbiImprimirFT.Id = 11
        Me.bbiImprimirFT.LargeGlyph = My.Resources.Resources.printer_accept
        Me.bbiImprimirFT.Name = "bbiImprimirFT"
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl1.Controls.Add(Me.LabelControl23)
        Me.GroupControl1.Controls.Add(Me.LabelControl24)
        Me.GroupControl1.Controls.Add(Me.deFechaFin)
        Me.GroupControl1.Controls.Add(Me.deFechaInicio)
        Me.GroupControl1.Controls.Add(Me.btnBuscar)
        Me.GroupControl1.Controls.Add(Me.busCliente2)
        Me.GroupControl1.Controls.Add(Me.LabelControl14)
        Me.GroupControl1.Location = New System.Drawing.Point(-1, 0)
        Me.GroupControl1.LookAndFeel.SkinName = "Blue"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(1208, 38)
        Me.GroupControl1.TabIndex = 8
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl23.Location = New System.Drawing.Point(148, 12)
        Me.LabelControl23.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(16, 15)
        Me.LabelControl23.TabIndex = 237
        Me.LabelControl23.Text = "Al :"
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl24.Location = New System.Drawing.Point(13, 13)
        Me.LabelControl24.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(25, 15)
        Me.LabelControl24.TabIndex = 236
        Me.LabelControl24.Text = "Del :"
        '
        'deFechaFin
        '
        Me.deFechaFin.EditValue = Nothing
        Me.deFechaFin.EnterMoveNextControl = True
        Me.deFechaFin.Location = New System.Drawing.Point(168, 9)
        Me.deFechaFin.Margin = New System.Windows.Forms.Padding(2)
        Me.deFechaFin.Name = "deFechaFin"
        Me.deFechaFin.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deFechaFin.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deFechaFin.Properties.Appearance.Options.UseFont = True
        Me.deFechaFin.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaFin.Properties.AppearanceDisabled.Options.UseFont = True
        Me.deFechaFin.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaFin.Properties.AppearanceDropDown.Options.UseFont = True
        Me.deFechaFin.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaFin.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.deFechaFin.Properties.AppearanceDropDownHeaderHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaFin.Properties.AppearanceDropDownHeaderHighlight.Options.UseFont = True
        Me.deFechaFin.Properties.AppearanceDropDownHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaFin.Properties.AppearanceDropDownHighlight.Options.UseFont = True
        Me.deFechaFin.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaFin.Properties.AppearanceFocused.Options.UseFont = True
        Me.deFechaFin.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaFin.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.deFechaFin.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaFin.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFechaFin.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Vista
        Me.deFechaFin.Properties.LookAndFeel.SkinName = "Blue"
        Me.deFechaFin.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deFechaFin.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.deFechaFin.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.deFechaFin.Size = New System.Drawing.Size(90, 22)
        Me.deFechaFin.TabIndex = 235
        '
        'deFechaInicio
        '
        Me.deFechaInicio.EditValue = Nothing
        Me.deFechaInicio.EnterMoveNextControl = True
        Me.deFechaInicio.Location = New System.Drawing.Point(42, 10)
        Me.deFechaInicio.Margin = New System.Windows.Forms.Padding(2)
        Me.deFechaInicio.Name = "deFechaInicio"
        Me.deFechaInicio.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deFechaInicio.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deFechaInicio.Properties.Appearance.Options.UseFont = True
        Me.deFechaInicio.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaInicio.Properties.AppearanceDisabled.Options.UseFont = True
        Me.deFechaInicio.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaInicio.Properties.AppearanceDropDown.Options.UseFont = True
        Me.deFechaInicio.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaInicio.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.deFechaInicio.Properties.AppearanceDropDownHeaderHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaInicio.Properties.AppearanceDropDownHeaderHighlight.Options.UseFont = True
        Me.deFechaInicio.Properties.AppearanceDropDownHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaInicio.Properties.AppearanceDropDownHighlight.Options.UseFont = True
        Me.deFechaInicio.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaInicio.Properties.AppearanceFocused.Options.UseFont = True
        Me.deFechaInicio.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaInicio.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.deFechaInicio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaInicio.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFechaInicio.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Vista
        Me.deFechaInicio.Properties.LookAndFeel.SkinName = "Blue"
        Me.deFechaInicio.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deFechaInicio.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.deFechaInicio.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.deFechaInicio.Size = New System.Drawing.Size(90, 22)
        Me.deFechaInicio.TabIndex = 234
        '
        'btnBuscar
        '
        Me.btnBuscar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnBuscar.Appearance.Options.UseFont = True
        Me.btnBuscar.Image = CType(resources.GetObject("btnBuscar.Image"), System.Drawing.Image)
        Me.btnBuscar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnBuscar.Location = New System.Drawing.Point(772, 5)
        Me.btnBuscar.LookAndFeel.SkinName = "Blue"
        Me.btnBuscar.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(33, 29)
        Me.btnBuscar.TabIndex = 233
        '
        'busCliente2
        '
        Me.busCliente2.ActivaLimpiarSinBusqueda = False
        Me.busCliente2.Agregar = False
        Me.busCliente2.CargarTodo = True
        Me.busCliente2.Codigo = Nothing
        Me.busCliente2.Descripcion = Nothing
        Me.busCliente2.Editar = False
        Me.busCliente2.Filtro = "a.tipo_persona=1"
        Me.busCliente2.Flag_Masivo = False
        Me.busCliente2.Flag_Sede_Central = False
        Me.busCliente2.Fuente = New System.Drawing.Font("Arial", 9.75!)
        Me.busCliente2.Location = New System.Drawing.Point(320, 10)
        Me.busCliente2.Modulo = TelviZo.BusinessEntities.General.eModulo.Facturacion
        Me.busCliente2.Mostrar_Codigo = False
        Me.busCliente2.Name = "busCliente2"
        Me.busCliente2.Siguiente_Control = True
        Me.busCliente2.Size = New System.Drawing.Size(449, 22)
        Me.busCliente2.TabIndex = 231
        Me.busCliente2.Tabla = Nothing
        Me.busCliente2.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Entidad_SegunAcceso
        Me.busCliente2.VerRegistro = False
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Location = New System.Drawing.Point(269, 13)
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(48, 16)
        Me.LabelControl14.TabIndex = 232
        Me.LabelControl14.Text = "Cliente :"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 39)
        Me.SplitContainerControl1.LookAndFeel.SkinName = "Blue"
        Me.SplitContainerControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.SplitContainerControl2)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SplitContainerControl3)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1206, 506)
        Me.SplitContainerControl1.SplitterPosition = 622
        Me.SplitContainerControl1.TabIndex = 13
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'SplitContainerControl2
        '
        Me.SplitContainerControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl2.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.Panel2
        Me.SplitContainerControl2.Horizontal = False
        Me.SplitContainerControl2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl2.LookAndFeel.SkinName = "Blue"
        Me.SplitContainerControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SplitContainerControl2.Name = "SplitContainerControl2"
        '
        'SplitContainerControl2.Panel1
        '
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.gcPrincipal)
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.LabelControl10)
        Me.SplitContainerControl2.Panel1.Text = "Panel1"
        '
        'SplitContainerControl2.Panel2
        '
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.btnVerCuotas)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.txtFrecuencia)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.txtDias)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.txtCantidadLetra)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.txtImporteInafecto)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.LabelControl27)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.txtPorcPercepcion)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.LabelControl26)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.lblPorcPercepcion)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.LabelControl25)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.txtImportePed)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.cboEmpresas)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.lblImportePed)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.btnCliente)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.LabelControl16)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.LabelControl21)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.LabelControl15)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.busCliente)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.LabelControl17)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.LabelControl13)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.LabelControl18)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.txtNumero_documento)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.LabelControl19)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.txtImporteTotal)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.cboSeries)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.txtImporteDescuento)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.LabelControl11)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.txtImporteImpuesto)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.lblSerie)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.txtImporteNeto)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.rgDocumentoAlmacen)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.LabelControl9)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.chIncluyeIGV)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.chAfectaInventario)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.txtObs)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.LabelControl6)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.cbMovimiento)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.LabelControl12)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.LabelControl5)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.LabelControl20)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.cboMotivo)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.LabelControl3)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.busAlmacen)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.LabelControl7)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.cboVendedor)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.LabelControl4)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.txtNumero)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.txtTipoCambio)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.LabelControl1)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.cbSerie)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.lblAlmacen)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.LabelControl2)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.deFechaEmision)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.busDocumento)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.LabelControl8)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.cbMoneda)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.LabelControl22)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.deFechaVencimiento)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.cbFormaPago)
        Me.SplitContainerControl2.Panel2.Text = "Panel2"
        Me.SplitContainerControl2.Size = New System.Drawing.Size(622, 506)
        Me.SplitContainerControl2.SplitterPosition = 291
        Me.SplitContainerControl2.TabIndex = 16
        Me.SplitContainerControl2.Text = "SplitContainerControl2"
        '
        'gcPrincipal
        '
        Me.gcPrincipal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gcPrincipal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcPrincipal.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.gcPrincipal.Location = New System.Drawing.Point(0, 0)
        Me.gcPrincipal.LookAndFeel.SkinName = "Blue"
        Me.gcPrincipal.LookAndFeel.UseDefaultLookAndFeel = False
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub
End Class
