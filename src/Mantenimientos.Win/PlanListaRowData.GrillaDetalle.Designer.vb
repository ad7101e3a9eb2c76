Partial Class PlanListaRowData
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.hiloDatos = New System.ComponentModel.BackgroundWorker()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnExportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnActualizar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.beProgreso = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btnNuevo = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnEditar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnAuditoria = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnNuevaFase = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.mnuOpciones = New DevExpress.XtraBars.BarSubItem()
        Me.btAprobacionColeccion = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btAprobacionNegociacion = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btAprobacionFase = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btRetornarestado = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.gcDetalle = New DevExpress.XtraGrid.GridControl()
        Me.gvDetalle = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        Me.gbProducto = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.chkOk = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn12 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn37 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn25 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn26 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn27 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn28 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn29 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn30 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn31 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn91 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn100 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gbNroApi = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn32 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gbPlan = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn21 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn34 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gbAjustado = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn102 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn103 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn104 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gbNegociado = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn33 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gbPrveedor = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn35 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn38 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn39 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn40 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn41 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn42 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gbCalculados = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn43 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn44 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn45 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn46 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn47 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn48 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn49 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn50 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn51 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn52 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cbTallas = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn53 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.txtCurva = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GridColumn54 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn55 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn56 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn57 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn58 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn59 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn60 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn61 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn62 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn63 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn64 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn65 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn66 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn67 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn68 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gbCantidadCurva = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gbCantCurvaCluster = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn69 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn70 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn71 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gbCantCurvaTRadicional = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn72 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gbCantCurvaTXD = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn73 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gbDistribucion = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gbDistrCluster = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn74 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn75 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn76 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gbDistrTradicional = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn77 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gbDistrTXD = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn78 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gbUnidades = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gbUnidCluster = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn79 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn80 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn81 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gbUnidTradicional = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn82 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gbUnidTxD = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn83 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gbUnidTotales = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn84 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gbActivacion = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gbActivaBoutique = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn85 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn86 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn87 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gbActivaTXD = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn88 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn89 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gbFechas = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn90 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cbMesActivacion = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn92 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn93 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn105 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn107 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn106 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn94 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn95 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn96 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn97 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gbReal = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn98 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn99 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gbAlmacen = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn101 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cbAlmacen = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemBreadCrumbEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemBreadCrumbEdit()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbTallas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCurva, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbMesActivacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbAlmacen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemBreadCrumbEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnNuevo, Me.btnEditar, Me.btnExportar, Me.btnActualizar, Me.btnAuditoria, Me.btnSalir, Me.beProgreso, Me.btnNuevaFase, Me.mnuOpciones, Me.btAprobacionColeccion, Me.btAprobacionNegociacion, Me.btAprobacionFase, Me.btRetornarestado})
        Me.BarManager1.MaxItemId = 19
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
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnActualizar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.beProgreso), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnExportar
        '
        Me.btnExportar.Caption = "Exportar [F4]"
        Me.btnExportar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnExportar.Id = 4
        Me.btnExportar.LargeGlyph = My.Resources.Resources.excel_24
        Me.btnExportar.Name = "btnExportar"
        '
        'btnActualizar
        '
        Me.btnActualizar.Caption = "Actualizar [F5]"
        Me.btnActualizar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnActualizar.Id = 5
        Me.btnActualizar.LargeGlyph = My.Resources.Resources.refresh
        Me.btnActualizar.Name = "btnActualizar"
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
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnSalir.Id = 7
        Me.btnSalir.LargeGlyph = My.Resources.Resources._next
        Me.btnSalir.Name = "btnSalir"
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
        Me.barDockControlTop.Size = New System.Drawing.Size(1604, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 586)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1604, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 586)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1604, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 586)
        '
        'btnNuevo
        '
        Me.btnNuevo.Caption = "Nuevo [F1]"
        Me.btnNuevo.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnNuevo.Id = 0
        Me.btnNuevo.LargeGlyph = My.Resources.Resources.add3
        Me.btnNuevo.Name = "btnNuevo"
        '
        'btnEditar
        '
        Me.btnEditar.Caption = "Editar Fase [F2]"
        Me.btnEditar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnEditar.Id = 1
        Me.btnEditar.LargeGlyph = My.Resources.Resources.edit
        Me.btnEditar.Name = "btnEditar"
        '
        'btnAuditoria
        '
        Me.btnAuditoria.Caption = "Auditoria"
        Me.btnAuditoria.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnAuditoria.Id = 6
        Me.btnAuditoria.LargeGlyph = My.Resources.Resources.database_lock
        Me.btnAuditoria.Name = "btnAuditoria"
        '
        'btnNuevaFase
        '
        Me.btnNuevaFase.Caption = "Nueva Fase [F8]"
        Me.btnNuevaFase.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnNuevaFase.Id = 9
        Me.btnNuevaFase.LargeGlyph = My.Resources.Resources.add_pages
        Me.btnNuevaFase.Name = "btnNuevaFase"
        '
        'mnuOpciones
        '
        Me.mnuOpciones.Caption = "Opciones"
        Me.mnuOpciones.Glyph = My.Resources.Resources.folder_accept
        Me.mnuOpciones.Id = 14
        Me.mnuOpciones.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btAprobacionColeccion), New DevExpress.XtraBars.LinkPersistInfo(Me.btAprobacionNegociacion), New DevExpress.XtraBars.LinkPersistInfo(Me.btAprobacionFase), New DevExpress.XtraBars.LinkPersistInfo(Me.btRetornarestado)})
        Me.mnuOpciones.Name = "mnuOpciones"
        Me.mnuOpciones.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'btAprobacionColeccion
        '
        Me.btAprobacionColeccion.Caption = "Aprobación Colección"
        Me.btAprobacionColeccion.Glyph = My.Resources.Resources.accept_page2
        Me.btAprobacionColeccion.Id = 15
        Me.btAprobacionColeccion.Name = "btAprobacionColeccion"
        '
        'btAprobacionNegociacion
        '
        Me.btAprobacionNegociacion.Caption = "Aprobación Negociación"
        Me.btAprobacionNegociacion.Glyph = My.Resources.Resources.accept_page2
        Me.btAprobacionNegociacion.Id = 16
        Me.btAprobacionNegociacion.Name = "btAprobacionNegociacion"
        '
        'btAprobacionFase
        '
        Me.btAprobacionFase.Caption = "Aprobación Fase"
        Me.btAprobacionFase.Glyph = My.Resources.Resources.accept_page2
        Me.btAprobacionFase.Id = 17
        Me.btAprobacionFase.LargeGlyph = My.Resources.Resources.accept_page2
        Me.btAprobacionFase.Name = "btAprobacionFase"
        '
        'btRetornarestado
        '
        Me.btRetornarestado.Caption = "Retornar Estado"
        Me.btRetornarestado.Glyph = My.Resources.Resources.download
        Me.btRetornarestado.Id = 18
        Me.btRetornarestado.Name = "btRetornarestado"
        '
        'PopupMenu1
        '
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'gcDetalle
        '
        Me.gcDetalle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcDetalle.Location = New System.Drawing.Point(0, 0)
        Me.gcDetalle.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.gcDetalle.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcDetalle.MainView = Me.gvDetalle
        Me.gcDetalle.Name = "gcDetalle"
        Me.gcDetalle.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.RepositoryItemCheckEdit2, Me.cbMesActivacion, Me.RepositoryItemBreadCrumbEdit1, Me.RepositoryItemComboBox1, Me.cbAlmacen, Me.cbTallas, Me.txtCurva, Me.chkOk})
        Me.gcDetalle.Size = New System.Drawing.Size(1604, 586)
        Me.gcDetalle.TabIndex = 18
        Me.gcDetalle.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvDetalle})
        '
        'gvDetalle
        '
        Me.gvDetalle.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvDetalle.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvDetalle.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvDetalle.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvDetalle.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.gbProducto, Me.gbNroApi, Me.gbPlan, Me.gbAjustado, Me.gbNegociado, Me.gbPrveedor, Me.gbCalculados, Me.gbCantidadCurva, Me.gbDistribucion, Me.gbUnidades, Me.gbUnidTotales, Me.gbActivacion, Me.gbFechas, Me.gbReal, Me.gbAlmacen})
        Me.gvDetalle.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.BandedGridColumn1, Me.GridColumn12, Me.GridColumn37, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn23, Me.GridColumn24, Me.GridColumn25, Me.GridColumn26, Me.GridColumn27, Me.GridColumn28, Me.GridColumn29, Me.GridColumn30, Me.GridColumn31, Me.GridColumn32, Me.GridColumn21, Me.GridColumn22, Me.GridColumn34, Me.GridColumn102, Me.GridColumn103, Me.GridColumn104, Me.GridColumn33, Me.GridColumn19, Me.GridColumn20, Me.GridColumn35, Me.GridColumn38, Me.GridColumn39, Me.GridColumn40, Me.GridColumn41, Me.GridColumn42, Me.GridColumn43, Me.GridColumn44, Me.GridColumn45, Me.GridColumn46, Me.GridColumn47, Me.GridColumn48, Me.GridColumn49, Me.GridColumn50, Me.GridColumn51, Me.GridColumn52, Me.GridColumn53, Me.GridColumn54, Me.GridColumn55, Me.GridColumn56, Me.GridColumn57, Me.GridColumn58, Me.GridColumn59, Me.GridColumn60, Me.GridColumn61, Me.GridColumn62, Me.GridColumn63, Me.GridColumn64, Me.GridColumn65, Me.GridColumn66, Me.GridColumn67, Me.GridColumn68, Me.GridColumn69, Me.GridColumn70, Me.GridColumn71, Me.GridColumn72, Me.GridColumn73, Me.GridColumn74, Me.GridColumn75, Me.GridColumn76, Me.GridColumn77, Me.GridColumn78, Me.GridColumn79, Me.GridColumn80, Me.GridColumn81, Me.GridColumn82, Me.GridColumn83, Me.GridColumn84, Me.GridColumn85, Me.GridColumn86, Me.GridColumn87, Me.GridColumn88, Me.GridColumn89, Me.GridColumn90, Me.GridColumn91, Me.GridColumn92, Me.GridColumn93, Me.GridColumn105, Me.GridColumn106, Me.GridColumn107, Me.GridColumn94, Me.GridColumn95, Me.GridColumn96, Me.GridColumn97, Me.GridColumn98, Me.GridColumn99, Me.GridColumn100, Me.GridColumn101})
        Me.gvDetalle.GridControl = Me.gcDetalle
        Me.gvDetalle.Name = "gvDetalle"
        Me.gvDetalle.OptionsMenu.EnableColumnMenu = False
        Me.gvDetalle.OptionsMenu.EnableFooterMenu = False
        Me.gvDetalle.OptionsMenu.EnableGroupPanelMenu = False
        Me.gvDetalle.OptionsView.ColumnAutoWidth = False
        Me.gvDetalle.OptionsView.ShowAutoFilterRow = True
        Me.gvDetalle.OptionsView.ShowFooter = True
        Me.gvDetalle.OptionsView.ShowGroupPanel = False
        '
        'gbProducto
        '
        Me.gbProducto.Columns.Add(Me.BandedGridColumn1)
        Me.gbProducto.Columns.Add(Me.GridColumn12)
        Me.gbProducto.Columns.Add(Me.GridColumn37)
        Me.gbProducto.Columns.Add(Me.GridColumn13)
        Me.gbProducto.Columns.Add(Me.GridColumn14)
        Me.gbProducto.Columns.Add(Me.GridColumn15)
        Me.gbProducto.Columns.Add(Me.GridColumn16)
        Me.gbProducto.Columns.Add(Me.GridColumn17)
        Me.gbProducto.Columns.Add(Me.GridColumn18)
        Me.gbProducto.Columns.Add(Me.GridColumn23)
        Me.gbProducto.Columns.Add(Me.GridColumn24)
        Me.gbProducto.Columns.Add(Me.GridColumn25)
        Me.gbProducto.Columns.Add(Me.GridColumn26)
        Me.gbProducto.Columns.Add(Me.GridColumn27)
        Me.gbProducto.Columns.Add(Me.GridColumn28)
        Me.gbProducto.Columns.Add(Me.GridColumn29)
        Me.gbProducto.Columns.Add(Me.GridColumn30)
        Me.gbProducto.Columns.Add(Me.GridColumn31)
        Me.gbProducto.Columns.Add(Me.GridColumn91)
        Me.gbProducto.Columns.Add(Me.GridColumn100)
        Me.gbProducto.Name = "gbProducto"
        Me.gbProducto.VisibleIndex = 0
        Me.gbProducto.Width = 1314
        '
        'BandedGridColumn1
        '
        Me.BandedGridColumn1.ColumnEdit = Me.chkOk
        Me.BandedGridColumn1.FieldName = "ok"
        Me.BandedGridColumn1.Name = "BandedGridColumn1"
        Me.BandedGridColumn1.OptionsColumn.AllowEdit = False
        '
        'chkOk
        '
        Me.chkOk.AutoHeight = False
        Me.chkOk.DisplayValueChecked = "true"
        Me.chkOk.DisplayValueUnchecked = "false"
        Me.chkOk.Name = "chkOk"
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Canal"
        Me.GridColumn12.FieldName = "canal"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.OptionsColumn.AllowEdit = False
        Me.GridColumn12.Visible = True
        '
        'GridColumn37
        '
        Me.GridColumn37.Caption = "Cliente"
        Me.GridColumn37.FieldName = "Cliente"
        Me.GridColumn37.Name = "GridColumn37"
        Me.GridColumn37.OptionsColumn.AllowEdit = False
        Me.GridColumn37.Visible = True
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Marca"
        Me.GridColumn13.FieldName = "marca"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.OptionsColumn.AllowEdit = False
        Me.GridColumn13.Visible = True
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Temporada"
        Me.GridColumn14.FieldName = "temporada"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.OptionsColumn.AllowEdit = False
        Me.GridColumn14.Visible = True
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Colección"
        Me.GridColumn15.FieldName = "coleccion"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.OptionsColumn.AllowEdit = False
        Me.GridColumn15.Visible = True
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Categoría"
        Me.GridColumn16.FieldName = "categoria"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.OptionsColumn.AllowEdit = False
        Me.GridColumn16.Visible = True
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Sub Categoría"
        Me.GridColumn17.FieldName = "subcategoria"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.OptionsColumn.AllowEdit = False
        Me.GridColumn17.Visible = True
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Linea"
        Me.GridColumn18.FieldName = "linea"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.OptionsColumn.AllowEdit = False
        Me.GridColumn18.Visible = True
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "Sub Linea"
        Me.GridColumn23.FieldName = "sublinea"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.OptionsColumn.AllowEdit = False
        Me.GridColumn23.Visible = True
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "Código Padre"
        Me.GridColumn24.FieldName = "codigo_padre"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.OptionsColumn.AllowEdit = False
        Me.GridColumn24.Visible = True
        Me.GridColumn24.Width = 114
        '
        'GridColumn25
        '
        Me.GridColumn25.Caption = "Estilo"
        Me.GridColumn25.FieldName = "nombre_estilo"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.OptionsColumn.AllowEdit = False
        Me.GridColumn25.Visible = True
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "Descripción"
        Me.GridColumn26.FieldName = "descripcion"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.OptionsColumn.AllowEdit = False
        Me.GridColumn26.Visible = True
        '
        'GridColumn27
        '
        Me.GridColumn27.Caption = "Material"
        Me.GridColumn27.FieldName = "material"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.OptionsColumn.AllowEdit = False
        Me.GridColumn27.Visible = True
        '
        'GridColumn28
        '
        Me.GridColumn28.Caption = "Raya/Print/Solido"
        Me.GridColumn28.FieldName = "raya_print_solido"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.OptionsColumn.AllowEdit = False
        Me.GridColumn28.Visible = True
        '
        'GridColumn29
        '
        Me.GridColumn29.Caption = "Color"
        Me.GridColumn29.FieldName = "color"
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.OptionsColumn.AllowEdit = False
        Me.GridColumn29.Visible = True
        '
        'GridColumn30
        '
        Me.GridColumn30.Caption = "Tipo"
        Me.GridColumn30.FieldName = "tipo"
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.OptionsColumn.AllowEdit = False
        Me.GridColumn30.Visible = True
        '
        'GridColumn31
        '
        Me.GridColumn31.Caption = "Origen"
        Me.GridColumn31.FieldName = "origen"
        Me.GridColumn31.Name = "GridColumn31"
        Me.GridColumn31.OptionsColumn.AllowEdit = False
        Me.GridColumn31.Visible = True
        '
        'GridColumn91
        '
        Me.GridColumn91.Caption = "Semana Activación"
        Me.GridColumn91.FieldName = "semana_activacion"
        Me.GridColumn91.Name = "GridColumn91"
        '
        'GridColumn100
        '
        Me.GridColumn100.Caption = "Unids Reales"
        Me.GridColumn100.FieldName = "unids_reales"
        Me.GridColumn100.Name = "GridColumn100"
        Me.GridColumn100.OptionsColumn.AllowEdit = False
        '
        'gbNroApi
        '
        Me.gbNroApi.Columns.Add(Me.GridColumn32)
        Me.gbNroApi.Name = "gbNroApi"
        Me.gbNroApi.VisibleIndex = 1
        Me.gbNroApi.Width = 75
        '
        'GridColumn32
        '
        Me.GridColumn32.Caption = "Nro pi"
        Me.GridColumn32.FieldName = "nro_pi"
        Me.GridColumn32.Name = "GridColumn32"
        Me.GridColumn32.OptionsColumn.AllowEdit = False
        Me.GridColumn32.Visible = True
        '
        'gbPlan
        '
        Me.gbPlan.AppearanceHeader.Options.UseTextOptions = True
        Me.gbPlan.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gbPlan.Caption = "PLAN"
        Me.gbPlan.Columns.Add(Me.GridColumn21)
        Me.gbPlan.Columns.Add(Me.GridColumn22)
        Me.gbPlan.Columns.Add(Me.GridColumn34)
        Me.gbPlan.Name = "gbPlan"
        Me.gbPlan.VisibleIndex = 2
        Me.gbPlan.Width = 335
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "Costo FOB $"
        Me.GridColumn21.DisplayFormat.FormatString = "#,0.00"
        Me.GridColumn21.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn21.FieldName = "costo_fob_me_plan"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.OptionsColumn.AllowEdit = False
        Me.GridColumn21.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "costo_fob_me_plan", "Total Costo FOB={0:#,0.00##}")})
        Me.GridColumn21.Visible = True
        Me.GridColumn21.Width = 107
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "Costo Unit (LOCAL)"
        Me.GridColumn22.DisplayFormat.FormatString = "#,0.00"
        Me.GridColumn22.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn22.FieldName = "costo_unit_local_plan"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.OptionsColumn.AllowEdit = False
        Me.GridColumn22.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "costo_unit_local_plan", "Total Costo Unit.={0:#,0.00##}")})
        Me.GridColumn22.Visible = True
        Me.GridColumn22.Width = 117
        '
        'GridColumn34
        '
        Me.GridColumn34.Caption = "Costo UNIT S/"
        Me.GridColumn34.DisplayFormat.FormatString = "#,0.00"
        Me.GridColumn34.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn34.FieldName = "costo_unit_me_plan"
        Me.GridColumn34.Name = "GridColumn34"
        Me.GridColumn34.OptionsColumn.AllowEdit = False
        Me.GridColumn34.Visible = True
        Me.GridColumn34.Width = 111
        '
        'gbAjustado
        '
        Me.gbAjustado.AppearanceHeader.Options.UseTextOptions = True
        Me.gbAjustado.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gbAjustado.Caption = "AJUSTADO"
        Me.gbAjustado.Columns.Add(Me.GridColumn102)
        Me.gbAjustado.Columns.Add(Me.GridColumn103)
        Me.gbAjustado.Columns.Add(Me.GridColumn104)
        Me.gbAjustado.Name = "gbAjustado"
        Me.gbAjustado.VisibleIndex = 3
        Me.gbAjustado.Width = 344
        '
        'GridColumn102
        '
        Me.GridColumn102.Caption = "Costo FOB $"
        Me.GridColumn102.DisplayFormat.FormatString = "#,0.00"
        Me.GridColumn102.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn102.FieldName = "costo_fob_me_ajus"
        Me.GridColumn102.Name = "GridColumn102"
        Me.GridColumn102.OptionsColumn.AllowEdit = False
        Me.GridColumn102.Visible = True
        Me.GridColumn102.Width = 114
        '
        'GridColumn103
        '
        Me.GridColumn103.Caption = "Costo Unit (LOCAL)"
        Me.GridColumn103.DisplayFormat.FormatString = "#,0.00"
        Me.GridColumn103.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn103.FieldName = "costo_unit_local_ajus"
        Me.GridColumn103.Name = "GridColumn103"
        Me.GridColumn103.OptionsColumn.AllowEdit = False
        Me.GridColumn103.Visible = True
        Me.GridColumn103.Width = 114
        '
        'GridColumn104
        '
        Me.GridColumn104.Caption = "COSTO UNIT S/."
        Me.GridColumn104.DisplayFormat.FormatString = "#,0.00"
        Me.GridColumn104.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn104.FieldName = "costo_unit_me_ajus"
        Me.GridColumn104.Name = "GridColumn104"
        Me.GridColumn104.OptionsColumn.AllowEdit = False
        Me.GridColumn104.Visible = True
        Me.GridColumn104.Width = 116
        '
        'gbNegociado
        '
        Me.gbNegociado.AppearanceHeader.Options.UseTextOptions = True
        Me.gbNegociado.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gbNegociado.Caption = "NEGOCIADO"
        Me.gbNegociado.Columns.Add(Me.GridColumn33)
        Me.gbNegociado.Columns.Add(Me.GridColumn19)
        Me.gbNegociado.Columns.Add(Me.GridColumn20)
        Me.gbNegociado.Name = "gbNegociado"
        Me.gbNegociado.VisibleIndex = 4
        Me.gbNegociado.Width = 351
        '
        'GridColumn33
        '
        Me.GridColumn33.Caption = "Costo FOB $"
        Me.GridColumn33.DisplayFormat.FormatString = "#,0.00"
        Me.GridColumn33.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn33.FieldName = "costo_fob_me_neg"
        Me.GridColumn33.Name = "GridColumn33"
        Me.GridColumn33.OptionsColumn.AllowEdit = False
        Me.GridColumn33.Visible = True
        Me.GridColumn33.Width = 114
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "Costo Unit (LOCAL)"
        Me.GridColumn19.DisplayFormat.FormatString = "#,0.00"
        Me.GridColumn19.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn19.FieldName = "costo_unit_local_neg"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.OptionsColumn.AllowEdit = False
        Me.GridColumn19.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "costo_unit_local_neg", "Total Costo Unit.={0:#,0.00##}")})
        Me.GridColumn19.Visible = True
        Me.GridColumn19.Width = 114
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "COSTO UNIT S/."
        Me.GridColumn20.DisplayFormat.FormatString = "#,0.00"
        Me.GridColumn20.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn20.FieldName = "costo_unit_me_neg"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.OptionsColumn.AllowEdit = False
        Me.GridColumn20.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "costo_unit_me_neg", "Total Costo Unit.={0:#,0.00##}")})
        Me.GridColumn20.Visible = True
        Me.GridColumn20.Width = 123
        '
        'gbPrveedor
        '
        Me.gbPrveedor.AppearanceHeader.Options.UseTextOptions = True
        Me.gbPrveedor.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gbPrveedor.Columns.Add(Me.GridColumn35)
        Me.gbPrveedor.Columns.Add(Me.GridColumn38)
        Me.gbPrveedor.Columns.Add(Me.GridColumn39)
        Me.gbPrveedor.Columns.Add(Me.GridColumn40)
        Me.gbPrveedor.Columns.Add(Me.GridColumn41)
        Me.gbPrveedor.Columns.Add(Me.GridColumn42)
        Me.gbPrveedor.Name = "gbPrveedor"
        Me.gbPrveedor.VisibleIndex = 5
        Me.gbPrveedor.Width = 619
        '
        'GridColumn35
        '
        Me.GridColumn35.Caption = "Proveedor"
        Me.GridColumn35.FieldName = "proveedor"
        Me.GridColumn35.Name = "GridColumn35"
        Me.GridColumn35.OptionsColumn.AllowEdit = False
        Me.GridColumn35.Visible = True
        '
        'GridColumn38
        '
        Me.GridColumn38.Caption = "CORE/NO CORE (Sólo Exit)"
        Me.GridColumn38.FieldName = "flag_core"
        Me.GridColumn38.Name = "GridColumn38"
        Me.GridColumn38.OptionsColumn.AllowEdit = False
        Me.GridColumn38.Visible = True
        Me.GridColumn38.Width = 202
        '
        'GridColumn39
        '
        Me.GridColumn39.Caption = "Lifecycle"
        Me.GridColumn39.FieldName = "lifecycle"
        Me.GridColumn39.Name = "GridColumn39"
        Me.GridColumn39.OptionsColumn.AllowEdit = False
        Me.GridColumn39.Visible = True
        '
        'GridColumn40
        '
        Me.GridColumn40.Caption = "Ranking Vta. Color"
        Me.GridColumn40.FieldName = "ranking_vta_color"
        Me.GridColumn40.Name = "GridColumn40"
        Me.GridColumn40.OptionsColumn.AllowEdit = False
        Me.GridColumn40.Visible = True
        Me.GridColumn40.Width = 117
        '
        'GridColumn41
        '
        Me.GridColumn41.Caption = "Mesa"
        Me.GridColumn41.FieldName = "mesa"
        Me.GridColumn41.Name = "GridColumn41"
        Me.GridColumn41.OptionsColumn.AllowEdit = False
        Me.GridColumn41.Visible = True
        '
        'GridColumn42
        '
        Me.GridColumn42.Caption = "Evento"
        Me.GridColumn42.FieldName = "evento"
        Me.GridColumn42.Name = "GridColumn42"
        Me.GridColumn42.OptionsColumn.AllowEdit = False
        Me.GridColumn42.Visible = True
        '
        'gbCalculados
        '
        Me.gbCalculados.Columns.Add(Me.GridColumn43)
        Me.gbCalculados.Columns.Add(Me.GridColumn44)
        Me.gbCalculados.Columns.Add(Me.GridColumn45)
        Me.gbCalculados.Columns.Add(Me.GridColumn46)
        Me.gbCalculados.Columns.Add(Me.GridColumn47)
        Me.gbCalculados.Columns.Add(Me.GridColumn48)
        Me.gbCalculados.Columns.Add(Me.GridColumn49)
        Me.gbCalculados.Columns.Add(Me.GridColumn50)
        Me.gbCalculados.Columns.Add(Me.GridColumn51)
        Me.gbCalculados.Columns.Add(Me.GridColumn52)
        Me.gbCalculados.Columns.Add(Me.GridColumn53)
        Me.gbCalculados.Columns.Add(Me.GridColumn54)
        Me.gbCalculados.Columns.Add(Me.GridColumn55)
        Me.gbCalculados.Columns.Add(Me.GridColumn56)
        Me.gbCalculados.Columns.Add(Me.GridColumn57)
        Me.gbCalculados.Columns.Add(Me.GridColumn58)
        Me.gbCalculados.Columns.Add(Me.GridColumn59)
        Me.gbCalculados.Columns.Add(Me.GridColumn60)
        Me.gbCalculados.Columns.Add(Me.GridColumn61)
        Me.gbCalculados.Columns.Add(Me.GridColumn62)
        Me.gbCalculados.Columns.Add(Me.GridColumn63)
        Me.gbCalculados.Columns.Add(Me.GridColumn64)
        Me.gbCalculados.Columns.Add(Me.GridColumn65)
        Me.gbCalculados.Columns.Add(Me.GridColumn66)
        Me.gbCalculados.Columns.Add(Me.GridColumn67)
        Me.gbCalculados.Columns.Add(Me.GridColumn68)
        Me.gbCalculados.Name = "gbCalculados"
        Me.gbCalculados.VisibleIndex = 6
        Me.gbCalculados.Width = 2032
        '
        'GridColumn43
        '
        Me.GridColumn43.Caption = "PVP"
        Me.GridColumn43.FieldName = "pvp"
        Me.GridColumn43.Name = "GridColumn43"
        Me.GridColumn43.OptionsColumn.AllowEdit = False
        Me.GridColumn43.Visible = True
        '
        'GridColumn44
        '
        Me.GridColumn44.Caption = "% IMU"
        Me.GridColumn44.DisplayFormat.FormatString = "#,0.00#"
        Me.GridColumn44.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn44.FieldName = "porcentaje_imu"
        Me.GridColumn44.Name = "GridColumn44"
        Me.GridColumn44.OptionsColumn.AllowEdit = False
        Me.GridColumn44.Visible = True
        '
        'GridColumn45
        '
        Me.GridColumn45.Caption = "% Dscto"
        Me.GridColumn45.DisplayFormat.FormatString = "#,0.00##"
        Me.GridColumn45.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn45.FieldName = "porcentaje_dscto"
        Me.GridColumn45.Name = "GridColumn45"
        Me.GridColumn45.OptionsColumn.AllowEdit = False
        Me.GridColumn45.Visible = True
        '
        'GridColumn46
        '
        Me.GridColumn46.Caption = "% Prom."
        Me.GridColumn46.DisplayFormat.FormatString = "#,0.00#"
        Me.GridColumn46.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn46.FieldName = "porcentaje_prom"
        Me.GridColumn46.Name = "GridColumn46"
        Me.GridColumn46.OptionsColumn.AllowEdit = False
        Me.GridColumn46.Visible = True
        '
        'GridColumn47
        '
        Me.GridColumn47.Caption = "%GM SB"
        Me.GridColumn47.DisplayFormat.FormatString = "#,0.00#"
        Me.GridColumn47.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn47.FieldName = "porcentaje_gm_sb"
        Me.GridColumn47.Name = "GridColumn47"
        Me.GridColumn47.OptionsColumn.AllowEdit = False
        Me.GridColumn47.Visible = True
        '
        'GridColumn48
        '
        Me.GridColumn48.Caption = "Vta Retail"
        Me.GridColumn48.DisplayFormat.FormatString = "#,0.00##"
        Me.GridColumn48.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn48.FieldName = "vta_retail"
        Me.GridColumn48.Name = "GridColumn48"
        Me.GridColumn48.OptionsColumn.AllowEdit = False
        Me.GridColumn48.Visible = True
        '
        'GridColumn49
        '
        Me.GridColumn49.Caption = "Vta Neta (Sell Out)"
        Me.GridColumn49.DisplayFormat.FormatString = "#,0.00#"
        Me.GridColumn49.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn49.FieldName = "vta_neta_sell_out"
        Me.GridColumn49.Name = "GridColumn49"
        Me.GridColumn49.OptionsColumn.AllowEdit = False
        Me.GridColumn49.Visible = True
        Me.GridColumn49.Width = 122
        '
        'GridColumn50
        '
        Me.GridColumn50.Caption = "Vta Costo"
        Me.GridColumn50.DisplayFormat.FormatString = "#,0.00#"
        Me.GridColumn50.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn50.FieldName = "vta_costo"
        Me.GridColumn50.Name = "GridColumn50"
        Me.GridColumn50.OptionsColumn.AllowEdit = False
        Me.GridColumn50.Visible = True
        '
        'GridColumn51
        '
        Me.GridColumn51.Caption = "Contribución"
        Me.GridColumn51.DisplayFormat.FormatString = "#,0.00#"
        Me.GridColumn51.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn51.FieldName = "contribucion"
        Me.GridColumn51.Name = "GridColumn51"
        Me.GridColumn51.OptionsColumn.AllowEdit = False
        Me.GridColumn51.Visible = True
        Me.GridColumn51.Width = 94
        '
        'GridColumn52
        '
        Me.GridColumn52.Caption = "Tallas"
        Me.GridColumn52.ColumnEdit = Me.cbTallas
        Me.GridColumn52.FieldName = "tallas"
        Me.GridColumn52.Name = "GridColumn52"
        Me.GridColumn52.Visible = True
        '
        'cbTallas
        '
        Me.cbTallas.AutoHeight = False
        Me.cbTallas.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbTallas.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("tallas", "Tallas")})
        Me.cbTallas.DisplayMember = "tallas"
        Me.cbTallas.Name = "cbTallas"
        Me.cbTallas.ValueMember = "tallas"
        '
        'GridColumn53
        '
        Me.GridColumn53.Caption = "Curvas"
        Me.GridColumn53.ColumnEdit = Me.txtCurva
        Me.GridColumn53.FieldName = "curva"
        Me.GridColumn53.Name = "GridColumn53"
        Me.GridColumn53.OptionsColumn.AllowEdit = False
        Me.GridColumn53.Visible = True
        '
        'txtCurva
        '
        Me.txtCurva.AutoHeight = False
        Me.txtCurva.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.txtCurva.Mask.EditMask = "[0-9]-[0-9]-[0-9]-[0-9]-[0-9]-[0-9]-[0-9]"
        Me.txtCurva.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtCurva.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(45)
        Me.txtCurva.MaxLength = 13
        Me.txtCurva.Name = "txtCurva"
        '
        'GridColumn54
        '
        Me.GridColumn54.Caption = "Talla 1"
        Me.GridColumn54.DisplayFormat.FormatString = "{0:##}"
        Me.GridColumn54.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn54.FieldName = "talla1"
        Me.GridColumn54.Name = "GridColumn54"
        Me.GridColumn54.OptionsColumn.AllowEdit = False
        Me.GridColumn54.Visible = True
        '
        'GridColumn55
        '
        Me.GridColumn55.Caption = "Talla 2"
        Me.GridColumn55.DisplayFormat.FormatString = "{0:##}"
        Me.GridColumn55.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn55.FieldName = "talla2"
        Me.GridColumn55.Name = "GridColumn55"
        Me.GridColumn55.OptionsColumn.AllowEdit = False
        Me.GridColumn55.Visible = True
        '
        'GridColumn56
        '
        Me.GridColumn56.Caption = "Talla 3"
        Me.GridColumn56.DisplayFormat.FormatString = "{0:##}"
        Me.GridColumn56.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn56.FieldName = "talla3"
        Me.GridColumn56.Name = "GridColumn56"
        Me.GridColumn56.OptionsColumn.AllowEdit = False
        Me.GridColumn56.Visible = True
        '
        'GridColumn57
        '
        Me.GridColumn57.Caption = "Talla 4"
        Me.GridColumn57.DisplayFormat.FormatString = "{0:##}"
        Me.GridColumn57.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn57.FieldName = "talla4"
        Me.GridColumn57.Name = "GridColumn57"
        Me.GridColumn57.OptionsColumn.AllowEdit = False
        Me.GridColumn57.Visible = True
        '
        'GridColumn58
        '
        Me.GridColumn58.Caption = "Talla 5"
        Me.GridColumn58.DisplayFormat.FormatString = "{0:##}"
        Me.GridColumn58.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn58.FieldName = "talla5"
        Me.GridColumn58.Name = "GridColumn58"
        Me.GridColumn58.OptionsColumn.AllowEdit = False
        Me.GridColumn58.Visible = True
        '
        'GridColumn59
        '
        Me.GridColumn59.Caption = "Talla 6"
        Me.GridColumn59.DisplayFormat.FormatString = "{0:##}"
        Me.GridColumn59.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn59.FieldName = "talla6"
        Me.GridColumn59.Name = "GridColumn59"
        Me.GridColumn59.OptionsColumn.AllowEdit = False
        Me.GridColumn59.Visible = True
        '
        'GridColumn60
        '
        Me.GridColumn60.Caption = "Talla 7"
        Me.GridColumn60.DisplayFormat.FormatString = "{0:##}"
        Me.GridColumn60.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn60.FieldName = "talla7"
        Me.GridColumn60.Name = "GridColumn60"
        Me.GridColumn60.OptionsColumn.AllowEdit = False
        Me.GridColumn60.Visible = True
        '
        'GridColumn61
        '
        Me.GridColumn61.Caption = "Unds 1"
        Me.GridColumn61.DisplayFormat.FormatString = "{0:##}"
        Me.GridColumn61.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn61.FieldName = "unds1"
        Me.GridColumn61.Name = "GridColumn61"
        Me.GridColumn61.OptionsColumn.AllowEdit = False
        Me.GridColumn61.Visible = True
        '
        'GridColumn62
        '
        Me.GridColumn62.Caption = "Unds 2"
        Me.GridColumn62.DisplayFormat.FormatString = "{0:##}"
        Me.GridColumn62.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn62.FieldName = "unds2"
        Me.GridColumn62.Name = "GridColumn62"
        Me.GridColumn62.OptionsColumn.AllowEdit = False
        Me.GridColumn62.Visible = True
        '
        'GridColumn63
        '
        Me.GridColumn63.Caption = "Unds 3"
        Me.GridColumn63.DisplayFormat.FormatString = "{0:##}"
        Me.GridColumn63.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn63.FieldName = "unds3"
        Me.GridColumn63.Name = "GridColumn63"
        Me.GridColumn63.OptionsColumn.AllowEdit = False
        Me.GridColumn63.Visible = True
        '
        'GridColumn64
        '
        Me.GridColumn64.Caption = "Unds 4"
        Me.GridColumn64.DisplayFormat.FormatString = "{0:##}"
        Me.GridColumn64.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn64.FieldName = "unds4"
        Me.GridColumn64.Name = "GridColumn64"
        Me.GridColumn64.OptionsColumn.AllowEdit = False
        Me.GridColumn64.Visible = True
        '
        'GridColumn65
        '
        Me.GridColumn65.Caption = "Unds 5"
        Me.GridColumn65.DisplayFormat.FormatString = "{0:##}"
        Me.GridColumn65.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn65.FieldName = "unds5"
        Me.GridColumn65.Name = "GridColumn65"
        Me.GridColumn65.OptionsColumn.AllowEdit = False
        Me.GridColumn65.Visible = True
        '
        'GridColumn66
        '
        Me.GridColumn66.Caption = "Unds 6"
        Me.GridColumn66.DisplayFormat.FormatString = "{0:##}"
        Me.GridColumn66.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn66.FieldName = "unds6"
        Me.GridColumn66.Name = "GridColumn66"
        Me.GridColumn66.OptionsColumn.AllowEdit = False
        Me.GridColumn66.Visible = True
        '
        'GridColumn67
        '
        Me.GridColumn67.Caption = "Unds 7"
        Me.GridColumn67.DisplayFormat.FormatString = "{0:##}"
        Me.GridColumn67.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn67.FieldName = "unds7"
        Me.GridColumn67.Name = "GridColumn67"
        Me.GridColumn67.OptionsColumn.AllowEdit = False
        Me.GridColumn67.Visible = True
        '
        'GridColumn68
        '
        Me.GridColumn68.Caption = "Unds x Curva"
        Me.GridColumn68.DisplayFormat.FormatString = "{0:##}"
        Me.GridColumn68.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn68.FieldName = "unds_x_curva"
        Me.GridColumn68.Name = "GridColumn68"
        Me.GridColumn68.OptionsColumn.AllowEdit = False
        Me.GridColumn68.Visible = True
        Me.GridColumn68.Width = 91
        '
        'gbCantidadCurva
        '
        Me.gbCantidadCurva.AppearanceHeader.Options.UseTextOptions = True
        Me.gbCantidadCurva.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gbCantidadCurva.Caption = "CANTIDAD DE CURVA"
        Me.gbCantidadCurva.Children.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.gbCantCurvaCluster, Me.gbCantCurvaTRadicional, Me.gbCantCurvaTXD})
        Me.gbCantidadCurva.Name = "gbCantidadCurva"
        Me.gbCantidadCurva.VisibleIndex = 7
        Me.gbCantidadCurva.Width = 373
        '
        'gbCantCurvaCluster
        '
        Me.gbCantCurvaCluster.AppearanceHeader.Options.UseTextOptions = True
        Me.gbCantCurvaCluster.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gbCantCurvaCluster.Caption = "CLUSTER"
        Me.gbCantCurvaCluster.Columns.Add(Me.GridColumn69)
        Me.gbCantCurvaCluster.Columns.Add(Me.GridColumn70)
        Me.gbCantCurvaCluster.Columns.Add(Me.GridColumn71)
        Me.gbCantCurvaCluster.Name = "gbCantCurvaCluster"
        Me.gbCantCurvaCluster.VisibleIndex = 0
        Me.gbCantCurvaCluster.Width = 201
        '
        'GridColumn69
        '
        Me.GridColumn69.Caption = "A"
        Me.GridColumn69.DisplayFormat.FormatString = "{0:##}"
        Me.GridColumn69.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn69.FieldName = "curva_cluster_a"
        Me.GridColumn69.Name = "GridColumn69"
        Me.GridColumn69.OptionsColumn.AllowEdit = False
        Me.GridColumn69.Visible = True
        Me.GridColumn69.Width = 66
        '
        'GridColumn70
        '
        Me.GridColumn70.Caption = "B"
        Me.GridColumn70.DisplayFormat.FormatString = "{0:##}"
        Me.GridColumn70.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn70.FieldName = "curva_cluster_b"
        Me.GridColumn70.Name = "GridColumn70"
        Me.GridColumn70.OptionsColumn.AllowEdit = False
        Me.GridColumn70.Visible = True
        Me.GridColumn70.Width = 66
        '
        'GridColumn71
        '
        Me.GridColumn71.Caption = "C"
        Me.GridColumn71.DisplayFormat.FormatString = "{0:##}"
        Me.GridColumn71.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn71.FieldName = "curva_cluster_c"
        Me.GridColumn71.Name = "GridColumn71"
        Me.GridColumn71.OptionsColumn.AllowEdit = False
        Me.GridColumn71.Visible = True
        Me.GridColumn71.Width = 69
        '
        'gbCantCurvaTRadicional
        '
        Me.gbCantCurvaTRadicional.AppearanceHeader.Options.UseTextOptions = True
        Me.gbCantCurvaTRadicional.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gbCantCurvaTRadicional.Caption = "TRADICIONAL"
        Me.gbCantCurvaTRadicional.Columns.Add(Me.GridColumn72)
        Me.gbCantCurvaTRadicional.Name = "gbCantCurvaTRadicional"
        Me.gbCantCurvaTRadicional.VisibleIndex = 1
        Me.gbCantCurvaTRadicional.Width = 97
        '
        'GridColumn72
        '
        Me.GridColumn72.Caption = "Tradicional"
        Me.GridColumn72.DisplayFormat.FormatString = "{0:##}"
        Me.GridColumn72.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn72.FieldName = "curva_tradicional"
        Me.GridColumn72.Name = "GridColumn72"
        Me.GridColumn72.OptionsColumn.AllowEdit = False
        Me.GridColumn72.Visible = True
        Me.GridColumn72.Width = 97
        '
        'gbCantCurvaTXD
        '
        Me.gbCantCurvaTXD.AppearanceHeader.Options.UseTextOptions = True
        Me.gbCantCurvaTXD.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gbCantCurvaTXD.Caption = "T X D"
        Me.gbCantCurvaTXD.Columns.Add(Me.GridColumn73)
        Me.gbCantCurvaTXD.Name = "gbCantCurvaTXD"
        Me.gbCantCurvaTXD.VisibleIndex = 2
        Me.gbCantCurvaTXD.Width = 75
        '
        'GridColumn73
        '
        Me.GridColumn73.Caption = "Txd"
        Me.GridColumn73.DisplayFormat.FormatString = "{0:##}"
        Me.GridColumn73.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn73.FieldName = "curva_txd"
        Me.GridColumn73.Name = "GridColumn73"
        Me.GridColumn73.OptionsColumn.AllowEdit = False
        Me.GridColumn73.Visible = True
        '
        'gbDistribucion
        '
        Me.gbDistribucion.AppearanceHeader.Options.UseTextOptions = True
        Me.gbDistribucion.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gbDistribucion.Caption = "DISTRIBUCION"
        Me.gbDistribucion.Children.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.gbDistrCluster, Me.gbDistrTradicional, Me.gbDistrTXD})
        Me.gbDistribucion.Name = "gbDistribucion"
        Me.gbDistribucion.VisibleIndex = 8
        Me.gbDistribucion.Width = 399
        '
        'gbDistrCluster
        '
        Me.gbDistrCluster.AppearanceHeader.Options.UseTextOptions = True
        Me.gbDistrCluster.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gbDistrCluster.Caption = "CLUSTER"
        Me.gbDistrCluster.Columns.Add(Me.GridColumn74)
        Me.gbDistrCluster.Columns.Add(Me.GridColumn75)
        Me.gbDistrCluster.Columns.Add(Me.GridColumn76)
        Me.gbDistrCluster.Name = "gbDistrCluster"
        Me.gbDistrCluster.VisibleIndex = 0
        Me.gbDistrCluster.Width = 225
        '
        'GridColumn74
        '
        Me.GridColumn74.Caption = "A"
        Me.GridColumn74.DisplayFormat.FormatString = "{0:##}"
        Me.GridColumn74.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn74.FieldName = "dist_cluster_a"
        Me.GridColumn74.Name = "GridColumn74"
        Me.GridColumn74.OptionsColumn.AllowEdit = False
        Me.GridColumn74.Visible = True
        '
        'GridColumn75
        '
        Me.GridColumn75.Caption = "B"
        Me.GridColumn75.DisplayFormat.FormatString = "{0:##}"
        Me.GridColumn75.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn75.FieldName = "dist_cluster_b"
        Me.GridColumn75.Name = "GridColumn75"
        Me.GridColumn75.OptionsColumn.AllowEdit = False
        Me.GridColumn75.Visible = True
        '
        'GridColumn76
        '
        Me.GridColumn76.Caption = "C"
        Me.GridColumn76.DisplayFormat.FormatString = "{0:##}"
        Me.GridColumn76.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn76.FieldName = "dist_cluster_c"
        Me.GridColumn76.Name = "GridColumn76"
        Me.GridColumn76.OptionsColumn.AllowEdit = False
        Me.GridColumn76.Visible = True
        '
        'gbDistrTradicional
        '
        Me.gbDistrTradicional.AppearanceHeader.Options.UseTextOptions = True
        Me.gbDistrTradicional.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gbDistrTradicional.Caption = "TRADICIONAL"
        Me.gbDistrTradicional.Columns.Add(Me.GridColumn77)
        Me.gbDistrTradicional.Name = "gbDistrTradicional"
        Me.gbDistrTradicional.VisibleIndex = 1
        Me.gbDistrTradicional.Width = 99
        '
        'GridColumn77
        '
        Me.GridColumn77.Caption = "Tradicional"
        Me.GridColumn77.DisplayFormat.FormatString = "{0:##}"
        Me.GridColumn77.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn77.FieldName = "dist_tradicional"
        Me.GridColumn77.Name = "GridColumn77"
        Me.GridColumn77.OptionsColumn.AllowEdit = False
        Me.GridColumn77.Visible = True
        Me.GridColumn77.Width = 99
        '
        'gbDistrTXD
        '
        Me.gbDistrTXD.AppearanceHeader.Options.UseTextOptions = True
        Me.gbDistrTXD.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gbDistrTXD.Caption = "T X D"
        Me.gbDistrTXD.Columns.Add(Me.GridColumn78)
        Me.gbDistrTXD.Name = "gbDistrTXD"
        Me.gbDistrTXD.VisibleIndex = 2
        Me.gbDistrTXD.Width = 75
        '
        'GridColumn78
        '
        Me.GridColumn78.Caption = "Txd"
        Me.GridColumn78.DisplayFormat.FormatString = "{0:##}"
        Me.GridColumn78.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn78.FieldName = "dist_txd"
        Me.GridColumn78.Name = "GridColumn78"
        Me.GridColumn78.OptionsColumn.AllowEdit = False
        Me.GridColumn78.Visible = True
        '
        'gbUnidades
        '
        Me.gbUnidades.AppearanceHeader.Options.UseTextOptions = True
        Me.gbUnidades.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gbUnidades.Caption = "UNIDADES"
        Me.gbUnidades.Children.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.gbUnidCluster, Me.gbUnidTradicional, Me.gbUnidTxD})
        Me.gbUnidades.Name = "gbUnidades"
        Me.gbUnidades.VisibleIndex = 9
        Me.gbUnidades.Width = 385
        '
        'gbUnidCluster
        '
        Me.gbUnidCluster.AppearanceHeader.Options.UseTextOptions = True
        Me.gbUnidCluster.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gbUnidCluster.Caption = "CLUSTER"
        Me.gbUnidCluster.Columns.Add(Me.GridColumn79)
        Me.gbUnidCluster.Columns.Add(Me.GridColumn80)
        Me.gbUnidCluster.Columns.Add(Me.GridColumn81)
        Me.gbUnidCluster.Name = "gbUnidCluster"
        Me.gbUnidCluster.VisibleIndex = 0
        Me.gbUnidCluster.Width = 225
        '
        'GridColumn79
        '
        Me.GridColumn79.Caption = "A"
        Me.GridColumn79.DisplayFormat.FormatString = "{0:##}"
        Me.GridColumn79.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn79.FieldName = "unid_cluster_a"
        Me.GridColumn79.Name = "GridColumn79"
        Me.GridColumn79.OptionsColumn.AllowEdit = False
        Me.GridColumn79.Visible = True
        '
        'GridColumn80
        '
        Me.GridColumn80.Caption = "B"
        Me.GridColumn80.DisplayFormat.FormatString = "{0:##}"
        Me.GridColumn80.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn80.FieldName = "unid_cluster_b"
        Me.GridColumn80.Name = "GridColumn80"
        Me.GridColumn80.OptionsColumn.AllowEdit = False
        Me.GridColumn80.Visible = True
        '
        'GridColumn81
        '
        Me.GridColumn81.Caption = "C"
        Me.GridColumn81.DisplayFormat.FormatString = "{0:##}"
        Me.GridColumn81.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn81.FieldName = "unid_cluster_c"
        Me.GridColumn81.Name = "GridColumn81"
        Me.GridColumn81.OptionsColumn.AllowEdit = False
        Me.GridColumn81.Visible = True
        '
        'gbUnidTradicional
        '
        Me.gbUnidTradicional.AppearanceHeader.Options.UseTextOptions = True
        Me.gbUnidTradicional.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gbUnidTradicional.Caption = "TRADICIONAL"
        Me.gbUnidTradicional.Columns.Add(Me.GridColumn82)
        Me.gbUnidTradicional.Name = "gbUnidTradicional"
        Me.gbUnidTradicional.VisibleIndex = 1
        Me.gbUnidTradicional.Width = 85
        '
        'GridColumn82
        '
        Me.GridColumn82.Caption = "Tradicional"
        Me.GridColumn82.DisplayFormat.FormatString = "{0:##}"
        Me.GridColumn82.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn82.FieldName = "unid_tradicional"
        Me.GridColumn82.Name = "GridColumn82"
        Me.GridColumn82.OptionsColumn.AllowEdit = False
        Me.GridColumn82.Visible = True
        Me.GridColumn82.Width = 85
        '
        'gbUnidTxD
        '
        Me.gbUnidTxD.AppearanceHeader.Options.UseTextOptions = True
        Me.gbUnidTxD.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gbUnidTxD.Caption = "T X D"
        Me.gbUnidTxD.Columns.Add(Me.GridColumn83)
        Me.gbUnidTxD.Name = "gbUnidTxD"
        Me.gbUnidTxD.VisibleIndex = 2
        Me.gbUnidTxD.Width = 75
        '
        'GridColumn83
        '
        Me.GridColumn83.Caption = "Txd"
        Me.GridColumn83.DisplayFormat.FormatString = "{0:##}"
        Me.GridColumn83.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn83.FieldName = "unid_txd"
        Me.GridColumn83.Name = "GridColumn83"
        Me.GridColumn83.OptionsColumn.AllowEdit = False
        Me.GridColumn83.Visible = True
        '
        'gbUnidTotales
        '
        Me.gbUnidTotales.Columns.Add(Me.GridColumn84)
        Me.gbUnidTotales.Name = "gbUnidTotales"
        Me.gbUnidTotales.VisibleIndex = 10
        Me.gbUnidTotales.Width = 95
        '
        'GridColumn84
        '
        Me.GridColumn84.Caption = "Unds. Totales"
        Me.GridColumn84.DisplayFormat.FormatString = "{0:##}"
        Me.GridColumn84.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn84.FieldName = "unds_totales"
        Me.GridColumn84.Name = "GridColumn84"
        Me.GridColumn84.OptionsColumn.AllowEdit = False
        Me.GridColumn84.Visible = True
        Me.GridColumn84.Width = 95
        '
        'gbActivacion
        '
        Me.gbActivacion.AppearanceHeader.Options.UseTextOptions = True
        Me.gbActivacion.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gbActivacion.Caption = "ACTIVACIÓN INICIAL (CURVAS)"
        Me.gbActivacion.Children.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.gbActivaBoutique, Me.gbActivaTXD})
        Me.gbActivacion.Name = "gbActivacion"
        Me.gbActivacion.VisibleIndex = 11
        Me.gbActivacion.Width = 375
        '
        'gbActivaBoutique
        '
        Me.gbActivaBoutique.AppearanceHeader.Options.UseTextOptions = True
        Me.gbActivaBoutique.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gbActivaBoutique.Caption = "BOUTIQUES"
        Me.gbActivaBoutique.Columns.Add(Me.GridColumn85)
        Me.gbActivaBoutique.Columns.Add(Me.GridColumn86)
        Me.gbActivaBoutique.Columns.Add(Me.GridColumn87)
        Me.gbActivaBoutique.Name = "gbActivaBoutique"
        Me.gbActivaBoutique.VisibleIndex = 0
        Me.gbActivaBoutique.Width = 225
        '
        'GridColumn85
        '
        Me.GridColumn85.Caption = "A"
        Me.GridColumn85.DisplayFormat.FormatString = "{0:##}"
        Me.GridColumn85.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn85.FieldName = "boutique_a"
        Me.GridColumn85.Name = "GridColumn85"
        Me.GridColumn85.OptionsColumn.AllowEdit = False
        Me.GridColumn85.Visible = True
        '
        'GridColumn86
        '
        Me.GridColumn86.Caption = "B"
        Me.GridColumn86.DisplayFormat.FormatString = "{0:##}"
        Me.GridColumn86.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn86.FieldName = "boutique_b"
        Me.GridColumn86.Name = "GridColumn86"
        Me.GridColumn86.OptionsColumn.AllowEdit = False
        Me.GridColumn86.Visible = True
        '
        'GridColumn87
        '
        Me.GridColumn87.Caption = "C"
        Me.GridColumn87.DisplayFormat.FormatString = "{0:##}"
        Me.GridColumn87.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn87.FieldName = "boutique_c"
        Me.GridColumn87.Name = "GridColumn87"
        Me.GridColumn87.OptionsColumn.AllowEdit = False
        Me.GridColumn87.Visible = True
        '
        'gbActivaTXD
        '
        Me.gbActivaTXD.AppearanceHeader.Options.UseTextOptions = True
        Me.gbActivaTXD.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gbActivaTXD.Caption = "T X D"
        Me.gbActivaTXD.Columns.Add(Me.GridColumn88)
        Me.gbActivaTXD.Columns.Add(Me.GridColumn89)
        Me.gbActivaTXD.Name = "gbActivaTXD"
        Me.gbActivaTXD.VisibleIndex = 1
        Me.gbActivaTXD.Width = 150
        '
        'GridColumn88
        '
        Me.GridColumn88.Caption = "A"
        Me.GridColumn88.DisplayFormat.FormatString = "{0:##}"
        Me.GridColumn88.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn88.FieldName = "txd_a"
        Me.GridColumn88.Name = "GridColumn88"
        Me.GridColumn88.OptionsColumn.AllowEdit = False
        Me.GridColumn88.Visible = True
        '
        'GridColumn89
        '
        Me.GridColumn89.Caption = "B"
        Me.GridColumn89.DisplayFormat.FormatString = "{0:##}"
        Me.GridColumn89.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn89.FieldName = "txd_b"
        Me.GridColumn89.Name = "GridColumn89"
        Me.GridColumn89.OptionsColumn.AllowEdit = False
        Me.GridColumn89.Visible = True
        '
        'gbFechas
        '
        Me.gbFechas.AppearanceHeader.Options.UseTextOptions = True
        Me.gbFechas.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gbFechas.Columns.Add(Me.GridColumn90)
        Me.gbFechas.Columns.Add(Me.GridColumn92)
        Me.gbFechas.Columns.Add(Me.GridColumn93)
        Me.gbFechas.Columns.Add(Me.GridColumn105)
        Me.gbFechas.Columns.Add(Me.GridColumn107)
        Me.gbFechas.Columns.Add(Me.GridColumn106)
        Me.gbFechas.Columns.Add(Me.GridColumn94)
        Me.gbFechas.Columns.Add(Me.GridColumn95)
        Me.gbFechas.Columns.Add(Me.GridColumn96)
        Me.gbFechas.Columns.Add(Me.GridColumn97)
        Me.gbFechas.Name = "gbFechas"
        Me.gbFechas.VisibleIndex = 12
        Me.gbFechas.Width = 838
        '
        'GridColumn90
        '
        Me.GridColumn90.Caption = "Mes Activación"
        Me.GridColumn90.ColumnEdit = Me.cbMesActivacion
        Me.GridColumn90.FieldName = "mes_activacion"
        Me.GridColumn90.Name = "GridColumn90"
        Me.GridColumn90.OptionsColumn.AllowEdit = False
        Me.GridColumn90.Visible = True
        Me.GridColumn90.Width = 104
        '
        'cbMesActivacion
        '
        Me.cbMesActivacion.AutoHeight = False
        Me.cbMesActivacion.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbMesActivacion.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("mes_activacion", "Mes")})
        Me.cbMesActivacion.DisplayMember = "mes_activacion"
        Me.cbMesActivacion.Name = "cbMesActivacion"
        Me.cbMesActivacion.ValueMember = "mes_activacion"
        '
        'GridColumn92
        '
        Me.GridColumn92.Caption = "Fecha Tienda"
        Me.GridColumn92.FieldName = "fechatienda"
        Me.GridColumn92.Name = "GridColumn92"
        Me.GridColumn92.OptionsColumn.AllowEdit = False
        Me.GridColumn92.Visible = True
        Me.GridColumn92.Width = 94
        '
        'GridColumn93
        '
        Me.GridColumn93.Caption = "Fecha Plan"
        Me.GridColumn93.FieldName = "fecha_plan"
        Me.GridColumn93.Name = "GridColumn93"
        Me.GridColumn93.OptionsColumn.AllowEdit = False
        Me.GridColumn93.Visible = True
        '
        'GridColumn105
        '
        Me.GridColumn105.Caption = "Fecha Ajustada"
        Me.GridColumn105.FieldName = "fecha_ajustada"
        Me.GridColumn105.Name = "GridColumn105"
        Me.GridColumn105.OptionsColumn.AllowEdit = False
        Me.GridColumn105.Visible = True
        Me.GridColumn105.Width = 102
        '
        'GridColumn107
        '
        Me.GridColumn107.Caption = "Fecha Ampliada"
        Me.GridColumn107.FieldName = "fecha_ampliada"
        Me.GridColumn107.Name = "GridColumn107"
        Me.GridColumn107.OptionsColumn.AllowEdit = False
        Me.GridColumn107.Visible = True
        '
        'GridColumn106
        '
        Me.GridColumn106.Caption = "Fecha OC"
        Me.GridColumn106.FieldName = "fecha_compra_OC"
        Me.GridColumn106.Name = "GridColumn106"
        Me.GridColumn106.OptionsColumn.AllowEdit = False
        Me.GridColumn106.Visible = True
        '
        'GridColumn94
        '
        Me.GridColumn94.Caption = "Embarque"
        Me.GridColumn94.FieldName = "embarque"
        Me.GridColumn94.Name = "GridColumn94"
        Me.GridColumn94.OptionsColumn.AllowEdit = False
        Me.GridColumn94.Visible = True
        '
        'GridColumn95
        '
        Me.GridColumn95.Caption = "Detalle / Lote"
        Me.GridColumn95.FieldName = "detalle_lote"
        Me.GridColumn95.Name = "GridColumn95"
        Me.GridColumn95.OptionsColumn.AllowEdit = False
        Me.GridColumn95.Visible = True
        Me.GridColumn95.Width = 88
        '
        'GridColumn96
        '
        Me.GridColumn96.Caption = "Metros"
        Me.GridColumn96.FieldName = "metros"
        Me.GridColumn96.Name = "GridColumn96"
        Me.GridColumn96.OptionsColumn.AllowEdit = False
        Me.GridColumn96.Visible = True
        '
        'GridColumn97
        '
        Me.GridColumn97.Caption = "Costo"
        Me.GridColumn97.FieldName = "costo"
        Me.GridColumn97.Name = "GridColumn97"
        Me.GridColumn97.OptionsColumn.AllowEdit = False
        Me.GridColumn97.Visible = True
        '
        'gbReal
        '
        Me.gbReal.AppearanceHeader.Options.UseTextOptions = True
        Me.gbReal.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gbReal.Caption = "REAL"
        Me.gbReal.Columns.Add(Me.GridColumn98)
        Me.gbReal.Columns.Add(Me.GridColumn99)
        Me.gbReal.Name = "gbReal"
        Me.gbReal.VisibleIndex = 13
        Me.gbReal.Width = 194
        '
        'GridColumn98
        '
        Me.GridColumn98.Caption = "COSTO FOB $"
        Me.GridColumn98.FieldName = "costo_fob_me_real"
        Me.GridColumn98.Name = "GridColumn98"
        Me.GridColumn98.OptionsColumn.AllowEdit = False
        Me.GridColumn98.Visible = True
        Me.GridColumn98.Width = 97
        '
        'GridColumn99
        '
        Me.GridColumn99.Caption = "COSTO UNIT S/."
        Me.GridColumn99.FieldName = "costo_unit_mn_real"
        Me.GridColumn99.Name = "GridColumn99"
        Me.GridColumn99.OptionsColumn.AllowEdit = False
        Me.GridColumn99.Visible = True
        Me.GridColumn99.Width = 97
        '
        'gbAlmacen
        '
        Me.gbAlmacen.AppearanceHeader.Options.UseTextOptions = True
        Me.gbAlmacen.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gbAlmacen.Columns.Add(Me.GridColumn101)
        Me.gbAlmacen.Name = "gbAlmacen"
        Me.gbAlmacen.VisibleIndex = 14
        Me.gbAlmacen.Width = 75
        '
        'GridColumn101
        '
        Me.GridColumn101.Caption = "Almacén"
        Me.GridColumn101.ColumnEdit = Me.cbAlmacen
        Me.GridColumn101.FieldName = "idalmacen"
        Me.GridColumn101.Name = "GridColumn101"
        Me.GridColumn101.OptionsColumn.AllowEdit = False
        Me.GridColumn101.Visible = True
        '
        'cbAlmacen
        '
        Me.cbAlmacen.AutoHeight = False
        Me.cbAlmacen.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbAlmacen.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idalmacen", "idalmacen", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("almacen", "Almacén")})
        Me.cbAlmacen.DisplayMember = "almacen"
        Me.cbAlmacen.Name = "cbAlmacen"
        Me.cbAlmacen.ValueMember = "idalmacen"
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.ValueChecked = "01"
        Me.RepositoryItemCheckEdit1.ValueUnchecked = "02"
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        Me.RepositoryItemCheckEdit2.ValueChecked = "S"
        Me.RepositoryItemCheckEdit2.ValueUnchecked = "N"
        '
        'RepositoryItemBreadCrumbEdit1
        '
        Me.RepositoryItemBreadCrumbEdit1.AutoHeight = False
        Me.RepositoryItemBreadCrumbEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemBreadCrumbEdit1.Name = "RepositoryItemBreadCrumbEdit1"
        '
        'RepositoryItemComboBox1
        '
        Me.RepositoryItemComboBox1.AutoHeight = False
        Me.RepositoryItemComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox1.Name = "RepositoryItemComboBox1"
        '
        'PlanListaRowData
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1604, 620)
        Me.Controls.Add(Me.gcDetalle)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "PlanListaRowData"
        Me.Text = "Row Data"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbTallas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCurva, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbMesActivacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbAlmacen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemBreadCrumbEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
