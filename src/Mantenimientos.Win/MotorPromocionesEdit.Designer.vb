Partial Class MotorPromocionesEdit
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.chkTipoProductoActivo = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnGuardar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDescripcion = New DevExpress.XtraEditors.TextEdit()
        Me.deFechaInicio = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.deFechaFin = New DevExpress.XtraEditors.DateEdit()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.pageGeneral = New DevExpress.XtraTab.XtraTabPage()
        Me.chkActivo = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.cbTipoPromocion = New DevExpress.XtraEditors.LookUpEdit()
        Me.pageParametros = New DevExpress.XtraTab.XtraTabPage()
        Me.chkReferencial = New DevExpress.XtraEditors.CheckEdit()
        Me.gcFormaPago = New DevExpress.XtraGrid.GridControl()
        Me.gvFormaPago = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn62 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn63 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn64 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.lblcodigo = New DevExpress.XtraEditors.LabelControl()
        Me.txtCodigoValeGenerico = New DevExpress.XtraEditors.TextEdit()
        Me.chkFlagValeAutomatico = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFlagValeGenerico = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFlagGrupo = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFlagProductoGratis = New DevExpress.XtraEditors.CheckEdit()
        Me.chkListaProductos2 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFlagCategorias2 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFlag2doProducto = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFlagManual = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFlagCombos = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFlagListaPrecio = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFlagPrecioOferta = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFlagGlobal = New DevExpress.XtraEditors.CheckEdit()
        Me.rbBlancaTipoCompra = New System.Windows.Forms.RadioButton()
        Me.rbNegraTipoCompra = New System.Windows.Forms.RadioButton()
        Me.chkFlagConvenios = New DevExpress.XtraEditors.CheckEdit()
        Me.rbBlanca = New System.Windows.Forms.RadioButton()
        Me.rbNegra = New System.Windows.Forms.RadioButton()
        Me.chkListaProductos = New DevExpress.XtraEditors.CheckEdit()
        Me.gcTipoProducto = New DevExpress.XtraGrid.GridControl()
        Me.gvTipoProducto = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcTemporadas = New DevExpress.XtraGrid.GridControl()
        Me.gvTemporadas = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkTemporadaActivo = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkEstadoCat = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.chkFlagTipoProducto = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFlagMarca = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFlagAcumulaPuntos = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFlagDNI = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFlagTemporadas = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFlagCategorias = New DevExpress.XtraEditors.CheckEdit()
        Me.pageSucursal = New DevExpress.XtraTab.XtraTabPage()
        Me.gcSucursal = New DevExpress.XtraGrid.GridControl()
        Me.gvSucursal = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkSucursalActivo = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.pageCategoriaLinea = New DevExpress.XtraTab.XtraTabPage()
        Me.gcLinea = New DevExpress.XtraGrid.GridControl()
        Me.gvLinea = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkLineaActivo = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.EstadoLinea = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkEstadoLinea = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcCategoria = New DevExpress.XtraGrid.GridControl()
        Me.gvCategoria = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkCategoriaActivo = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.EstadoCat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkEstadoCategoria = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.pageDNI = New DevExpress.XtraTab.XtraTabPage()
        Me.gcDNI = New DevExpress.XtraGrid.GridControl()
        Me.gvDNI = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkDNISel = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtDNI = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn33 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn34 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btnDNISeleccionar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDNIExportar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDNIImportar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDNIEliminar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDNIAgregar = New DevExpress.XtraEditors.SimpleButton()
        Me.pageMarca = New DevExpress.XtraTab.XtraTabPage()
        Me.gcListaMarcas = New DevExpress.XtraGrid.GridControl()
        Me.gvListaMarcas = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkListaMarcaActivo = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.pageListaProductos = New DevExpress.XtraTab.XtraTabPage()
        Me.gcListaProductos = New DevExpress.XtraGrid.GridControl()
        Me.gvListaProductos = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkListaProductosActivo = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtCodigoProducto = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn35 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn65 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.btnProductoSeleccionar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnProductoExportar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnProductoImportar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnProductoEliminar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnProductoAgregar = New DevExpress.XtraEditors.SimpleButton()
        Me.pageListaNegra = New DevExpress.XtraTab.XtraTabPage()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.gcListaNegraProductos = New DevExpress.XtraGrid.GridControl()
        Me.gvListaNegraProductos = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkListaNegraProductosActivo = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.btnMarcarTodosProdListaNegra = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExportarProdListaNegra = New DevExpress.XtraEditors.SimpleButton()
        Me.btnImportarProdListaNegra = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEliminarProdListaNegra = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAgregarProdListaNegra = New DevExpress.XtraEditors.SimpleButton()
        Me.pageConvenios = New DevExpress.XtraTab.XtraTabPage()
        Me.gcConvenios = New DevExpress.XtraGrid.GridControl()
        Me.gvConvenios = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn32 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn57 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.btnConvenioSeleccionar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnConveniosEliminar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnConvenioAgregar = New DevExpress.XtraEditors.SimpleButton()
        Me.pageCombos = New DevExpress.XtraTab.XtraTabPage()
        Me.gcCombos = New DevExpress.XtraGrid.GridControl()
        Me.gvCombos = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn36 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn37 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtProducto01 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GridColumn38 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtProducto02 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GridColumn40 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtProducto03 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GridColumn41 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtProducto04 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GridColumn39 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.btnImportarCombos = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExportarCombos = New DevExpress.XtraEditors.SimpleButton()
        Me.btnMarcarTodoComobo = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEliminarCombo = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNuevoCombo = New DevExpress.XtraEditors.SimpleButton()
        Me.pageCategoriaLinea2 = New DevExpress.XtraTab.XtraTabPage()
        Me.gcLinea2 = New DevExpress.XtraGrid.GridControl()
        Me.gvLinea2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn42 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkLineaActivo2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn43 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn44 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn56 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn45 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkEstadoLinea2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn46 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn47 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcCategoria2 = New DevExpress.XtraGrid.GridControl()
        Me.gvCategoria2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn48 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkCategoriaActivo2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn49 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn50 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkEstadoCategoria2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.pageListaProductos2 = New DevExpress.XtraTab.XtraTabPage()
        Me.gcListaProductos2 = New DevExpress.XtraGrid.GridControl()
        Me.gvListaProductos2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn51 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit7 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn52 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GridColumn53 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn54 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn55 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.btnProductoSeleccionar2 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnProductoExportar2 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnProductoImportar2 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnProductoEliminar2 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnProductoAgregar2 = New DevExpress.XtraEditors.SimpleButton()
        Me.page3Grupos = New DevExpress.XtraTab.XtraTabPage()
        Me.gcGrupo = New DevExpress.XtraGrid.GridControl()
        Me.gvGrupo = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn58 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn59 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GridColumn60 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit6 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GridColumn61 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit7 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemTextEdit9 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemTextEdit8 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEliminarGrupo = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNuevoGrupo = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.chkTipoProductoActivo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescripcion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaFin.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaFin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.pageGeneral.SuspendLayout()
        CType(Me.chkActivo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbTipoPromocion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pageParametros.SuspendLayout()
        CType(Me.chkReferencial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcFormaPago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvFormaPago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigoValeGenerico.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFlagValeAutomatico.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFlagValeGenerico.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFlagGrupo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFlagProductoGratis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkListaProductos2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFlagCategorias2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFlag2doProducto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFlagManual.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFlagCombos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFlagListaPrecio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFlagPrecioOferta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFlagGlobal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFlagConvenios.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkListaProductos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcTipoProducto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvTipoProducto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcTemporadas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvTemporadas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTemporadaActivo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEstadoCat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFlagTipoProducto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFlagMarca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFlagAcumulaPuntos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFlagDNI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFlagTemporadas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFlagCategorias.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pageSucursal.SuspendLayout()
        CType(Me.gcSucursal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvSucursal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSucursalActivo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pageCategoriaLinea.SuspendLayout()
        CType(Me.gcLinea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvLinea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkLineaActivo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEstadoLinea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcCategoria, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvCategoria, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCategoriaActivo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEstadoCategoria, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pageDNI.SuspendLayout()
        CType(Me.gcDNI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvDNI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDNISel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDNI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.pageMarca.SuspendLayout()
        CType(Me.gcListaMarcas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvListaMarcas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkListaMarcaActivo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pageListaProductos.SuspendLayout()
        CType(Me.gcListaProductos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvListaProductos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkListaProductosActivo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigoProducto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.pageListaNegra.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.gcListaNegraProductos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvListaNegraProductos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkListaNegraProductosActivo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        Me.pageConvenios.SuspendLayout()
        CType(Me.gcConvenios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvConvenios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        Me.pageCombos.SuspendLayout()
        CType(Me.gcCombos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvCombos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProducto01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProducto02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProducto03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProducto04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        Me.pageCategoriaLinea2.SuspendLayout()
        CType(Me.gcLinea2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvLinea2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkLineaActivo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEstadoLinea2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcCategoria2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvCategoria2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCategoriaActivo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEstadoCategoria2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pageListaProductos2.SuspendLayout()
        CType(Me.gcListaProductos2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvListaProductos2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        Me.page3Grupos.SuspendLayout()
        CType(Me.gcGrupo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvGrupo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        Me.SuspendLayout()
        '
        'chkTipoProductoActivo
        '
        Me.chkTipoProductoActivo.AutoHeight = False
        Me.chkTipoProductoActivo.Name = "chkTipoProductoActivo"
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnGuardar, Me.btnSalir, Me.BarStaticItem1})
        Me.BarManager1.MainMenu = Me.Bar1
        Me.BarManager1.MaxItemId = 6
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
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnGuardar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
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
        Me.btnGuardar.LargeGlyph = My.Resources.Resources.accept1
        Me.btnGuardar.Name = "btnGuardar"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnSalir.Caption = "Salir"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnSalir.Id = 3
        Me.btnSalir.LargeGlyph = My.Resources.Resources._next
        Me.btnSalir.Name = "btnSalir"
        '
        'Bar1
        '
        Me.Bar1.BarName = "Liquidaciones"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarStaticItem1, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.RotateWhenVertical = False
        Me.Bar1.Text = "Custom 3"
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Caption = "Motor Promociones"
        Me.BarStaticItem1.Glyph = My.Resources.Resources.green_button
        Me.BarStaticItem1.Id = 4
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
        Me.barDockControlTop.Size = New System.Drawing.Size(1108, 30)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 389)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1108, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 30)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 359)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1108, 30)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 359)
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl1.Location = New System.Drawing.Point(35, 23)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(65, 14)
        Me.LabelControl1.TabIndex = 39
        Me.LabelControl1.Text = "Descripción:"
        '
        'txtDescripcion
        '
        Me.txtDescripcion.Location = New System.Drawing.Point(106, 21)
        Me.txtDescripcion.MenuManager = Me.BarManager1
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDescripcion.Size = New System.Drawing.Size(403, 20)
        Me.txtDescripcion.TabIndex = 38
        Me.txtDescripcion.Tag = "DESCRIPCION"
        '
        'deFechaInicio
        '
        Me.deFechaInicio.EditValue = Nothing
        Me.deFechaInicio.Location = New System.Drawing.Point(106, 48)
        Me.deFechaInicio.MenuManager = Me.BarManager1
        Me.deFechaInicio.Name = "deFechaInicio"
        Me.deFechaInicio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaInicio.Properties.CalendarTimeEditing = DevExpress.Utils.DefaultBoolean.[True]
        Me.deFechaInicio.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFechaInicio.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.TouchUI
        Me.deFechaInicio.Properties.DisplayFormat.FormatString = "dd/MM/yyyy  hh:mm tt"
        Me.deFechaInicio.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.deFechaInicio.Properties.EditFormat.FormatString = "dd/MM/yyyy  hh:mm tt"
        Me.deFechaInicio.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.deFechaInicio.Properties.Mask.EditMask = "dd/MM/yyyy  hh:mm tt"
        Me.deFechaInicio.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[False]
        Me.deFechaInicio.Size = New System.Drawing.Size(201, 20)
        Me.deFechaInicio.TabIndex = 41
        Me.deFechaInicio.Tag = "FECHA_INICIO"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl2.Location = New System.Drawing.Point(32, 50)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(68, 14)
        Me.LabelControl2.TabIndex = 42
        Me.LabelControl2.Text = "Fecha Inicio:"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl4.Location = New System.Drawing.Point(348, 49)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(55, 14)
        Me.LabelControl4.TabIndex = 51
        Me.LabelControl4.Text = "Fecha Fin:"
        '
        'deFechaFin
        '
        Me.deFechaFin.EditValue = Nothing
        Me.deFechaFin.Location = New System.Drawing.Point(409, 47)
        Me.deFechaFin.MenuManager = Me.BarManager1
        Me.deFechaFin.Name = "deFechaFin"
        Me.deFechaFin.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaFin.Properties.CalendarTimeEditing = DevExpress.Utils.DefaultBoolean.[True]
        Me.deFechaFin.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFechaFin.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.TouchUI
        Me.deFechaFin.Properties.DisplayFormat.FormatString = "dd/MM/yyyy  hh:mm tt"
        Me.deFechaFin.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.deFechaFin.Properties.EditFormat.FormatString = "dd/MM/yyyy  hh:mm tt"
        Me.deFechaFin.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.deFechaFin.Properties.Mask.EditMask = "dd/MM/yyyy  hh:mm tt"
        Me.deFechaFin.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[False]
        Me.deFechaFin.Size = New System.Drawing.Size(201, 20)
        Me.deFechaFin.TabIndex = 50
        Me.deFechaFin.Tag = "FECHA_FIN"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 30)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.pageGeneral
        Me.XtraTabControl1.Size = New System.Drawing.Size(1108, 359)
        Me.XtraTabControl1.TabIndex = 56
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.pageGeneral, Me.pageParametros, Me.pageSucursal, Me.pageCategoriaLinea, Me.pageDNI, Me.pageMarca, Me.pageListaProductos, Me.pageListaNegra, Me.pageConvenios, Me.pageCombos, Me.pageCategoriaLinea2, Me.pageListaProductos2, Me.page3Grupos})
        '
        'pageGeneral
        '
        Me.pageGeneral.Appearance.Header.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pageGeneral.Appearance.Header.Options.UseFont = True
        Me.pageGeneral.Controls.Add(Me.chkActivo)
        Me.pageGeneral.Controls.Add(Me.LabelControl3)
        Me.pageGeneral.Controls.Add(Me.cbTipoPromocion)
        Me.pageGeneral.Controls.Add(Me.txtDescripcion)
        Me.pageGeneral.Controls.Add(Me.LabelControl4)
        Me.pageGeneral.Controls.Add(Me.LabelControl1)
        Me.pageGeneral.Controls.Add(Me.deFechaFin)
        Me.pageGeneral.Controls.Add(Me.deFechaInicio)
        Me.pageGeneral.Controls.Add(Me.LabelControl2)
        Me.pageGeneral.Name = "pageGeneral"
        Me.pageGeneral.Size = New System.Drawing.Size(1102, 328)
        Me.pageGeneral.Text = "General"
        '
        'chkActivo
        '
        Me.chkActivo.EditValue = "01"
        Me.chkActivo.Location = New System.Drawing.Point(557, 20)
        Me.chkActivo.MenuManager = Me.BarManager1
        Me.chkActivo.Name = "chkActivo"
        Me.chkActivo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkActivo.Properties.Appearance.Options.UseFont = True
        Me.chkActivo.Properties.Caption = "Activo"
        Me.chkActivo.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkActivo.Properties.ValueChecked = "01"
        Me.chkActivo.Properties.ValueUnchecked = "02"
        Me.chkActivo.Size = New System.Drawing.Size(60, 22)
        Me.chkActivo.TabIndex = 54
        Me.chkActivo.Tag = "CODIGO_ESTADO"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl3.Location = New System.Drawing.Point(11, 77)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(89, 14)
        Me.LabelControl3.TabIndex = 53
        Me.LabelControl3.Text = "Tipo Promoción:"
        '
        'cbTipoPromocion
        '
        Me.cbTipoPromocion.EnterMoveNextControl = True
        Me.cbTipoPromocion.Location = New System.Drawing.Point(106, 74)
        Me.cbTipoPromocion.MenuManager = Me.BarManager1
        Me.cbTipoPromocion.Name = "cbTipoPromocion"
        Me.cbTipoPromocion.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTipoPromocion.Properties.Appearance.Options.UseFont = True
        Me.cbTipoPromocion.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbTipoPromocion.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbTipoPromocion.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbTipoPromocion.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbTipoPromocion.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbTipoPromocion.Properties.DisplayMember = "TIPO_PROMOCION"
        Me.cbTipoPromocion.Properties.NullText = ""
        Me.cbTipoPromocion.Properties.ShowFooter = False
        Me.cbTipoPromocion.Properties.ShowHeader = False
        Me.cbTipoPromocion.Properties.ValueMember = "IDTIPO_PROMOCION"
        Me.cbTipoPromocion.Size = New System.Drawing.Size(511, 22)
        Me.cbTipoPromocion.TabIndex = 52
        Me.cbTipoPromocion.Tag = "IDTIPO_PROMOCION"
        '
        'pageParametros
        '
        Me.pageParametros.Appearance.Header.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pageParametros.Appearance.Header.Options.UseFont = True
        Me.pageParametros.Controls.Add(Me.chkReferencial)
        Me.pageParametros.Controls.Add(Me.gcFormaPago)
        Me.pageParametros.Controls.Add(Me.lblcodigo)
        Me.pageParametros.Controls.Add(Me.txtCodigoValeGenerico)
        Me.pageParametros.Controls.Add(Me.chkFlagValeAutomatico)
        Me.pageParametros.Controls.Add(Me.chkFlagValeGenerico)
        Me.pageParametros.Controls.Add(Me.chkFlagGrupo)
        Me.pageParametros.Controls.Add(Me.chkFlagProductoGratis)
        Me.pageParametros.Controls.Add(Me.chkListaProductos2)
        Me.pageParametros.Controls.Add(Me.chkFlagCategorias2)
        Me.pageParametros.Controls.Add(Me.chkFlag2doProducto)
        Me.pageParametros.Controls.Add(Me.chkFlagManual)
        Me.pageParametros.Controls.Add(Me.chkFlagCombos)
        Me.pageParametros.Controls.Add(Me.chkFlagListaPrecio)
        Me.pageParametros.Controls.Add(Me.chkFlagPrecioOferta)
        Me.pageParametros.Controls.Add(Me.chkFlagGlobal)
        Me.pageParametros.Controls.Add(Me.rbBlancaTipoCompra)
        Me.pageParametros.Controls.Add(Me.rbNegraTipoCompra)
        Me.pageParametros.Controls.Add(Me.chkFlagConvenios)
        Me.pageParametros.Controls.Add(Me.rbBlanca)
        Me.pageParametros.Controls.Add(Me.rbNegra)
        Me.pageParametros.Controls.Add(Me.chkListaProductos)
        Me.pageParametros.Controls.Add(Me.gcTipoProducto)
        Me.pageParametros.Controls.Add(Me.gcTemporadas)
        Me.pageParametros.Controls.Add(Me.chkFlagTipoProducto)
        Me.pageParametros.Controls.Add(Me.chkFlagMarca)
        Me.pageParametros.Controls.Add(Me.chkFlagAcumulaPuntos)
        Me.pageParametros.Controls.Add(Me.chkFlagDNI)
        Me.pageParametros.Controls.Add(Me.chkFlagTemporadas)
        Me.pageParametros.Controls.Add(Me.chkFlagCategorias)
        Me.pageParametros.Name = "pageParametros"
        Me.pageParametros.Size = New System.Drawing.Size(1102, 328)
        Me.pageParametros.Text = "Parámetros"
        '
        'chkReferencial
        '
        Me.chkReferencial.EditValue = "N"
        Me.chkReferencial.Location = New System.Drawing.Point(665, 88)
        Me.chkReferencial.MenuManager = Me.BarManager1
        Me.chkReferencial.Name = "chkReferencial"
        Me.chkReferencial.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkReferencial.Properties.Appearance.Options.UseFont = True
        Me.chkReferencial.Properties.Caption = "Referencial"
        Me.chkReferencial.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkReferencial.Properties.ValueChecked = "S"
        Me.chkReferencial.Properties.ValueUnchecked = "N"
        Me.chkReferencial.Size = New System.Drawing.Size(103, 22)
        Me.chkReferencial.TabIndex = 79
        Me.chkReferencial.Tag = ""
        '
        'gcFormaPago
        '
        Me.gcFormaPago.Location = New System.Drawing.Point(560, 111)
        Me.gcFormaPago.LookAndFeel.SkinName = "Blue"
        Me.gcFormaPago.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcFormaPago.MainView = Me.gvFormaPago
        Me.gcFormaPago.Name = "gcFormaPago"
        Me.gcFormaPago.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit4, Me.RepositoryItemCheckEdit5})
        Me.gcFormaPago.Size = New System.Drawing.Size(263, 199)
        Me.gcFormaPago.TabIndex = 78
        Me.gcFormaPago.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvFormaPago})
        '
        'gvFormaPago
        '
        Me.gvFormaPago.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvFormaPago.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvFormaPago.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvFormaPago.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvFormaPago.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn62, Me.GridColumn63, Me.GridColumn64})
        Me.gvFormaPago.GridControl = Me.gcFormaPago
        Me.gvFormaPago.Name = "gvFormaPago"
        Me.gvFormaPago.OptionsCustomization.AllowFilter = False
        Me.gvFormaPago.OptionsMenu.EnableColumnMenu = False
        Me.gvFormaPago.OptionsMenu.EnableFooterMenu = False
        Me.gvFormaPago.OptionsMenu.EnableGroupPanelMenu = False
        Me.gvFormaPago.OptionsView.ColumnAutoWidth = False
        Me.gvFormaPago.OptionsView.ShowAutoFilterRow = True
        Me.gvFormaPago.OptionsView.ShowGroupPanel = False
        '
        'GridColumn62
        '
        Me.GridColumn62.Caption = " "
        Me.GridColumn62.ColumnEdit = Me.RepositoryItemCheckEdit4
        Me.GridColumn62.FieldName = "ACTIVO"
        Me.GridColumn62.Name = "GridColumn62"
        Me.GridColumn62.Visible = True
        Me.GridColumn62.VisibleIndex = 0
        '
        'RepositoryItemCheckEdit4
        '
        Me.RepositoryItemCheckEdit4.AutoHeight = False
        Me.RepositoryItemCheckEdit4.Name = "RepositoryItemCheckEdit4"
        '
        'GridColumn63
        '
        Me.GridColumn63.Caption = "Forma Pago"
        Me.GridColumn63.FieldName = "forma_pagoventa"
        Me.GridColumn63.Name = "GridColumn63"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

End Class
