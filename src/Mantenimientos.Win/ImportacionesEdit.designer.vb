Imports DevExpress.XtraBars

Partial Class ImportacionesEdit
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.colCodEstado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnGuardar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnImprimir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.beProgreso = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnCerrar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.gcResumenCosteo = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTotalRealME = New DevExpress.XtraEditors.TextEdit()
        Me.txtTotalEstimadoME = New DevExpress.XtraEditors.TextEdit()
        Me.txtFactorRealME = New DevExpress.XtraEditors.TextEdit()
        Me.txtFactorEstimadoME = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl()
        Me.txtGastoRealME = New DevExpress.XtraEditors.TextEdit()
        Me.txtGastoReal = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTotalReal = New DevExpress.XtraEditors.TextEdit()
        Me.txtTotalEstimado = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.txtFactorReal = New DevExpress.XtraEditors.TextEdit()
        Me.txtFactorEstimado = New DevExpress.XtraEditors.TextEdit()
        Me.lblPorcentajeProve = New DevExpress.XtraEditors.LabelControl()
        Me.txtGastoEstimadoME = New DevExpress.XtraEditors.TextEdit()
        Me.txtGastoEstimado = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDiferenciaME = New DevExpress.XtraEditors.TextEdit()
        Me.txtTotalRecepcionME = New DevExpress.XtraEditors.TextEdit()
        Me.txtTotalPedidoME = New DevExpress.XtraEditors.TextEdit()
        Me.txtDiferencia = New DevExpress.XtraEditors.TextEdit()
        Me.txtTotalRecepcion = New DevExpress.XtraEditors.TextEdit()
        Me.txtTotalPedido = New DevExpress.XtraEditors.TextEdit()
        Me.lblRecepcion = New DevExpress.XtraEditors.LabelControl()
        Me.lblTotal = New DevExpress.XtraEditors.LabelControl()
        Me.lblDiferencia = New DevExpress.XtraEditors.LabelControl()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.lblTipoCambioDolares = New DevExpress.XtraEditors.LabelControl()
        Me.lblTipoCambioSistema = New DevExpress.XtraEditors.LabelControl()
        Me.txtTipoCambioDolares = New DevExpress.XtraEditors.TextEdit()
        Me.txtTipoCambio = New DevExpress.XtraEditors.TextEdit()
        Me.txtTipoCambioSistema = New DevExpress.XtraEditors.TextEdit()
        Me.lblTipoCambio = New DevExpress.XtraEditors.LabelControl()
        Me.txtMonedaOC = New DevExpress.XtraEditors.TextEdit()
        Me.txtNroFactura = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.deFechaFactura = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNroOrden = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.rgMoneda = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.lblPorcentaje = New DevExpress.XtraEditors.LabelControl()
        Me.lblTipoCosteoImportacion = New DevExpress.XtraEditors.LabelControl()
        Me.rgCosteoImportacion = New DevExpress.XtraEditors.RadioGroup()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.gcOrden = New DevExpress.XtraGrid.GridControl()
        Me.gvOrden = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkOK = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colflag_complementaria = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkComplementaria = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn70 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn71 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn32 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn33 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipoCambio = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipoCambioDolares = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipoCambioSistema = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNroOrdenOrigen = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn69 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn74 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn75 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcOrdenComplementaria = New DevExpress.XtraGrid.GridControl()
        Me.gvOrdenComplementaria = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn54 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn55 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn56 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn57 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn58 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn59 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn60 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn61 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn62 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn72 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn73 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn63 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn64 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn65 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn66 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn67 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn68 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn76 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn77 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnEliminarOrden = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAgregarOrden = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.txtImporteFobDua = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTCDua = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNumeroContenedor = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNumeroHBL = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.cboAgente = New UC_Buscador_Nuevo()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.deFechaCancelacion = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.deFechaNumeracion = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNumeroDua = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.deVemcimeintoAlmacenaje = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.deFechaPuerto = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNumeroImportacion = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.deFechaEmbarque = New DevExpress.XtraEditors.DateEdit()
        Me.txtGlosa = New DevExpress.XtraEditors.TextEdit()
        Me.txtAnio = New DevExpress.XtraEditors.TextEdit()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.btnExportarDetalle = New DevExpress.XtraEditors.SimpleButton()
        Me.gcProductos = New DevExpress.XtraGrid.GridControl()
        Me.gvProductos = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn51 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboUM = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn44 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn52 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTotalME = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTotalMN = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.UC_Buscador_Nuevo1 = New UC_Buscador_Nuevo()
        Me.btnExpotar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnQuitarGasto = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRegistroCompras = New DevExpress.XtraEditors.SimpleButton()
        Me.gcGastos = New DevExpress.XtraGrid.GridControl()
        Me.gvGastos = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboConceptos = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboMoneda = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkOK2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboTipoProrrateo = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn49 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.btnExpotarResultado = New DevExpress.XtraEditors.SimpleButton()
        Me.gcResultado = New DevExpress.XtraGrid.GridControl()
        Me.gvResultado = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.documento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn53 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn34 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalValorizado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPUResultadoSoles = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPUResultadoDolares = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostoUnitResultado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn50 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn78 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn79 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.lblMensaje = New DevExpress.XtraEditors.LabelControl()
        Me.btnExportarPE = New DevExpress.XtraEditors.SimpleButton()
        Me.gcParteEntrada = New DevExpress.XtraGrid.GridControl()
        Me.gvParteEntrada = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn35 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn36 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn37 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn38 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn39 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn40 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn41 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn42 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn43 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn45 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn46 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn47 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn48 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnRecalcular = New DevExpress.XtraEditors.SimpleButton()
        Me.DT_Contabilidad1 = New Reportes.Win.DT_Contabilidad()
        Me.bwCalcularCostos = New System.ComponentModel.BackgroundWorker()
        Me.tmCalculoCosto = New System.Windows.Forms.Timer(Me.components)
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.gcResumenCosteo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcResumenCosteo.SuspendLayout()
        CType(Me.txtTotalRealME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalEstimadoME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFactorRealME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFactorEstimadoME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGastoRealME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGastoReal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalReal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalEstimado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFactorReal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFactorEstimado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGastoEstimadoME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGastoEstimado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDiferenciaME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalRecepcionME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalPedidoME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDiferencia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalRecepcion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalPedido.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.txtTipoCambioDolares.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTipoCambio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTipoCambioSistema.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonedaOC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNroFactura.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaFactura.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaFactura.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNroOrden.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.rgMoneda.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.rgCosteoImportacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.gcOrden, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvOrden, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkComplementaria, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcOrdenComplementaria, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvOrdenComplementaria, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.txtImporteFobDua.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTCDua.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumeroContenedor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumeroHBL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaCancelacion.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaCancelacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaNumeracion.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaNumeracion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumeroDua.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.deVemcimeintoAlmacenaje.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deVemcimeintoAlmacenaje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaPuerto.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaPuerto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumeroImportacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaEmbarque.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaEmbarque.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGlosa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAnio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.gcProductos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvProductos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboUM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.txtTotalME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalMN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcGastos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvGastos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboConceptos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboMoneda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOK2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTipoProrrateo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.gcResultado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvResultado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.gcParteEntrada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvParteEntrada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DT_Contabilidad1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colCodEstado
        '
        Me.colCodEstado.Caption = "codigo_estado"
        Me.colCodEstado.FieldName = "codigo_estado"
        Me.colCodEstado.Name = "colCodEstado"
        Me.colCodEstado.Width = 95
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar3, Me.Bar1})
        Me.BarManager1.Controller = Me.BarAndDockingController1
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnGuardar, Me.btnSalir, Me.btnImprimir, Me.BarStaticItem1, Me.beProgreso, Me.btnCerrar})
        Me.BarManager1.MainMenu = Me.Bar1
        Me.BarManager1.MaxItemId = 9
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
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnGuardar, True), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnImprimir, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.beProgreso), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir), New DevExpress.XtraBars.LinkPersistInfo(Me.btnCerrar, True)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DisableClose = True
        Me.Bar3.OptionsBar.DisableCustomization = True
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnGuardar
        '
        Me.btnGuardar.Caption = "Guardar"
        Me.btnGuardar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnGuardar.Id = 2
        Me.btnGuardar.LargeGlyph = Global.Mantenimientos.Win.My.Resources.Resources.accept1
        Me.btnGuardar.Name = "btnGuardar"
        '
        'btnImprimir
        '
        Me.btnImprimir.Caption = "Imprimir"
        Me.btnImprimir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnImprimir.Id = 4
        Me.btnImprimir.LargeGlyph = Global.Mantenimientos.Win.My.Resources.Resources.printer
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'beProgreso
        '
        Me.beProgreso.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.beProgreso.Caption = "BarEditItem1"
        Me.beProgreso.Edit = Me.RepositoryItemMarqueeProgressBar1
        Me.beProgreso.Id = 7
        Me.beProgreso.Name = "beProgreso"
        Me.beProgreso.Width = 239
        '
        'RepositoryItemMarqueeProgressBar1
        '
        Me.RepositoryItemMarqueeProgressBar1.Name = "RepositoryItemMarqueeProgressBar1"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnSalir.Caption = "Salir"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnSalir.Id = 3
        Me.btnSalir.LargeGlyph = Global.Mantenimientos.Win.My.Resources.Resources._next
        Me.btnSalir.Name = "btnSalir"
        '
        'btnCerrar
        '
        Me.btnCerrar.Caption = "Cerrar"
        Me.btnCerrar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnCerrar.Id = 8
        Me.btnCerrar.LargeGlyph = Global.Mantenimientos.Win.My.Resources.Resources.workflow1
        Me.btnCerrar.Name = "btnCerrar"
        '
        'Bar1
        '
        Me.Bar1.BarName = "Custom 3"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.FloatLocation = New System.Drawing.Point(699, 144)
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarStaticItem1, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.RotateWhenVertical = False
        Me.Bar1.Text = "Custom 3"
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Caption = "IMPORTACIONES"
        Me.BarStaticItem1.Glyph = Global.Mantenimientos.Win.My.Resources.Resources.green_button
        Me.BarStaticItem1.Id = 5
        Me.BarStaticItem1.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.BarStaticItem1.ItemAppearance.Normal.Options.UseFont = True
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BarAndDockingController1
        '
        Me.BarAndDockingController1.LookAndFeel.SkinName = "Black"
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
        Me.barDockControlTop.Size = New System.Drawing.Size(1103, 30)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 694)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1103, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 30)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 664)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1103, 30)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 664)
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.XtraTabControl1.Appearance.Options.UseFont = True
        Me.XtraTabControl1.Appearance.Options.UseTextOptions = True
        Me.XtraTabControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.Header.Options.UseTextOptions = True
        Me.XtraTabControl1.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.XtraTabControl1.BorderStylePage = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 30)
        Me.XtraTabControl1.LookAndFeel.SkinName = "Office 2010 Silver"
        Me.XtraTabControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1103, 664)
        Me.XtraTabControl1.TabIndex = 4
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage4})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.gcResumenCosteo)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl5)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl3)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl4)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl2)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1097, 635)
        Me.XtraTabPage1.Text = "EMBARQUE"
        '
        'gcResumenCosteo
        '
        Me.gcResumenCosteo.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gcResumenCosteo.AppearanceCaption.Options.UseFont = True
        Me.gcResumenCosteo.Controls.Add(Me.LabelControl31)
        Me.gcResumenCosteo.Controls.Add(Me.txtTotalRealME)
        Me.gcResumenCosteo.Controls.Add(Me.txtTotalEstimadoME)
        Me.gcResumenCosteo.Controls.Add(Me.txtFactorRealME)
        Me.gcResumenCosteo.Controls.Add(Me.txtFactorEstimadoME)
        Me.gcResumenCosteo.Controls.Add(Me.LabelControl32)
        Me.gcResumenCosteo.Controls.Add(Me.txtGastoRealME)
        Me.gcResumenCosteo.Controls.Add(Me.txtGastoReal)
        Me.gcResumenCosteo.Controls.Add(Me.LabelControl33)
        Me.gcResumenCosteo.Controls.Add(Me.LabelControl30)
        Me.gcResumenCosteo.Controls.Add(Me.txtTotalReal)
        Me.gcResumenCosteo.Controls.Add(Me.txtTotalEstimado)
        Me.gcResumenCosteo.Controls.Add(Me.LabelControl29)
        Me.gcResumenCosteo.Controls.Add(Me.LabelControl27)
        Me.gcResumenCosteo.Controls.Add(Me.LabelControl28)
        Me.gcResumenCosteo.Controls.Add(Me.txtFactorReal)
        Me.gcResumenCosteo.Controls.Add(Me.txtFactorEstimado)
        Me.gcResumenCosteo.Controls.Add(Me.lblPorcentajeProve)
        Me.gcResumenCosteo.Controls.Add(Me.txtGastoEstimadoME)
        Me.gcResumenCosteo.Controls.Add(Me.txtGastoEstimado)
        Me.gcResumenCosteo.Controls.Add(Me.LabelControl26)
        Me.gcResumenCosteo.Controls.Add(Me.LabelControl24)
        Me.gcResumenCosteo.Controls.Add(Me.LabelControl25)
        Me.gcResumenCosteo.Controls.Add(Me.txtDiferenciaME)
        Me.gcResumenCosteo.Controls.Add(Me.txtTotalRecepcionME)
        Me.gcResumenCosteo.Controls.Add(Me.txtTotalPedidoME)
        Me.gcResumenCosteo.Controls.Add(Me.txtDiferencia)
        Me.gcResumenCosteo.Controls.Add(Me.txtTotalRecepcion)
        Me.gcResumenCosteo.Controls.Add(Me.txtTotalPedido)
        Me.gcResumenCosteo.Controls.Add(Me.lblRecepcion)
        Me.gcResumenCosteo.Controls.Add(Me.lblTotal)
        Me.gcResumenCosteo.Controls.Add(Me.lblDiferencia)
        Me.gcResumenCosteo.Controls.Add(Me.Label1)
        Me.gcResumenCosteo.Location = New System.Drawing.Point(424, 364)
        Me.gcResumenCosteo.LookAndFeel.SkinName = "Blue"
        Me.gcResumenCosteo.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcResumenCosteo.Name = "gcResumenCosteo"
        Me.gcResumenCosteo.Size = New System.Drawing.Size(256, 269)
        Me.gcResumenCosteo.TabIndex = 6
        Me.gcResumenCosteo.Text = "Resumen Importe"
        Me.gcResumenCosteo.Visible = False
        '
        'LabelControl31
        '
        Me.LabelControl31.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl31.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl31.Location = New System.Drawing.Point(68, 250)
        Me.LabelControl31.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(36, 14)
        Me.LabelControl31.TabIndex = 555753
        Me.LabelControl31.Text = "Total :"
        '
        'txtTotalRealME
        '
        Me.txtTotalRealME.EditValue = "0"
        Me.txtTotalRealME.Location = New System.Drawing.Point(179, 246)
        Me.txtTotalRealME.MenuManager = Me.BarManager1
        Me.txtTotalRealME.Name = "txtTotalRealME"
        Me.txtTotalRealME.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTotalRealME.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalRealME.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTotalRealME.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTotalRealME.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotalRealME.Properties.DisplayFormat.FormatString = "{0:0.##}"
        Me.txtTotalRealME.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTotalRealME.Properties.Mask.EditMask = "n2"
        Me.txtTotalRealME.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtTotalRealME.Properties.ReadOnly = True
        Me.txtTotalRealME.Size = New System.Drawing.Size(72, 20)
        Me.txtTotalRealME.TabIndex = 555752
        '
        'txtTotalEstimadoME
        '
        Me.txtTotalEstimadoME.EditValue = "0"
        Me.txtTotalEstimadoME.Location = New System.Drawing.Point(180, 165)
        Me.txtTotalEstimadoME.MenuManager = Me.BarManager1
        Me.txtTotalEstimadoME.Name = "txtTotalEstimadoME"
        Me.txtTotalEstimadoME.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTotalEstimadoME.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalEstimadoME.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTotalEstimadoME.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTotalEstimadoME.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotalEstimadoME.Properties.DisplayFormat.FormatString = "{0:0.##}"
        Me.txtTotalEstimadoME.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTotalEstimadoME.Properties.EditFormat.FormatString = "n2"
        Me.txtTotalEstimadoME.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTotalEstimadoME.Properties.Mask.EditMask = "n2"
        Me.txtTotalEstimadoME.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtTotalEstimadoME.Properties.ReadOnly = True
        Me.txtTotalEstimadoME.Size = New System.Drawing.Size(72, 20)
        Me.txtTotalEstimadoME.TabIndex = 555751
        '
        'txtFactorRealME
        '
        Me.txtFactorRealME.EditValue = "0"
        Me.txtFactorRealME.Location = New System.Drawing.Point(179, 226)
        Me.txtFactorRealME.MenuManager = Me.BarManager1
        Me.txtFactorRealME.Name = "txtFactorRealME"
        Me.txtFactorRealME.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtFactorRealME.Properties.Appearance.Options.UseBackColor = True
        Me.txtFactorRealME.Properties.Appearance.Options.UseTextOptions = True
        Me.txtFactorRealME.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtFactorRealME.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFactorRealME.Properties.DisplayFormat.FormatString = "{0:0.##}"
        Me.txtFactorRealME.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtFactorRealME.Properties.Mask.EditMask = "n2"
        Me.txtFactorRealME.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtFactorRealME.Properties.ReadOnly = True
        Me.txtFactorRealME.Size = New System.Drawing.Size(72, 20)
        Me.txtFactorRealME.TabIndex = 555750
        '
        'txtFactorEstimadoME
        '
        Me.txtFactorEstimadoME.EditValue = "0"
        Me.txtFactorEstimadoME.Location = New System.Drawing.Point(180, 145)
        Me.txtFactorEstimadoME.MenuManager = Me.BarManager1
        Me.txtFactorEstimadoME.Name = "txtFactorEstimadoME"
        Me.txtFactorEstimadoME.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtFactorEstimadoME.Properties.Appearance.Options.UseBackColor = True
        Me.txtFactorEstimadoME.Properties.Appearance.Options.UseTextOptions = True
        Me.txtFactorEstimadoME.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtFactorEstimadoME.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFactorEstimadoME.Properties.DisplayFormat.FormatString = "{0:0.##}"
        Me.txtFactorEstimadoME.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtFactorEstimadoME.Properties.EditFormat.FormatString = "n2"
        Me.txtFactorEstimadoME.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtFactorEstimadoME.Properties.Mask.EditMask = "n2"
        Me.txtFactorEstimadoME.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtFactorEstimadoME.Properties.ReadOnly = True
        Me.txtFactorEstimadoME.Size = New System.Drawing.Size(72, 20)
        Me.txtFactorEstimadoME.TabIndex = 555749
        '
        'LabelControl32
        '
        Me.LabelControl32.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl32.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl32.Location = New System.Drawing.Point(5, 228)
        Me.LabelControl32.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(99, 14)
        Me.LabelControl32.TabIndex = 555748
        Me.LabelControl32.Text = "Factor Resultado :"
        '
        'txtGastoRealME
        '
        Me.txtGastoRealME.EditValue = "0"
        Me.txtGastoRealME.Location = New System.Drawing.Point(179, 205)
        Me.txtGastoRealME.MenuManager = Me.BarManager1
        Me.txtGastoRealME.Name = "txtGastoRealME"
        Me.txtGastoRealME.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtGastoRealME.Properties.Appearance.Options.UseBackColor = True
        Me.txtGastoRealME.Properties.Appearance.Options.UseTextOptions = True
        Me.txtGastoRealME.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtGastoRealME.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtGastoRealME.Properties.DisplayFormat.FormatString = "{0:0.##}"
        Me.txtGastoRealME.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtGastoRealME.Properties.Mask.EditMask = "n2"
        Me.txtGastoRealME.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtGastoRealME.Properties.ReadOnly = True
        Me.txtGastoRealME.Size = New System.Drawing.Size(72, 20)
        Me.txtGastoRealME.TabIndex = 555747
        '
        'txtGastoReal
        '
        Me.txtGastoReal.EditValue = "0"
        Me.txtGastoReal.Location = New System.Drawing.Point(106, 205)
        Me.txtGastoReal.MenuManager = Me.BarManager1
        Me.txtGastoReal.Name = "txtGastoReal"
        Me.txtGastoReal.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtGastoReal.Properties.Appearance.Options.UseBackColor = True
        Me.txtGastoReal.Properties.Appearance.Options.UseTextOptions = True
        Me.txtGastoReal.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtGastoReal.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtGastoReal.Properties.DisplayFormat.FormatString = "{0:0.##}"
        Me.txtGastoReal.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtGastoReal.Properties.Mask.EditMask = "n2"
        Me.txtGastoReal.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtGastoReal.Properties.ReadOnly = True
        Me.txtGastoReal.Size = New System.Drawing.Size(72, 20)
        Me.txtGastoReal.TabIndex = 555746
        '
        'LabelControl33
        '
        Me.LabelControl33.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.LabelControl33.Location = New System.Drawing.Point(64, 207)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(39, 14)
        Me.LabelControl33.TabIndex = 555745
        Me.LabelControl33.Text = "Gasto :"
        '
        'LabelControl30
        '
        Me.LabelControl30.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl30.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl30.Location = New System.Drawing.Point(50, 169)
        Me.LabelControl30.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
