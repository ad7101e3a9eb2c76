Partial Class SolicitudesRecepcion
    Inherits DevExpress.XtraEditors.XtraForm


    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SolicitudesRecepcion))
        Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition9 As DevExpress.XtraGrid.StyleFormatCondition
        Dim StyleFormatCondition10 As DevExpress.XtraGrid.StyleFormatCondition
        Dim StyleFormatCondition11 As DevExpress.XtraGrid.StyleFormatCondition
        Dim StyleFormatCondition2 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition3 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition4 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition5 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition6 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition7 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition8 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition12 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        StyleFormatCondition9 = New DevExpress.XtraGrid.StyleFormatCondition()
        StyleFormatCondition10 = New DevExpress.XtraGrid.StyleFormatCondition()
        StyleFormatCondition11 = New DevExpress.XtraGrid.StyleFormatCondition()
        Me.colCodEstado_P = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodEstado_H = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.btnRecepcionar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnExportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnActualizar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnAnular = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnRechazar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnAuditoria = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnHistorial = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnCancelaItem = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnSolicitud = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemMarqueeProgressBar3 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.RepositoryItemMarqueeProgressBar2 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.btnBuscar = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.deFechaFin = New DevExpress.XtraEditors.DateEdit()
        Me.deFechaInicio = New DevExpress.XtraEditors.DateEdit()
        Me.cmdSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.gcCabecera = New DevExpress.XtraGrid.GridControl()
        Me.gvCabecera = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.check_ok = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAprobado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.check_P = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn79 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn80 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProyecto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcDetalle = New DevExpress.XtraGrid.GridControl()
        Me.gvDetalle = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn40 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn41 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn42 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cbUM1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn43 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtDec = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GridColumn44 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn45 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn46 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn47 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn48 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn49 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn50 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn51 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn52 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn53 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn54 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidadSolicitada = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidadProformada = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn55 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn56 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboEstados1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn57 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txt = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.cbUM2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.RepositoryItemPopupContainerEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit()
        Me.chkFlag = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.cboEstados2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.gcCabeceraH = New DevExpress.XtraGrid.GridControl()
        Me.gvCabeceraH = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.check_H = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn32 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn33 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn34 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn35 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn36 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn37 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn38 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn39 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chk_ok = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.gcDetalleH = New DevExpress.XtraGrid.GridControl()
        Me.gvDetalleH = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn58 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn59 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn60 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cbUM3 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn61 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GridColumn62 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn63 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn64 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn65 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn66 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn67 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn68 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn69 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn70 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn71 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn72 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn73 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn74 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn75 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn76 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboEstados3 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn77 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn78 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemDateEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.RepositoryItemPopupContainerEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit()
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.XtraGridBlending2 = New DevExpress.XtraGrid.Blending.XtraGridBlending()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.XtraGridBlending3 = New DevExpress.XtraGrid.Blending.XtraGridBlending()
        Me.GridColumn81 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn82 = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.deFechaFin.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaFin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaInicio.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.gcCabecera, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvCabecera, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.check_ok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.check_P, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbUM1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboEstados1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbUM2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit1.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPopupContainerEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFlag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboEstados2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl2.SuspendLayout()
        CType(Me.gcCabeceraH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvCabeceraH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.check_H, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk_ok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcDetalleH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvDetalleH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbUM3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboEstados3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit2.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPopupContainerEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colCodEstado_P
        '
        Me.colCodEstado_P.Caption = "codigo_estado"
        Me.colCodEstado_P.FieldName = "codigo_estado"
        Me.colCodEstado_P.Name = "colCodEstado_P"
        Me.colCodEstado_P.Width = 95
        '
        'colCodEstado_H
        '
        Me.colCodEstado_H.Caption = "codigo_estado"
        Me.colCodEstado_H.FieldName = "codigo_estado"
        Me.colCodEstado_H.Name = "colCodEstado_H"
        Me.colCodEstado_H.OptionsColumn.AllowEdit = False
        Me.colCodEstado_H.Width = 95
        '
        'AlertControl1
        '
        Me.AlertControl1.LookAndFeel.SkinName = "Blue"
        Me.AlertControl1.LookAndFeel.UseDefaultLookAndFeel = False
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2})
        Me.BarManager1.Controller = Me.BarAndDockingController1
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnSalir, Me.btnExportar, Me.btnRecepcionar, Me.btnActualizar, Me.BarEditItem1, Me.btnAuditoria, Me.btnRechazar, Me.btnAnular, Me.btnHistorial, Me.btnCancelaItem, Me.btnSolicitud})
        Me.BarManager1.MaxItemId = 104
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.RepositoryItemMarqueeProgressBar1, Me.RepositoryItemMarqueeProgressBar2, Me.RepositoryItemMarqueeProgressBar3})
        Me.BarManager1.StatusBar = Me.Bar2
        '
        'Bar2
        '
        Me.Bar2.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bar2.Appearance.Options.UseFont = True
        Me.Bar2.BarName = "Custom 4"
        Me.Bar2.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnRecepcionar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnActualizar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAnular, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnRechazar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAuditoria, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnHistorial, True), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Width, Me.BarEditItem1, "", False, True, True, 258), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar2.OptionsBar.AllowQuickCustomization = False
        Me.Bar2.OptionsBar.DrawDragBorder = False
        Me.Bar2.OptionsBar.MultiLine = True
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.Text = "Custom 4"
        '
        'btnRecepcionar
        '
        Me.btnRecepcionar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRecepcionar.Appearance.Options.UseFont = True
        Me.btnRecepcionar.Caption = "Recepcionar [F2]"
        Me.btnRecepcionar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnRecepcionar.Id = 81
        Me.btnRecepcionar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F2)
        Me.btnRecepcionar.LargeGlyph = CType(resources.GetObject("btnRecepcionar.LargeGlyph"), System.Drawing.Image)
        Me.btnRecepcionar.Name = "btnRecepcionar"
        '
        'btnExportar
        '
        Me.btnExportar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnExportar.Appearance.Options.UseFont = True
        Me.btnExportar.Caption = "Exportar [F4]"
        Me.btnExportar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnExportar.Id = 76
        Me.btnExportar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F4)
        Me.btnExportar.LargeGlyph = CType(resources.GetObject("btnExportar.LargeGlyph"), System.Drawing.Image)
        Me.btnExportar.Name = "btnExportar"
        '
        'btnActualizar
        '
        Me.btnActualizar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnActualizar.Appearance.Options.UseFont = True
        Me.btnActualizar.Caption = "Actualizar [F5]"
        Me.btnActualizar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnActualizar.Id = 83
        Me.btnActualizar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.btnActualizar.LargeGlyph = CType(resources.GetObject("btnActualizar.LargeGlyph"), System.Drawing.Image)
        Me.btnActualizar.Name = "btnActualizar"
        '
        'btnAnular
        '
        Me.btnAnular.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnAnular.Appearance.Options.UseFont = True
        Me.btnAnular.Caption = "Anular"
        Me.btnAnular.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnAnular.Id = 96
        Me.btnAnular.LargeGlyph = My.Resources.Resources.block2
        Me.btnAnular.Name = "btnAnular"
        '
        'btnRechazar
        '
        Me.btnRechazar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnRechazar.Appearance.Options.UseFont = True
        Me.btnRechazar.Caption = "Rechazar"
        Me.btnRechazar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnRechazar.Id = 95
        Me.btnRechazar.LargeGlyph = My.Resources.Resources.delete1
        Me.btnRechazar.Name = "btnRechazar"
        '
        'btnAuditoria
        '
        Me.btnAuditoria.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnAuditoria.Appearance.Options.UseFont = True
        Me.btnAuditoria.Caption = "Auditoria [F12]"
        Me.btnAuditoria.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnAuditoria.Id = 94
        Me.btnAuditoria.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F12)
        Me.btnAuditoria.LargeGlyph = CType(resources.GetObject("btnAuditoria.LargeGlyph"), System.Drawing.Image)
        Me.btnAuditoria.Name = "btnAuditoria"
        '
        'btnHistorial
        '
        Me.btnHistorial.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnHistorial.Appearance.Options.UseFont = True
        Me.btnHistorial.Caption = "Historial Precios"
        Me.btnHistorial.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnHistorial.Id = 97
        Me.btnHistorial.LargeGlyph = My.Resources.Resources.search_page
        Me.btnHistorial.Name = "btnHistorial"
        '
        'btnCancelaItem
        '
        Me.btnCancelaItem.Caption = "Item"
        Me.btnCancelaItem.Id = 101
        Me.btnCancelaItem.Name = "btnCancelaItem"
        '
        'btnSolicitud
        '
        Me.btnSolicitud.Caption = "Solicitud"
        Me.btnSolicitud.Id = 102
        Me.btnSolicitud.Name = "btnSolicitud"
        '
        'BarEditItem1
        '
        Me.BarEditItem1.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarEditItem1.Edit = Me.RepositoryItemMarqueeProgressBar3
        Me.BarEditItem1.Id = 93
        Me.BarEditItem1.Name = "BarEditItem1"
        Me.BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.BarEditItem1.Width = 100
        '
        'RepositoryItemMarqueeProgressBar3
        '
        Me.RepositoryItemMarqueeProgressBar3.LookAndFeel.SkinName = "VS2010"
        Me.RepositoryItemMarqueeProgressBar3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RepositoryItemMarqueeProgressBar3.Name = "RepositoryItemMarqueeProgressBar3"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnSalir.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalir.Appearance.Options.UseFont = True
        Me.btnSalir.Caption = "Salir"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnSalir.Id = 74
        Me.btnSalir.LargeGlyph = CType(resources.GetObject("btnSalir.LargeGlyph"), System.Drawing.Image)
        Me.btnSalir.Name = "btnSalir"
        '
        'BarAndDockingController1
        '
        Me.BarAndDockingController1.AppearancesDocking.PanelCaption.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarAndDockingController1.AppearancesDocking.PanelCaption.Options.UseFont = True
        Me.BarAndDockingController1.AppearancesDocking.PanelCaption.Options.UseTextOptions = True
        Me.BarAndDockingController1.AppearancesDocking.PanelCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarAndDockingController1.AppearancesDocking.PanelCaptionActive.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarAndDockingController1.AppearancesDocking.PanelCaptionActive.Options.UseFont = True
        Me.BarAndDockingController1.AppearancesDocking.PanelCaptionActive.Options.UseTextOptions = True
        Me.BarAndDockingController1.AppearancesDocking.PanelCaptionActive.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarAndDockingController1.AppearancesRibbon.PageGroupCaption.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarAndDockingController1.AppearancesRibbon.PageGroupCaption.Options.UseFont = True
        Me.BarAndDockingController1.LookAndFeel.SkinName = "Blue"
        Me.BarAndDockingController1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BarAndDockingController1.PropertiesBar.AllowLinkLighting = False
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlTop.Size = New System.Drawing.Size(1210, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 556)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1210, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 556)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1210, 0)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 556)
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'RepositoryItemMarqueeProgressBar1
        '
        Me.RepositoryItemMarqueeProgressBar1.LookAndFeel.SkinName = "VS2010"
        Me.RepositoryItemMarqueeProgressBar1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RepositoryItemMarqueeProgressBar1.Name = "RepositoryItemMarqueeProgressBar1"
        '
        'RepositoryItemMarqueeProgressBar2
        '
        Me.RepositoryItemMarqueeProgressBar2.LookAndFeel.SkinName = "VS2010"
        Me.RepositoryItemMarqueeProgressBar2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RepositoryItemMarqueeProgressBar2.Name = "RepositoryItemMarqueeProgressBar2"
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl1.Controls.Add(Me.btnBuscar)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.deFechaFin)
        Me.GroupControl1.Controls.Add(Me.deFechaInicio)
        Me.GroupControl1.Location = New System.Drawing.Point(5, 5)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(1195, 33)
        Me.GroupControl1.TabIndex = 7
        Me.GroupControl1.Text = "GroupControl1"
        '
        'btnBuscar
        '
        Me.btnBuscar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnBuscar.Appearance.Options.UseFont = True
        Me.btnBuscar.Image = CType(resources.GetObject("btnBuscar.Image"), System.Drawing.Image)
        Me.btnBuscar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnBuscar.Location = New System.Drawing.Point(301, 0)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(33, 33)
        Me.btnBuscar.TabIndex = 2
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Location = New System.Drawing.Point(159, 8)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(16, 15)
        Me.LabelControl6.TabIndex = 225
        Me.LabelControl6.Text = "Al :"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Location = New System.Drawing.Point(10, 8)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(25, 15)
        Me.LabelControl5.TabIndex = 224
        Me.LabelControl5.Text = "Del :"
        '
        'deFechaFin
        '
        Me.deFechaFin.EditValue = Nothing
        Me.deFechaFin.EnterMoveNextControl = True
        Me.deFechaFin.Location = New System.Drawing.Point(179, 5)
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
        Me.deFechaFin.Properties.LookAndFeel.SkinName = "Blue"
        Me.deFechaFin.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deFechaFin.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.deFechaFin.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.deFechaFin.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFechaFin.Size = New System.Drawing.Size(90, 21)
        Me.deFechaFin.TabIndex = 1
        '
        'deFechaInicio
        '
        Me.deFechaInicio.EditValue = Nothing
        Me.deFechaInicio.EnterMoveNextControl = True
        Me.deFechaInicio.Location = New System.Drawing.Point(39, 5)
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
        Me.deFechaInicio.Properties.LookAndFeel.SkinName = "Blue"
        Me.deFechaInicio.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deFechaInicio.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.deFechaInicio.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.deFechaInicio.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFechaInicio.Size = New System.Drawing.Size(90, 21)
        Me.deFechaInicio.TabIndex = 0
        '
        'cmdSalir
        '
        Me.cmdSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdSalir.Location = New System.Drawing.Point(-239, 370)
        Me.cmdSalir.Name = "cmdSalir"
        Me.cmdSalir.Size = New System.Drawing.Size(75, 23)
        Me.cmdSalir.TabIndex = 8
        Me.cmdSalir.TabStop = False
        Me.cmdSalir.Text = "cmdSalir"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl1.LookAndFeel.SkinName = "Blue"
        Me.XtraTabControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1210, 556)
        Me.XtraTabControl1.TabIndex = 10
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Appearance.Header.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XtraTabPage1.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage1.Appearance.Header.Options.UseTextOptions = True
        Me.XtraTabPage1.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabPage1.Controls.Add(Me.SplitContainerControl1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1205, 528)
        Me.XtraTabPage1.Text = "Pendientes"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainerControl1.Horizontal = False
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 3)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.gcCabecera)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.gcDetalle)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1203, 522)
        Me.SplitContainerControl1.SplitterPosition = 225
        Me.SplitContainerControl1.TabIndex = 1
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'gcCabecera
        '
        Me.gcCabecera.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gcCabecera.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcCabecera.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.gcCabecera.Location = New System.Drawing.Point(0, 0)
        Me.gcCabecera.LookAndFeel.SkinName = "Blue"
        Me.gcCabecera.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcCabecera.MainView = Me.gvCabecera
        Me.gcCabecera.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.gcCabecera.Name = "gcCabecera"
        Me.gcCabecera.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.check_P, Me.check_ok})
        Me.gcCabecera.Size = New System.Drawing.Size(1203, 225)
        Me.gcCabecera.TabIndex = 1
        Me.gcCabecera.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvCabecera})
        '
        'gvCabecera
        '
        Me.gvCabecera.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvCabecera.Appearance.FooterPanel.Options.UseFont = True
        Me.gvCabecera.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvCabecera.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvCabecera.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvCabecera.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvCabecera.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn14, Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn12, Me.colAprobado, Me.GridColumn15, Me.colCodEstado_P, Me.GridColumn30, Me.GridColumn31, Me.GridColumn4, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn10, Me.GridColumn13, Me.GridColumn20, Me.GridColumn21, Me.GridColumn23, Me.GridColumn24, Me.GridColumn28, Me.GridColumn79, Me.GridColumn80, Me.colProyecto})
        Me.gvCabecera.FixedLineWidth = 1
        Me.gvCabecera.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        StyleFormatCondition1.ApplyToRow = True
        StyleFormatCondition1.Column = Me.colCodEstado_P
        StyleFormatCondition1.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition1.Value1 = "09"
        StyleFormatCondition9.ApplyToRow = True
        StyleFormatCondition9.Column = Me.colCodEstado_P
        StyleFormatCondition9.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition9.Value1 = "25"
        StyleFormatCondition10.ApplyToRow = True
        StyleFormatCondition10.Column = Me.colCodEstado_P
        StyleFormatCondition10.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition10.Value1 = "10"
        StyleFormatCondition11.ApplyToRow = True
        StyleFormatCondition11.Column = Me.colCodEstado_P
        StyleFormatCondition11.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition11.Value1 = "26"
        StyleFormatCondition2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Strikeout)
        StyleFormatCondition2.Appearance.Options.UseFont = True
        StyleFormatCondition2.ApplyToRow = True
        StyleFormatCondition2.Column = Me.colCodEstado_P
        StyleFormatCondition2.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition2.Value1 = "05"
        StyleFormatCondition3.ApplyToRow = True
        StyleFormatCondition3.Column = Me.colCodEstado_P
        StyleFormatCondition3.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition3.Value1 = "06"
        Me.gvCabecera.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition1, StyleFormatCondition9, StyleFormatCondition10, StyleFormatCondition11, StyleFormatCondition2, StyleFormatCondition3})
        Me.gvCabecera.GridControl = Me.gcCabecera
        Me.gvCabecera.GroupFormat = "{2}  {1}"
        Me.gvCabecera.GroupPanelText = "Arrastre aqui las columnas que desea agrupar"
        Me.gvCabecera.Name = "gvCabecera"
        Me.gvCabecera.OptionsBehavior.AllowIncrementalSearch = True
        Me.gvCabecera.OptionsPrint.AutoWidth = False
        Me.gvCabecera.OptionsPrint.PrintDetails = True
        Me.gvCabecera.OptionsPrint.PrintFilterInfo = True
        Me.gvCabecera.OptionsSelection.MultiSelect = True
        Me.gvCabecera.OptionsView.AutoCalcPreviewLineCount = True
        Me.gvCabecera.OptionsView.ColumnAutoWidth = False
        Me.gvCabecera.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.SmartTag
        Me.gvCabecera.OptionsView.ShowAutoFilterRow = True
        Me.gvCabecera.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.gvCabecera.OptionsView.ShowFooter = True
        Me.gvCabecera.OptionsView.ShowGroupPanel = False
        Me.gvCabecera.PaintStyleName = "Skin"
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Recepcionar"
        Me.GridColumn14.ColumnEdit = Me.check_ok
        Me.GridColumn14.FieldName = "ok"
        Me.GridColumn14.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 0
        Me.GridColumn14.Width = 88
        '
        'check_ok
        '
        Me.check_ok.AutoHeight = False
        Me.check_ok.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.check_ok.Name = "check_ok"
        Me.check_ok.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.check_ok.ValueGrayed = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "idsolicitud"
        Me.GridColumn1.FieldName = "idsolicitud"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Width = 69
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Documento"
        Me.GridColumn2.FieldName = "documento"
        Me.GridColumn2.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "idsolicitud", "Total de registros: {0: #,#0}")})
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 125
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Fecha"
        Me.GridColumn3.DisplayFormat.FormatString = "d"
        Me.GridColumn3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn3.FieldName = "fecha_solicitud"
        Me.GridColumn3.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn3.GroupFormat.FormatString = "d"
        Me.GridColumn3.GroupFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 45
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Entrega"
        Me.GridColumn12.DisplayFormat.FormatString = "d"
        Me.GridColumn12.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn12.FieldName = "fecha_entrega"
        Me.GridColumn12.GroupFormat.FormatString = "d"
        Me.GridColumn12.GroupFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.OptionsColumn.AllowEdit = False
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 3
        Me.GridColumn12.Width = 56
        '
        'colAprobado
        '
        Me.colAprobado.Caption = "Aprobado"
        Me.colAprobado.ColumnEdit = Me.check_P
        Me.colAprobado.FieldName = "flag_aprobado"
        Me.colAprobado.Name = "colAprobado"
        Me.colAprobado.OptionsColumn.AllowEdit = False
        Me.colAprobado.Width = 67
        '
        'check_P
        '
        Me.check_P.AutoHeight = False
        Me.check_P.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.check_P.Name = "check_P"
        Me.check_P.ValueChecked = "S"
        Me.check_P.ValueUnchecked = "N"
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Estado"
        Me.GridColumn15.FieldName = "estado"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.OptionsColumn.AllowEdit = False
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 9
        Me.GridColumn15.Width = 50
        '
        'GridColumn30
        '
        Me.GridColumn30.Caption = "Recepcionado"
        Me.GridColumn30.ColumnEdit = Me.check_P
        Me.GridColumn30.FieldName = "flag_recepcionado"
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.OptionsColumn.AllowEdit = False
        Me.GridColumn30.Width = 91
        '
        'GridColumn31
        '
        Me.GridColumn31.Caption = "Rechazado"
        Me.GridColumn31.ColumnEdit = Me.check_P
        Me.GridColumn31.FieldName = "flag_rechazado"
        Me.GridColumn31.Name = "GridColumn31"
        Me.GridColumn31.OptionsColumn.AllowEdit = False
        Me.GridColumn31.Width = 74
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "idauditoria"
        Me.GridColumn4.FieldName = "idauditoria"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Width = 73
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn6.Caption = "Cant. Solicitada"
        Me.GridColumn6.DisplayFormat.FormatString = "n4"
        Me.GridColumn6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn6.FieldName = "cantidad_solicitada"
        Me.GridColumn6.GroupFormat.FormatString = "n4"
        Me.GridColumn6.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cantidad_solicitada", "{0: #,#.0000}")})
        Me.GridColumn6.Width = 99
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn7.Caption = "Cant. Atendida"
        Me.GridColumn7.DisplayFormat.FormatString = "n4"
        Me.GridColumn7.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn7.FieldName = "cantidad_atendida"
        Me.GridColumn7.GroupFormat.FormatString = "n4"
        Me.GridColumn7.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cantidad_atendida", "{0: #,#.0000}")})
        Me.GridColumn7.Width = 95
        '
        'GridColumn8
        '
        Me.GridColumn8.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn8.Caption = "Cant. Proforma"
        Me.GridColumn8.DisplayFormat.FormatString = "n4"
        Me.GridColumn8.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn8.FieldName = "cantidad_proforma"
        Me.GridColumn8.GroupFormat.FormatString = "n4"
        Me.GridColumn8.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cantidad_proforma", "{0: #,#.0000}")})
        Me.GridColumn8.Width = 97
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Titulo"
        Me.GridColumn10.FieldName = "titulo_uso"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.AllowEdit = False
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 4
        Me.GridColumn10.Width = 78
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Area Trabajo"
        Me.GridColumn13.FieldName = "area_trabajo"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.OptionsColumn.AllowEdit = False
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 10
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "T.C."
        Me.GridColumn20.FieldName = "tipo_cambio"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.OptionsColumn.AllowEdit = False
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 5
        Me.GridColumn20.Width = 58
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "Total Soles"
        Me.GridColumn21.DisplayFormat.FormatString = "n"
        Me.GridColumn21.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn21.FieldName = "importe_soles"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.OptionsColumn.AllowEdit = False
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 7
        Me.GridColumn21.Width = 92
        '
        'GridColumn23
        '
        Me.GridColumn23.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GridColumn23.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn23.Caption = "Total Dolares"
        Me.GridColumn23.DisplayFormat.FormatString = "n"
        Me.GridColumn23.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn23.FieldName = "importe_dolares"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.OptionsColumn.AllowEdit = False
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 8
        Me.GridColumn23.Width = 104
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "Moneda"
        Me.GridColumn24.FieldName = "moneda"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.OptionsColumn.AllowEdit = False
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 6
        Me.GridColumn24.Width = 76
        '
        'GridColumn28
        '
        Me.GridColumn28.Caption = "Aprobado Por"
        Me.GridColumn28.FieldName = "user_aprobador"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.OptionsColumn.AllowEdit = False
        Me.GridColumn28.Visible = True
        Me.GridColumn28.VisibleIndex = 11
        Me.GridColumn28.Width = 88
        '
        'GridColumn79
        '
        Me.GridColumn79.Caption = "Días de Atraso"
        Me.GridColumn79.FieldName = "dias_atraso"
        Me.GridColumn79.Name = "GridColumn79"
        Me.GridColumn79.Visible = True
        Me.GridColumn79.VisibleIndex = 12
        '
        'GridColumn80
        '
        Me.GridColumn80.Caption = "Obs"
        Me.GridColumn80.FieldName = "obs"
        Me.GridColumn80.Name = "GridColumn80"
        Me.GridColumn80.OptionsColumn.AllowEdit = False
        Me.GridColumn80.Visible = True
        Me.GridColumn80.VisibleIndex = 13
        '
        'colProyecto
        '
        Me.colProyecto.Caption = "Proyecto"
        Me.colProyecto.FieldName = "proyecto"
        Me.colProyecto.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.colProyecto.Name = "colProyecto"
        Me.colProyecto.OptionsColumn.AllowEdit = False
        '
        'gcDetalle
        '
        Me.gcDetalle.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gcDetalle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcDetalle.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.gcDetalle.Location = New System.Drawing.Point(0, 0)
        Me.gcDetalle.LookAndFeel.SkinName = "Blue"
        Me.gcDetalle.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcDetalle.LookAndFeel.UseWindowsXPTheme = True
        Me.gcDetalle.MainView = Me.gvDetalle
        Me.gcDetalle.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.gcDetalle.Name = "gcDetalle"
        Me.gcDetalle.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.txt, Me.txtDec, Me.cbUM2, Me.RepositoryItemDateEdit1, Me.RepositoryItemPopupContainerEdit1, Me.chkFlag, Me.cboEstados2, Me.cbUM1, Me.cboEstados1})
        Me.gcDetalle.Size = New System.Drawing.Size(1203, 291)
        Me.gcDetalle.TabIndex = 17
        Me.gcDetalle.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvDetalle})
        '
        'gvDetalle
        '
        Me.gvDetalle.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvDetalle.Appearance.FooterPanel.Options.UseFont = True
        Me.gvDetalle.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvDetalle.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvDetalle.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvDetalle.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvDetalle.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn40, Me.GridColumn41, Me.GridColumn42, Me.GridColumn43, Me.GridColumn44, Me.GridColumn45, Me.GridColumn46, Me.GridColumn47, Me.GridColumn48, Me.GridColumn49, Me.GridColumn50, Me.GridColumn51, Me.GridColumn52, Me.GridColumn53, Me.GridColumn54, Me.colCantidadSolicitada, Me.colCantidadProformada, Me.GridColumn55, Me.GridColumn56, Me.GridColumn57, Me.GridColumn81})
        Me.gvDetalle.FixedLineWidth = 1
        Me.gvDetalle.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.gvDetalle.GridControl = Me.gcDetalle
        Me.gvDetalle.GroupFormat = "{2}  {1}"
        Me.gvDetalle.GroupPanelText = "Arrastre aqui las columnas que desea agrupar"
        Me.gvDetalle.Name = "gvDetalle"
        Me.gvDetalle.OptionsBehavior.AllowIncrementalSearch = True
        Me.gvDetalle.OptionsBehavior.EditorShowMode = DevExpress.Utils.EditorShowMode.MouseUp
        Me.gvDetalle.OptionsNavigation.EnterMoveNextColumn = True
        Me.gvDetalle.OptionsPrint.AutoWidth = False
        Me.gvDetalle.OptionsPrint.PrintDetails = True
        Me.gvDetalle.OptionsPrint.PrintFilterInfo = True
        Me.gvDetalle.OptionsView.AutoCalcPreviewLineCount = True
        Me.gvDetalle.OptionsView.ColumnAutoWidth = False
        Me.gvDetalle.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.SmartTag
        Me.gvDetalle.OptionsView.ShowAutoFilterRow = True
        Me.gvDetalle.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.gvDetalle.OptionsView.ShowFooter = True
        Me.gvDetalle.OptionsView.ShowGroupPanel = False
        Me.gvDetalle.PaintStyleName = "Skin"
        '
        'GridColumn40
        '
        Me.GridColumn40.Caption = "Código"
        Me.GridColumn40.FieldName = "codigo_producto"
        Me.GridColumn40.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn40.Name = "GridColumn40"
        Me.GridColumn40.OptionsColumn.ReadOnly = True
        Me.GridColumn40.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn40.Visible = True
        Me.GridColumn40.VisibleIndex = 0
        Me.GridColumn40.Width = 50
        '
        'GridColumn41
        '
        Me.GridColumn41.Caption = "Descripción"
        Me.GridColumn41.FieldName = "descripcion_articulo"
        Me.GridColumn41.Name = "GridColumn41"
        Me.GridColumn41.OptionsColumn.ReadOnly = True
        Me.GridColumn41.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "codigo_producto", "Total de registros: {0: #,#0}")})
        Me.GridColumn41.Visible = True
        Me.GridColumn41.VisibleIndex = 1
        Me.GridColumn41.Width = 115
        '
        'GridColumn42
        '
        Me.GridColumn42.Caption = "U.M."
        Me.GridColumn42.ColumnEdit = Me.cbUM1
        Me.GridColumn42.FieldName = "codigo_unimed"
        Me.GridColumn42.Name = "GridColumn42"
        Me.GridColumn42.OptionsColumn.AllowEdit = False
        Me.GridColumn42.Visible = True
        Me.GridColumn42.VisibleIndex = 2
        Me.GridColumn42.Width = 40
        '
        'cbUM1
        '
        Me.cbUM1.AutoHeight = False
        Me.cbUM1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbUM1.DisplayMember = "abreviado"
        Me.cbUM1.Name = "cbUM1"
        Me.cbUM1.ValueMember = "codigo_unimed"
        '
        'GridColumn43
        '
        Me.GridColumn43.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn43.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn43.Caption = "Cant."
        Me.GridColumn43.ColumnEdit = Me.txtDec
        Me.GridColumn43.DisplayFormat.FormatString = "n4"
        Me.GridColumn43.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn43.FieldName = "cantidad_solicitada"
        Me.GridColumn43.GroupFormat.FormatString = "n4"
        Me.GridColumn43.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn43.Name = "GridColumn43"
        Me.GridColumn43.OptionsColumn.AllowEdit = False
        Me.GridColumn43.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cantidad_solicitada", "{0: #,#.0000}")})
        Me.GridColumn43.Visible = True
        Me.GridColumn43.VisibleIndex = 3
        Me.GridColumn43.Width = 41
        '
        'txtDec
        '
        Me.txtDec.Appearance.Options.UseTextOptions = True
        Me.txtDec.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDec.AutoHeight = False
        Me.txtDec.DisplayFormat.FormatString = "n4"
        Me.txtDec.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDec.EditFormat.FormatString = "n4"
        Me.txtDec.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDec.Mask.EditMask = "n4"
        Me.txtDec.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtDec.Name = "txtDec"
        '
        'GridColumn44
        '
        Me.GridColumn44.Caption = "flag_inafecto"
        Me.GridColumn44.FieldName = "flag_inafecto"
        Me.GridColumn44.Name = "GridColumn44"
        Me.GridColumn44.OptionsColumn.AllowEdit = False
        Me.GridColumn44.Width = 86
        '
        'GridColumn45
        '
        Me.GridColumn45.AppearanceCell.BackColor = System.Drawing.Color.White
        Me.GridColumn45.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn45.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn45.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn45.Caption = "P.U."
        Me.GridColumn45.ColumnEdit = Me.txtDec
        Me.GridColumn45.DisplayFormat.FormatString = "n4"
        Me.GridColumn45.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn45.FieldName = "precio_referencial"
        Me.GridColumn45.GroupFormat.FormatString = "0.000"
        Me.GridColumn45.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn45.Name = "GridColumn45"
        Me.GridColumn45.OptionsColumn.AllowEdit = False
        Me.GridColumn45.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "precio_unitario", "{0: #,#.00}")})
        Me.GridColumn45.Visible = True
        Me.GridColumn45.VisibleIndex = 4
        Me.GridColumn45.Width = 33
        '
        'GridColumn46
        '
        Me.GridColumn46.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn46.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn46.Caption = "Total"
        Me.GridColumn46.ColumnEdit = Me.txtDec
        Me.GridColumn46.DisplayFormat.FormatString = "n"
        Me.GridColumn46.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn46.FieldName = "importe_total"
        Me.GridColumn46.GroupFormat.FormatString = "n"
        Me.GridColumn46.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn46.Name = "GridColumn46"
        Me.GridColumn46.OptionsColumn.AllowEdit = False
        Me.GridColumn46.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_total", "{0: #,#.00}")})
        Me.GridColumn46.Visible = True
        Me.GridColumn46.VisibleIndex = 5
        Me.GridColumn46.Width = 41
        '
        'GridColumn47
        '
        Me.GridColumn47.Caption = "Fecha Entrega"
        Me.GridColumn47.FieldName = "fecha_entrega"
        Me.GridColumn47.Name = "GridColumn47"
        Me.GridColumn47.OptionsColumn.AllowEdit = False
        Me.GridColumn47.Visible = True
        Me.GridColumn47.VisibleIndex = 9
        '
        'GridColumn48
        '
        Me.GridColumn48.Caption = "Cod. Compra"
        Me.GridColumn48.FieldName = "codigo_compra"
        Me.GridColumn48.Name = "GridColumn48"
        Me.GridColumn48.OptionsColumn.AllowEdit = False
        Me.GridColumn48.Visible = True
        Me.GridColumn48.VisibleIndex = 10
        Me.GridColumn48.Width = 83
        '
        'GridColumn49
        '
        Me.GridColumn49.Caption = "idalmacen"
        Me.GridColumn49.FieldName = "idalmacen"
        Me.GridColumn49.Name = "GridColumn49"
        Me.GridColumn49.OptionsColumn.AllowEdit = False
        '
        'GridColumn50
        '
        Me.GridColumn50.Caption = "Almacén"
        Me.GridColumn50.FieldName = "abreviado"
        Me.GridColumn50.Name = "GridColumn50"
        Me.GridColumn50.OptionsColumn.AllowEdit = False
        Me.GridColumn50.Visible = True
        Me.GridColumn50.VisibleIndex = 7
        '
        'GridColumn51
        '
        Me.GridColumn51.Caption = "Centro Costo"
        Me.GridColumn51.FieldName = "centro_costo"
        Me.GridColumn51.Name = "GridColumn51"
        Me.GridColumn51.OptionsColumn.AllowEdit = False
        Me.GridColumn51.Visible = True
        Me.GridColumn51.VisibleIndex = 8
        Me.GridColumn51.Width = 120
        '
        'GridColumn52
        '
        Me.GridColumn52.Caption = "idsolicitud"
        Me.GridColumn52.FieldName = "idsolicitud"
        Me.GridColumn52.Name = "GridColumn52"
        Me.GridColumn52.Width = 69
        '
        'GridColumn53
        '
        Me.GridColumn53.Caption = "idproforma"
        Me.GridColumn53.FieldName = "idproforma"
        Me.GridColumn53.Name = "GridColumn53"
        '
        'GridColumn54
        '
        Me.GridColumn54.Caption = "idauditoria"
        Me.GridColumn54.FieldName = "idauditoria"
        Me.GridColumn54.Name = "GridColumn54"
        Me.GridColumn54.Width = 127
        '
        'colCantidadSolicitada
        '
        Me.colCantidadSolicitada.AppearanceCell.Options.UseTextOptions = True
        Me.colCantidadSolicitada.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colCantidadSolicitada.Caption = "Cant. Solicitada"
        Me.colCantidadSolicitada.DisplayFormat.FormatString = "n4"
        Me.colCantidadSolicitada.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCantidadSolicitada.FieldName = "cantidad_oc_solicitada"
        Me.colCantidadSolicitada.GroupFormat.FormatString = "n4"
        Me.colCantidadSolicitada.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCantidadSolicitada.Name = "colCantidadSolicitada"
        Me.colCantidadSolicitada.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cantidad_oc_solicitada", "{0: #,#.0000}")})
        Me.colCantidadSolicitada.Width = 99
        '
        'colCantidadProformada
        '
        Me.colCantidadProformada.AppearanceCell.Options.UseTextOptions = True
        Me.colCantidadProformada.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colCantidadProformada.Caption = "Cant. Proformada"
        Me.colCantidadProformada.DisplayFormat.FormatString = "n4"
        Me.colCantidadProformada.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCantidadProformada.FieldName = "cantidad_oc_proformada"
        Me.colCantidadProformada.GroupFormat.FormatString = "n4"
        Me.colCantidadProformada.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCantidadProformada.Name = "colCantidadProformada"
        Me.colCantidadProformada.OptionsColumn.AllowEdit = False
        Me.colCantidadProformada.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cantidad_oc_proformada", "{0: #,#.0000}")})
        Me.colCantidadProformada.Width = 111
        '
        'GridColumn55
        '
        Me.GridColumn55.Caption = "Cod. Cars"
        Me.GridColumn55.FieldName = "codigo_barras"
        Me.GridColumn55.Name = "GridColumn55"
        Me.GridColumn55.OptionsColumn.AllowEdit = False
        Me.GridColumn55.Visible = True
        Me.GridColumn55.VisibleIndex = 6
        '
        'GridColumn56
        '
        Me.GridColumn56.Caption = "Estado"
        Me.GridColumn56.ColumnEdit = Me.cboEstados1
        Me.GridColumn56.FieldName = "codigo_estado"
        Me.GridColumn56.Name = "GridColumn56"
        Me.GridColumn56.OptionsColumn.AllowEdit = False
        Me.GridColumn56.Visible = True
        Me.GridColumn56.VisibleIndex = 11
        '
        'cboEstados1
        '
        Me.cboEstados1.AutoHeight = False
        Me.cboEstados1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboEstados1.DisplayMember = "estado"
        Me.cboEstados1.Name = "cboEstados1"
        Me.cboEstados1.ValueMember = "codigo_estado"
        '
        'GridColumn57
        '
        Me.GridColumn57.Caption = "Comprador"
        Me.GridColumn57.FieldName = "comprador"
        Me.GridColumn57.Name = "GridColumn57"
        Me.GridColumn57.OptionsColumn.AllowEdit = False
        Me.GridColumn57.Visible = True
        Me.GridColumn57.VisibleIndex = 12
        '
        'txt
        '
        Me.txt.AutoHeight = False
        Me.txt.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt.Name = "txt"
        '
        'cbUM2
        '
        Me.cbUM2.AutoHeight = False
        Me.cbUM2.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cbUM2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbUM2.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_unimed", "codigo_unimed", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("unidad_medida", "unidad_medida"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("abreviado", "abreviado", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default])})
        Me.cbUM2.DisplayMember = "abreviado"
        Me.cbUM2.LookAndFeel.SkinName = "Black"
        Me.cbUM2.LookAndFeel.UseWindowsXPTheme = True
        Me.cbUM2.Name = "cbUM2"
        Me.cbUM2.NullText = ""
        Me.cbUM2.ShowFooter = False
        Me.cbUM2.ShowHeader = False
        Me.cbUM2.ShowLines = False
        Me.cbUM2.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cbUM2.ValueMember = "codigo_unimed"
        '
        'RepositoryItemDateEdit1
        '
        Me.RepositoryItemDateEdit1.AutoHeight = False
        Me.RepositoryItemDateEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit1.Name = "RepositoryItemDateEdit1"
        Me.RepositoryItemDateEdit1.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        '
        'RepositoryItemPopupContainerEdit1
        '
        Me.RepositoryItemPopupContainerEdit1.AutoHeight = False
        Me.RepositoryItemPopupContainerEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemPopupContainerEdit1.Name = "RepositoryItemPopupContainerEdit1"
        '
        'chkFlag
        '
        Me.chkFlag.AutoHeight = False
        Me.chkFlag.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkFlag.Name = "chkFlag"
        Me.chkFlag.ValueChecked = "S"
        Me.chkFlag.ValueUnchecked = "N"
        '
        'cboEstados2
        '
        Me.cboEstados2.AutoHeight = False
        Me.cboEstados2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboEstados2.DisplayMember = "estado"
        Me.cboEstados2.Name = "cboEstados2"
        Me.cboEstados2.ValueMember = "codigo_estado"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Appearance.Header.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XtraTabPage2.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage2.Appearance.Header.Options.UseTextOptions = True
        Me.XtraTabPage2.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabPage2.Controls.Add(Me.SplitContainerControl2)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl1)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(1205, 528)
        Me.XtraTabPage2.Text = "Históricos"
        '
        'SplitContainerControl2
        '
        Me.SplitContainerControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainerControl2.Horizontal = False
        Me.SplitContainerControl2.Location = New System.Drawing.Point(0, 42)
        Me.SplitContainerControl2.Name = "SplitContainerControl2"
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.gcCabeceraH)
        Me.SplitContainerControl2.Panel1.Text = "Panel1"
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.gcDetalleH)
        Me.SplitContainerControl2.Panel2.Text = "Panel2"
        Me.SplitContainerControl2.Size = New System.Drawing.Size(1200, 480)
        Me.SplitContainerControl2.SplitterPosition = 186
        Me.SplitContainerControl2.TabIndex = 8
        Me.SplitContainerControl2.Text = "SplitContainerControl2"
        '
        'gcCabeceraH
        '
        Me.gcCabeceraH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gcCabeceraH.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcCabeceraH.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.gcCabeceraH.Location = New System.Drawing.Point(0, 0)
        Me.gcCabeceraH.LookAndFeel.SkinName = "Blue"
        Me.gcCabeceraH.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcCabeceraH.MainView = Me.gvCabeceraH
        Me.gcCabeceraH.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.gcCabeceraH.Name = "gcCabeceraH"
        Me.gcCabeceraH.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.check_H, Me.chk_ok})
        Me.gcCabeceraH.Size = New System.Drawing.Size(1200, 186)
        Me.gcCabeceraH.TabIndex = 4
        Me.gcCabeceraH.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvCabeceraH})
        '
        'gvCabeceraH
        '
        Me.gvCabeceraH.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvCabeceraH.Appearance.FooterPanel.Options.UseFont = True
        Me.gvCabeceraH.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvCabeceraH.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvCabeceraH.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvCabeceraH.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvCabeceraH.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn17, Me.GridColumn18, Me.GridColumn19, Me.GridColumn22, Me.GridColumn25, Me.GridColumn27, Me.GridColumn26, Me.colCodEstado_H, Me.GridColumn29, Me.GridColumn5, Me.GridColumn9, Me.GridColumn11, Me.GridColumn16, Me.GridColumn32, Me.GridColumn33, Me.GridColumn34, Me.GridColumn35, Me.GridColumn36, Me.GridColumn37, Me.GridColumn38, Me.GridColumn39})
        Me.gvCabeceraH.CustomizationFormBounds = New System.Drawing.Rectangle(577, 253, 208, 168)
        Me.gvCabeceraH.FixedLineWidth = 1
        Me.gvCabeceraH.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        StyleFormatCondition4.ApplyToRow = True
        StyleFormatCondition4.Column = Me.colCodEstado_H
        StyleFormatCondition4.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition4.Value1 = "09"
        StyleFormatCondition5.ApplyToRow = True
        StyleFormatCondition5.Column = Me.colCodEstado_H
        StyleFormatCondition5.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition5.Value1 = "25"
        StyleFormatCondition6.ApplyToRow = True
        StyleFormatCondition6.Column = Me.colCodEstado_H
        StyleFormatCondition6.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition6.Value1 = "10"
        StyleFormatCondition7.ApplyToRow = True
        StyleFormatCondition7.Column = Me.colCodEstado_H
        StyleFormatCondition7.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition7.Value1 = "26"
        StyleFormatCondition8.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Strikeout, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        StyleFormatCondition8.Appearance.Options.UseFont = True
        StyleFormatCondition8.ApplyToRow = True
        StyleFormatCondition8.Column = Me.colCodEstado_H
        StyleFormatCondition8.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition8.Value1 = "05"
        StyleFormatCondition12.ApplyToRow = True
        StyleFormatCondition12.Column = Me.colCodEstado_H
        StyleFormatCondition12.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition12.Value1 = "06"
        Me.gvCabeceraH.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition4, StyleFormatCondition5, StyleFormatCondition6, StyleFormatCondition7, StyleFormatCondition8, StyleFormatCondition12})
        Me.gvCabeceraH.GridControl = Me.gcCabeceraH
        Me.gvCabeceraH.GroupFormat = "{2}  {1}"
        Me.gvCabeceraH.GroupPanelText = "Arrastre aqui las columnas que desea agrupar"
        Me.gvCabeceraH.Name = "gvCabeceraH"
        Me.gvCabeceraH.OptionsBehavior.AllowIncrementalSearch = True
        Me.gvCabeceraH.OptionsPrint.AutoWidth = False
        Me.gvCabeceraH.OptionsPrint.PrintDetails = True
        Me.gvCabeceraH.OptionsPrint.PrintFilterInfo = True
        Me.gvCabeceraH.OptionsSelection.MultiSelect = True
        Me.gvCabeceraH.OptionsView.AutoCalcPreviewLineCount = True
        Me.gvCabeceraH.OptionsView.ColumnAutoWidth = False
        Me.gvCabeceraH.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.SmartTag
        Me.gvCabeceraH.OptionsView.ShowAutoFilterRow = True
        Me.gvCabeceraH.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.gvCabeceraH.OptionsView.ShowFooter = True
        Me.gvCabeceraH.OptionsView.ShowGroupPanel = False
        Me.gvCabeceraH.PaintStyleName = "Skin"
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "idsolicitud"
        Me.GridColumn17.FieldName = "idsolicitud"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.OptionsColumn.AllowEdit = False
        Me.GridColumn17.Width = 69
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Documento"
        Me.GridColumn18.FieldName = "documento"
        Me.GridColumn18.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.OptionsColumn.AllowEdit = False
        Me.GridColumn18.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "idsolicitud", "Total de registros: {0: #,#0}")})
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 1
        Me.GridColumn18.Width = 125
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "Fecha"
        Me.GridColumn19.DisplayFormat.FormatString = "d"
        Me.GridColumn19.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn19.FieldName = "fecha_solicitud"
        Me.GridColumn19.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn19.GroupFormat.FormatString = "d"
        Me.GridColumn19.GroupFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.OptionsColumn.AllowEdit = False
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 2
        Me.GridColumn19.Width = 45
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "Entrega"
        Me.GridColumn22.DisplayFormat.FormatString = "d"
        Me.GridColumn22.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn22.FieldName = "fecha_entrega"
        Me.GridColumn22.GroupFormat.FormatString = "d"
        Me.GridColumn22.GroupFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.OptionsColumn.AllowEdit = False
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 4
        Me.GridColumn22.Width = 56
        '
        'GridColumn25
        '
        Me.GridColumn25.Caption = "Aprobado"
        Me.GridColumn25.ColumnEdit = Me.check_H
        Me.GridColumn25.FieldName = "flag_aprobado"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.OptionsColumn.AllowEdit = False
        Me.GridColumn25.Width = 67
        '
        'check_H
        '
        Me.check_H.AutoHeight = False
        Me.check_H.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.check_H.Name = "check_H"
        Me.check_H.ValueChecked = "S"
        Me.check_H.ValueUnchecked = "N"
        '
        'GridColumn27
        '
        Me.GridColumn27.Caption = "Recepcionado"
        Me.GridColumn27.ColumnEdit = Me.check_H
        Me.GridColumn27.FieldName = "flag_recepcionado"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.OptionsColumn.AllowEdit = False
        Me.GridColumn27.Width = 91
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "Estado"
        Me.GridColumn26.FieldName = "estado"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.OptionsColumn.AllowEdit = False
        Me.GridColumn26.Visible = True
        Me.GridColumn26.VisibleIndex = 10
        Me.GridColumn26.Width = 50
        '
        'GridColumn29
        '
        Me.GridColumn29.Caption = "Rechazado"
        Me.GridColumn29.ColumnEdit = Me.check_H
        Me.GridColumn29.FieldName = "flag_rechazado"
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.OptionsColumn.AllowEdit = False
        Me.GridColumn29.Width = 74
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "idauditoria"
        Me.GridColumn5.FieldName = "idauditoria"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.Width = 73
        '
        'GridColumn9
        '
        Me.GridColumn9.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn9.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn9.Caption = "Cant. Solicitada"
        Me.GridColumn9.DisplayFormat.FormatString = "n4"
        Me.GridColumn9.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn9.FieldName = "cantidad_solicitada"
        Me.GridColumn9.GroupFormat.FormatString = "n4"
        Me.GridColumn9.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.AllowEdit = False
        Me.GridColumn9.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cantidad_solicitada", "{0: #,#.0000}")})
        Me.GridColumn9.Width = 99
        '
        'GridColumn11
        '
        Me.GridColumn11.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn11.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn11.Caption = "Can. Atendida"
        Me.GridColumn11.DisplayFormat.FormatString = "n4"
        Me.GridColumn11.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn11.FieldName = "cantidad_atendida"
        Me.GridColumn11.GroupFormat.FormatString = "n4"
        Me.GridColumn11.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.OptionsColumn.AllowEdit = False
        Me.GridColumn11.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cantidad_atendida", "{0: #,#.0000}")})
        Me.GridColumn11.Width = 90
        '
        'GridColumn16
        '
        Me.GridColumn16.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn16.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn16.Caption = "Cant. Proforma"
        Me.GridColumn16.DisplayFormat.FormatString = "n4"
        Me.GridColumn16.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn16.FieldName = "cantidad_proforma"
        Me.GridColumn16.GroupFormat.FormatString = "n4"
        Me.GridColumn16.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.OptionsColumn.AllowEdit = False
        Me.GridColumn16.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cantidad_proforma", "{0: #,#.0000}")})
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 3
        Me.GridColumn16.Width = 97
        '
        'GridColumn32
        '
        Me.GridColumn32.Caption = "Titulo"
        Me.GridColumn32.FieldName = "titulo_uso"
        Me.GridColumn32.Name = "GridColumn32"
        Me.GridColumn32.OptionsColumn.AllowEdit = False
        Me.GridColumn32.Visible = True
        Me.GridColumn32.VisibleIndex = 5
        '
        'GridColumn33
        '
        Me.GridColumn33.Caption = "Moneda"
        Me.GridColumn33.FieldName = "moneda"
        Me.GridColumn33.Name = "GridColumn33"
        Me.GridColumn33.OptionsColumn.AllowEdit = False
        Me.GridColumn33.Visible = True
        Me.GridColumn33.VisibleIndex = 7
        '
        'GridColumn34
        '
        Me.GridColumn34.Caption = "Area Trabajo"
        Me.GridColumn34.FieldName = "area_trabajo"
        Me.GridColumn34.Name = "GridColumn34"
        Me.GridColumn34.OptionsColumn.AllowEdit = False
        Me.GridColumn34.Visible = True
        Me.GridColumn34.VisibleIndex = 11
        '
        'GridColumn35
        '
        Me.GridColumn35.Caption = "T.C."
        Me.GridColumn35.FieldName = "tipo_cambio"
        Me.GridColumn35.Name = "GridColumn35"
        Me.GridColumn35.OptionsColumn.AllowEdit = False
        Me.GridColumn35.Visible = True
        Me.GridColumn35.VisibleIndex = 6
        '
        'GridColumn36
        '
        Me.GridColumn36.Caption = "Total Soles"
        Me.GridColumn36.DisplayFormat.FormatString = "n"
        Me.GridColumn36.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn36.FieldName = "importe_soles"
        Me.GridColumn36.Name = "GridColumn36"
        Me.GridColumn36.OptionsColumn.AllowEdit = False
        Me.GridColumn36.Visible = True
        Me.GridColumn36.VisibleIndex = 8
        '
        'GridColumn37
        '
        Me.GridColumn37.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GridColumn37.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn37.Caption = "Total Dolares"
        Me.GridColumn37.DisplayFormat.FormatString = "n"
        Me.GridColumn37.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn37.FieldName = "importe_dolares"
        Me.GridColumn37.Name = "GridColumn37"
        Me.GridColumn37.OptionsColumn.AllowEdit = False
        Me.GridColumn37.Visible = True
        Me.GridColumn37.VisibleIndex = 9
        '
        'GridColumn38
        '
        Me.GridColumn38.Caption = "Aprobado Por"
        Me.GridColumn38.FieldName = "user_aprobador"
        Me.GridColumn38.Name = "GridColumn38"
        Me.GridColumn38.OptionsColumn.AllowEdit = False
        Me.GridColumn38.Visible = True
        Me.GridColumn38.VisibleIndex = 12
        '
        'GridColumn39
        '
        Me.GridColumn39.Caption = "Rechazar"
        Me.GridColumn39.ColumnEdit = Me.chk_ok
        Me.GridColumn39.FieldName = "ok"
        Me.GridColumn39.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn39.Name = "GridColumn39"
        Me.GridColumn39.Visible = True
        Me.GridColumn39.VisibleIndex = 0
        '
        'chk_ok
        '
        Me.chk_ok.AutoHeight = False
        Me.chk_ok.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chk_ok.Name = "chk_ok"
        Me.chk_ok.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chk_ok.ValueGrayed = False
        '
        'gcDetalleH
        '
        Me.gcDetalleH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gcDetalleH.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcDetalleH.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.gcDetalleH.Location = New System.Drawing.Point(0, 0)
        Me.gcDetalleH.LookAndFeel.SkinName = "Blue"
        Me.gcDetalleH.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcDetalleH.LookAndFeel.UseWindowsXPTheme = True
        Me.gcDetalleH.MainView = Me.gvDetalleH
        Me.gcDetalleH.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.gcDetalleH.Name = "gcDetalleH"
        Me.gcDetalleH.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit2, Me.RepositoryItemTextEdit1, Me.cbUM3, Me.RepositoryItemDateEdit2, Me.RepositoryItemPopupContainerEdit2, Me.RepositoryItemCheckEdit2, Me.cboEstados3})
        Me.gcDetalleH.Size = New System.Drawing.Size(1200, 288)
        Me.gcDetalleH.TabIndex = 18
        Me.gcDetalleH.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvDetalleH})
        '
        'gvDetalleH
        '
        Me.gvDetalleH.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvDetalleH.Appearance.FooterPanel.Options.UseFont = True
        Me.gvDetalleH.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvDetalleH.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvDetalleH.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvDetalleH.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvDetalleH.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn58, Me.GridColumn59, Me.GridColumn60, Me.GridColumn61, Me.GridColumn62, Me.GridColumn63, Me.GridColumn64, Me.GridColumn65, Me.GridColumn66, Me.GridColumn67, Me.GridColumn68, Me.GridColumn69, Me.GridColumn70, Me.GridColumn71, Me.GridColumn72, Me.GridColumn73, Me.GridColumn74, Me.GridColumn75, Me.GridColumn76, Me.GridColumn77, Me.GridColumn78, Me.GridColumn82})
        Me.gvDetalleH.FixedLineWidth = 1
        Me.gvDetalleH.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.gvDetalleH.GridControl = Me.gcDetalleH
        Me.gvDetalleH.GroupFormat = "{2}  {1}"
        Me.gvDetalleH.GroupPanelText = "Arrastre aqui las columnas que desea agrupar"
        Me.gvDetalleH.Name = "gvDetalleH"
        Me.gvDetalleH.OptionsBehavior.AllowIncrementalSearch = True
        Me.gvDetalleH.OptionsBehavior.EditorShowMode = DevExpress.Utils.EditorShowMode.MouseUp
        Me.gvDetalleH.OptionsNavigation.EnterMoveNextColumn = True
        Me.gvDetalleH.OptionsPrint.AutoWidth = False
        Me.gvDetalleH.OptionsPrint.PrintDetails = True
        Me.gvDetalleH.OptionsPrint.PrintFilterInfo = True
        Me.gvDetalleH.OptionsView.AutoCalcPreviewLineCount = True
        Me.gvDetalleH.OptionsView.ColumnAutoWidth = False
        Me.gvDetalleH.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.SmartTag
        Me.gvDetalleH.OptionsView.ShowAutoFilterRow = True
        Me.gvDetalleH.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.gvDetalleH.OptionsView.ShowFooter = True
        Me.gvDetalleH.OptionsView.ShowGroupPanel = False
        Me.gvDetalleH.PaintStyleName = "Skin"
        '
        'GridColumn58
        '
        Me.GridColumn58.Caption = "Código"
        Me.GridColumn58.FieldName = "codigo_producto"
        Me.GridColumn58.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn58.Name = "GridColumn58"
        Me.GridColumn58.OptionsColumn.ReadOnly = True
        Me.GridColumn58.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.GridColumn58.Visible = True
        Me.GridColumn58.VisibleIndex = 0
        Me.GridColumn58.Width = 50
        '
        'GridColumn59
        '
        Me.GridColumn59.Caption = "Descripción"
        Me.GridColumn59.FieldName = "descripcion_articulo"
        Me.GridColumn59.Name = "GridColumn59"
        Me.GridColumn59.OptionsColumn.ReadOnly = True
        Me.GridColumn59.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "codigo_producto", "Total de registros: {0: #,#0}")})
        Me.GridColumn59.Visible = True
        Me.GridColumn59.VisibleIndex = 1
        Me.GridColumn59.Width = 115
        '
        'GridColumn60
        '
        Me.GridColumn60.Caption = "U.M."
        Me.GridColumn60.ColumnEdit = Me.cbUM3
        Me.GridColumn60.FieldName = "codigo_unimed"
        Me.GridColumn60.Name = "GridColumn60"
        Me.GridColumn60.OptionsColumn.AllowEdit = False
        Me.GridColumn60.Visible = True
        Me.GridColumn60.VisibleIndex = 2
        Me.GridColumn60.Width = 40
        '
        'cbUM3
        '
        Me.cbUM3.AutoHeight = False
        Me.cbUM3.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cbUM3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbUM3.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_unimed", "codigo_unimed", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("unidad_medida", "unidad_medida"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("abreviado", "abreviado", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default])})
        Me.cbUM3.DisplayMember = "abreviado"
        Me.cbUM3.LookAndFeel.SkinName = "Black"
        Me.cbUM3.LookAndFeel.UseWindowsXPTheme = True
        Me.cbUM3.Name = "cbUM3"
        Me.cbUM3.NullText = ""
        Me.cbUM3.ShowFooter = False
        Me.cbUM3.ShowHeader = False
        Me.cbUM3.ShowLines = False
        Me.cbUM3.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cbUM3.ValueMember = "codigo_unimed"
        '
        'GridColumn61
        '
        Me.GridColumn61.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn61.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn61.Caption = "Cant."
        Me.GridColumn61.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.GridColumn61.DisplayFormat.FormatString = "n4"
        Me.GridColumn61.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn61.FieldName = "cantidad_solicitada"
        Me.GridColumn61.GroupFormat.FormatString = "n4"
        Me.GridColumn61.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn61.Name = "GridColumn61"
        Me.GridColumn61.OptionsColumn.AllowEdit = False
        Me.GridColumn61.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cantidad_solicitada", "{0: #,#.0000}")})
        Me.GridColumn61.Visible = True
        Me.GridColumn61.VisibleIndex = 3
        Me.GridColumn61.Width = 41
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.Appearance.Options.UseTextOptions = True
        Me.RepositoryItemTextEdit1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.DisplayFormat.FormatString = "n4"
        Me.RepositoryItemTextEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemTextEdit1.EditFormat.FormatString = "n4"
        Me.RepositoryItemTextEdit1.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemTextEdit1.Mask.EditMask = "n4"
        Me.RepositoryItemTextEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'GridColumn62
        '
        Me.GridColumn62.Caption = "flag_inafecto"
        Me.GridColumn62.FieldName = "flag_inafecto"
        Me.GridColumn62.Name = "GridColumn62"
        Me.GridColumn62.OptionsColumn.AllowEdit = False
        Me.GridColumn62.Width = 86
        '
        'GridColumn63
        '
        Me.GridColumn63.AppearanceCell.BackColor = System.Drawing.Color.White
        Me.GridColumn63.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn63.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn63.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn63.Caption = "P.U."
        Me.GridColumn63.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.GridColumn63.DisplayFormat.FormatString = "n4"
        Me.GridColumn63.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn63.FieldName = "precio_referencial"
        Me.GridColumn63.GroupFormat.FormatString = "0.000"
        Me.GridColumn63.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn63.Name = "GridColumn63"
        Me.GridColumn63.OptionsColumn.AllowEdit = False
        Me.GridColumn63.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "precio_unitario", "{0: #,#.00}")})
        Me.GridColumn63.Visible = True
        Me.GridColumn63.VisibleIndex = 4
        Me.GridColumn63.Width = 33
        '
        'GridColumn64
        '
        Me.GridColumn64.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn64.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn64.Caption = "Total"
        Me.GridColumn64.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.GridColumn64.DisplayFormat.FormatString = "n"
        Me.GridColumn64.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn64.FieldName = "importe_total"
        Me.GridColumn64.GroupFormat.FormatString = "n"
        Me.GridColumn64.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn64.Name = "GridColumn64"
        Me.GridColumn64.OptionsColumn.AllowEdit = False
        Me.GridColumn64.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_total", "{0: #,#.00}")})
        Me.GridColumn64.Visible = True
        Me.GridColumn64.VisibleIndex = 5
        Me.GridColumn64.Width = 41
        '
        'GridColumn65
        '
        Me.GridColumn65.Caption = "Fecha Entrega"
        Me.GridColumn65.FieldName = "fecha_entrega"
        Me.GridColumn65.Name = "GridColumn65"
        Me.GridColumn65.OptionsColumn.AllowEdit = False
        Me.GridColumn65.Visible = True
        Me.GridColumn65.VisibleIndex = 9
        '
        'GridColumn66
        '
        Me.GridColumn66.Caption = "Cod. Compra"
        Me.GridColumn66.FieldName = "codigo_compra"
        Me.GridColumn66.Name = "GridColumn66"
        Me.GridColumn66.OptionsColumn.AllowEdit = False
        Me.GridColumn66.Visible = True
        Me.GridColumn66.VisibleIndex = 10
        Me.GridColumn66.Width = 83
        '
        'GridColumn67
        '
        Me.GridColumn67.Caption = "idalmacen"
        Me.GridColumn67.FieldName = "idalmacen"
        Me.GridColumn67.Name = "GridColumn67"
        '
        'GridColumn68
        '
        Me.GridColumn68.Caption = "Almacén"
        Me.GridColumn68.FieldName = "abreviado"
        Me.GridColumn68.Name = "GridColumn68"
        Me.GridColumn68.OptionsColumn.AllowEdit = False
        Me.GridColumn68.Visible = True
        Me.GridColumn68.VisibleIndex = 7
        '
        'GridColumn69
        '
        Me.GridColumn69.Caption = "Centro Costo"
        Me.GridColumn69.FieldName = "centro_costo"
        Me.GridColumn69.Name = "GridColumn69"
        Me.GridColumn69.OptionsColumn.AllowEdit = False
        Me.GridColumn69.Visible = True
        Me.GridColumn69.VisibleIndex = 8
        Me.GridColumn69.Width = 120
        '
        'GridColumn70
        '
        Me.GridColumn70.Caption = "idsolicitud"
        Me.GridColumn70.FieldName = "idsolicitud"
        Me.GridColumn70.Name = "GridColumn70"
        Me.GridColumn70.Width = 69
        '
        'GridColumn71
        '
        Me.GridColumn71.Caption = "idproforma"
        Me.GridColumn71.FieldName = "idproforma"
        Me.GridColumn71.Name = "GridColumn71"
        '
        'GridColumn72
        '
        Me.GridColumn72.Caption = "idauditoria"
        Me.GridColumn72.FieldName = "idauditoria"
        Me.GridColumn72.Name = "GridColumn72"
        Me.GridColumn72.Width = 127
        '
        'GridColumn73
        '
        Me.GridColumn73.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn73.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn73.Caption = "Cant. Solicitada"
        Me.GridColumn73.DisplayFormat.FormatString = "n4"
        Me.GridColumn73.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn73.FieldName = "cantidad_oc_solicitada"
        Me.GridColumn73.GroupFormat.FormatString = "n4"
        Me.GridColumn73.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn73.Name = "GridColumn73"
        Me.GridColumn73.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cantidad_oc_solicitada", "{0: #,#.0000}")})
        Me.GridColumn73.Width = 99
        '
        'GridColumn74
        '
        Me.GridColumn74.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn74.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn74.Caption = "Cant. Proformada"
        Me.GridColumn74.DisplayFormat.FormatString = "n4"
        Me.GridColumn74.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn74.FieldName = "cantidad_oc_proformada"
        Me.GridColumn74.GroupFormat.FormatString = "n4"
        Me.GridColumn74.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn74.Name = "GridColumn74"
        Me.GridColumn74.OptionsColumn.AllowEdit = False
        Me.GridColumn74.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cantidad_oc_proformada", "{0: #,#.0000}")})
        Me.GridColumn74.Width = 111
        '
        'GridColumn75
        '
        Me.GridColumn75.Caption = "Cod. Cars"
        Me.GridColumn75.FieldName = "codigo_barras"
        Me.GridColumn75.Name = "GridColumn75"
        Me.GridColumn75.OptionsColumn.AllowEdit = False
        Me.GridColumn75.Visible = True
        Me.GridColumn75.VisibleIndex = 6
        '
        'GridColumn76
        '
        Me.GridColumn76.Caption = "Estado"
        Me.GridColumn76.ColumnEdit = Me.cboEstados3
        Me.GridColumn76.FieldName = "codigo_estado"
        Me.GridColumn76.Name = "GridColumn76"
        Me.GridColumn76.OptionsColumn.AllowEdit = False
        Me.GridColumn76.Visible = True
        Me.GridColumn76.VisibleIndex = 11
        '
        'cboEstados3
        '
        Me.cboEstados3.AutoHeight = False
        Me.cboEstados3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboEstados3.DisplayMember = "estado"
        Me.cboEstados3.Name = "cboEstados3"
        Me.cboEstados3.ValueMember = "codigo_estado"
        '
        'GridColumn77
        '
        Me.GridColumn77.Caption = "Nro OC"
        Me.GridColumn77.FieldName = "nro_oc"
        Me.GridColumn77.Name = "GridColumn77"
        Me.GridColumn77.OptionsColumn.AllowEdit = False
        Me.GridColumn77.Visible = True
        Me.GridColumn77.VisibleIndex = 12
        '
        'GridColumn78
        '
        Me.GridColumn78.Caption = "Comprador"
        Me.GridColumn78.FieldName = "comprador"
        Me.GridColumn78.Name = "GridColumn78"
        Me.GridColumn78.OptionsColumn.AllowEdit = False
        Me.GridColumn78.Visible = True
        Me.GridColumn78.VisibleIndex = 13
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        '
        'RepositoryItemDateEdit2
        '
        Me.RepositoryItemDateEdit2.AutoHeight = False
        Me.RepositoryItemDateEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit2.Name = "RepositoryItemDateEdit2"
        Me.RepositoryItemDateEdit2.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        '
        'RepositoryItemPopupContainerEdit2
        '
        Me.RepositoryItemPopupContainerEdit2.AutoHeight = False
        Me.RepositoryItemPopupContainerEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemPopupContainerEdit2.Name = "RepositoryItemPopupContainerEdit2"
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        Me.RepositoryItemCheckEdit2.ValueChecked = "S"
        Me.RepositoryItemCheckEdit2.ValueUnchecked = "N"
        '
        'XtraGridBlending2
        '
        Me.XtraGridBlending2.AlphaStyles.AddReplace("Empty", 255)
        Me.XtraGridBlending2.AlphaStyles.AddReplace("FocusedRow", 20)
        Me.XtraGridBlending2.AlphaStyles.AddReplace("SelectedRow", 20)
        Me.XtraGridBlending2.AlphaStyles.AddReplace("Row", 255)
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'XtraGridBlending3
        '
        Me.XtraGridBlending3.AlphaStyles.AddReplace("Empty", 255)
        Me.XtraGridBlending3.AlphaStyles.AddReplace("FocusedRow", 20)
        Me.XtraGridBlending3.AlphaStyles.AddReplace("SelectedRow", 20)
        Me.XtraGridBlending3.AlphaStyles.AddReplace("Row", 255)
        '
        'GridColumn81
        '
        Me.GridColumn81.Caption = "Obs"
        Me.GridColumn81.FieldName = "obs_item"
        Me.GridColumn81.Name = "GridColumn81"
        Me.GridColumn81.Visible = True
        Me.GridColumn81.VisibleIndex = 13
        '
        'GridColumn82
        '
        Me.GridColumn82.Caption = "Obs"
        Me.GridColumn82.FieldName = "obs_item"
        Me.GridColumn82.Name = "GridColumn82"
        Me.GridColumn82.Visible = True
        Me.GridColumn82.VisibleIndex = 14
        '
        'SolicitudesRecepcion
        '
        Me.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(1210, 590)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.SkinName = "Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "SolicitudesRecepcion"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Recepcion de Solicitudes"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.deFechaFin.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaFin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaInicio.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.gcCabecera, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvCabecera, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.check_ok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.check_P, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbUM1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboEstados1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbUM2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPopupContainerEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFlag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboEstados2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl2.ResumeLayout(False)
        CType(Me.gcCabeceraH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvCabeceraH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.check_H, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk_ok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcDetalleH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvDetalleH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbUM3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboEstados3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit2.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPopupContainerEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
