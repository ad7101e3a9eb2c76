Partial Class consignaciones
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(consignaciones))
        Dim StyleFormatCondition2 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition6 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition7 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition8 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition9 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition10 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition11 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition12 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition13 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Me.colCodEstado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.btnNuevo = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnEditar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnAnular = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnExportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnActualizar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnAuditoria = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemMarqueeProgressBar2 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.busAlmacen = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.cboClientes = New UC_Buscador_Nuevo()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.deFechaFin = New DevExpress.XtraEditors.DateEdit()
        Me.deFechaInicio = New DevExpress.XtraEditors.DateEdit()
        Me.btnBuscar = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.XtraGridBlending1 = New DevExpress.XtraGrid.Blending.XtraGridBlending()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.gcConsignaciones = New DevExpress.XtraGrid.GridControl()
        Me.gvConsignaciones = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRecepcion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.check = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.gcVentas = New DevExpress.XtraGrid.GridControl()
        Me.bgVentas = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn39 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn40 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn41 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn42 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn43 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn48 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.Soles = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn44 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn45 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn46 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn47 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.gcGuias = New DevExpress.XtraGrid.GridControl()
        Me.gvGuias = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.gcDevoluciones = New DevExpress.XtraGrid.GridControl()
        Me.gvDevoluciones = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn32 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn33 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn34 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn35 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn36 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn37 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BackgroundWorker2 = New System.ComponentModel.BackgroundWorker()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.busAlmacen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaFin.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaFin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaInicio.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.gcConsignaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvConsignaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.gcVentas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bgVentas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.gcGuias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvGuias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.gcDevoluciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvDevoluciones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colCodEstado
        '
        Me.colCodEstado.Caption = "codigo_estado"
        Me.colCodEstado.FieldName = "codigo_estado"
        Me.colCodEstado.Name = "colCodEstado"
        Me.colCodEstado.Width = 95
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "codigo_estado"
        Me.GridColumn19.FieldName = "codigo_estado"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Width = 95
        '
        'GridColumn28
        '
        Me.GridColumn28.Caption = "codigo_estado"
        Me.GridColumn28.FieldName = "codigo_estado"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.Width = 95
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnSalir, Me.btnExportar, Me.BarStaticItem1, Me.btnEditar, Me.btnActualizar, Me.btnAnular, Me.btnNuevo, Me.BarEditItem1, Me.btnAuditoria})
        Me.BarManager1.MaxItemId = 92
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.RepositoryItemMarqueeProgressBar1, Me.RepositoryItemMarqueeProgressBar2})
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
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnNuevo), New DevExpress.XtraBars.LinkPersistInfo(Me.btnEditar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAnular, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnActualizar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAuditoria, True), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Width, Me.BarEditItem1, "", False, True, True, 103), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar2.OptionsBar.AllowQuickCustomization = False
        Me.Bar2.OptionsBar.DrawDragBorder = False
        Me.Bar2.OptionsBar.MultiLine = True
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.Text = "Custom 4"
        '
        'btnNuevo
        '
        Me.btnNuevo.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnNuevo.Appearance.Options.UseFont = True
        Me.btnNuevo.Caption = "Nuevo [F1]"
        Me.btnNuevo.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnNuevo.Id = 89
        Me.btnNuevo.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F1)
        Me.btnNuevo.LargeGlyph = CType(resources.GetObject("btnNuevo.LargeGlyph"), System.Drawing.Image)
        Me.btnNuevo.Name = "btnNuevo"
        '
        'btnEditar
        '
        Me.btnEditar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEditar.Appearance.Options.UseFont = True
        Me.btnEditar.Caption = "Editar [F2]"
        Me.btnEditar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnEditar.Id = 81
        Me.btnEditar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F2)
        Me.btnEditar.LargeGlyph = CType(resources.GetObject("btnEditar.LargeGlyph"), System.Drawing.Image)
        Me.btnEditar.Name = "btnEditar"
        '
        'btnAnular
        '
        Me.btnAnular.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnAnular.Appearance.Options.UseFont = True
        Me.btnAnular.Caption = "Anular [F3]"
        Me.btnAnular.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnAnular.Id = 88
        Me.btnAnular.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F3)
        Me.btnAnular.LargeGlyph = CType(resources.GetObject("btnAnular.LargeGlyph"), System.Drawing.Image)
        Me.btnAnular.Name = "btnAnular"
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
        'btnAuditoria
        '
        Me.btnAuditoria.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnAuditoria.Appearance.Options.UseFont = True
        Me.btnAuditoria.Caption = "Auditoria [F12]"
        Me.btnAuditoria.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnAuditoria.Id = 91
        Me.btnAuditoria.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F12)
        Me.btnAuditoria.LargeGlyph = CType(resources.GetObject("btnAuditoria.LargeGlyph"), System.Drawing.Image)
        Me.btnAuditoria.Name = "btnAuditoria"
        '
        'BarEditItem1
        '
        Me.BarEditItem1.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarEditItem1.Caption = "BarEditItem1"
        Me.BarEditItem1.Edit = Me.RepositoryItemMarqueeProgressBar2
        Me.BarEditItem1.Id = 90
        Me.BarEditItem1.Name = "BarEditItem1"
        '
        'RepositoryItemMarqueeProgressBar2
        '
        Me.RepositoryItemMarqueeProgressBar2.LookAndFeel.SkinName = "VS2010"
        Me.RepositoryItemMarqueeProgressBar2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RepositoryItemMarqueeProgressBar2.Name = "RepositoryItemMarqueeProgressBar2"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnSalir.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalir.Appearance.Options.UseFont = True
        Me.btnSalir.Caption = "Salir [ESC]"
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
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlTop.Size = New System.Drawing.Size(1018, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 557)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1018, 33)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 557)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1018, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 557)
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarStaticItem1.Appearance.Options.UseFont = True
        Me.BarStaticItem1.Border = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.BarStaticItem1.Caption = "Cambio de Dinero"
        Me.BarStaticItem1.Glyph = CType(resources.GetObject("BarStaticItem1.Glyph"), System.Drawing.Image)
        Me.BarStaticItem1.Id = 77
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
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
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.busAlmacen)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.cboClientes)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.deFechaFin)
        Me.GroupControl1.Controls.Add(Me.deFechaInicio)
        Me.GroupControl1.Controls.Add(Me.btnBuscar)
        Me.GroupControl1.Location = New System.Drawing.Point(0, 1)
        Me.GroupControl1.LookAndFeel.SkinName = "Blue"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(1018, 40)
        Me.GroupControl1.TabIndex = 7
        Me.GroupControl1.Text = "GroupControl1"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Location = New System.Drawing.Point(15, 11)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(54, 15)
        Me.LabelControl2.TabIndex = 2282
        Me.LabelControl2.Text = "Almacén :"
        '
        'busAlmacen
        '
        Me.busAlmacen.EnterMoveNextControl = True
        Me.busAlmacen.Location = New System.Drawing.Point(74, 7)
        Me.busAlmacen.Name = "busAlmacen"
        Me.busAlmacen.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.busAlmacen.Properties.Appearance.Options.UseFont = True
        Me.busAlmacen.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.busAlmacen.Properties.AppearanceDisabled.Options.UseFont = True
        Me.busAlmacen.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.busAlmacen.Properties.AppearanceDropDown.Options.UseFont = True
        Me.busAlmacen.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.busAlmacen.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.busAlmacen.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idalmacen", "idalmacen", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("almacen", "almacen")})
        Me.busAlmacen.Properties.DisplayMember = "almacen"
        Me.busAlmacen.Properties.LookAndFeel.SkinName = "Black"
        Me.busAlmacen.Properties.NullText = ""
        Me.busAlmacen.Properties.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.LiveResize
        Me.busAlmacen.Properties.ShowFooter = False
        Me.busAlmacen.Properties.ShowHeader = False
        Me.busAlmacen.Properties.ValidateOnEnterKey = True
        Me.busAlmacen.Properties.ValueMember = "idalmacen"
        Me.busAlmacen.Size = New System.Drawing.Size(236, 21)
        Me.busAlmacen.TabIndex = 2281
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(324, 10)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(45, 15)
        Me.LabelControl1.TabIndex = 232
        Me.LabelControl1.Text = "Cliente :"
        '
        'cboClientes
        '
        Me.cboClientes.Agregar = False
        Me.cboClientes.CargarTodo = True
        Me.cboClientes.Codigo = Nothing
        Me.cboClientes.Descripcion = Nothing
        Me.cboClientes.Editar = False
        Me.cboClientes.Filtro = "a.tipo_persona=1"
        Me.cboClientes.Flag_Masivo = False
        Me.cboClientes.Flag_Sede_Central = False
        Me.cboClientes.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboClientes.Location = New System.Drawing.Point(374, 7)
        Me.cboClientes.Modulo = TelviZo.BusinessEntities.General.eModulo.Ventas
        Me.cboClientes.Mostrar_Codigo = False
        Me.cboClientes.Name = "cboClientes"
        Me.cboClientes.Siguiente_Control = True
        Me.cboClientes.Size = New System.Drawing.Size(330, 22)
        Me.cboClientes.TabIndex = 231
        Me.cboClientes.Tabla = Nothing
        Me.cboClientes.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Personas
        Me.cboClientes.VerRegistro = False
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Location = New System.Drawing.Point(850, 10)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(16, 15)
        Me.LabelControl6.TabIndex = 229
        Me.LabelControl6.Text = "Al :"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Location = New System.Drawing.Point(722, 10)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(25, 15)
        Me.LabelControl5.TabIndex = 228
        Me.LabelControl5.Text = "Del :"
        '
        'deFechaFin
        '
        Me.deFechaFin.EditValue = Nothing
        Me.deFechaFin.EnterMoveNextControl = True
        Me.deFechaFin.Location = New System.Drawing.Point(870, 7)
        Me.deFechaFin.Margin = New System.Windows.Forms.Padding(2)
        Me.deFechaFin.Name = "deFechaFin"
        Me.deFechaFin.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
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
        Me.deFechaFin.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[False]
        Me.deFechaFin.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFechaFin.Size = New System.Drawing.Size(90, 21)
        Me.deFechaFin.TabIndex = 2
        '
        'deFechaInicio
        '
        Me.deFechaInicio.EditValue = Nothing
        Me.deFechaInicio.EnterMoveNextControl = True
        Me.deFechaInicio.Location = New System.Drawing.Point(751, 7)
        Me.deFechaInicio.Margin = New System.Windows.Forms.Padding(2)
        Me.deFechaInicio.Name = "deFechaInicio"
        Me.deFechaInicio.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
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
        Me.deFechaInicio.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[False]
        Me.deFechaInicio.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFechaInicio.Size = New System.Drawing.Size(90, 21)
        Me.deFechaInicio.TabIndex = 1
        '
        'btnBuscar
        '
        Me.btnBuscar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnBuscar.Appearance.Options.UseFont = True
        Me.btnBuscar.Image = CType(resources.GetObject("btnBuscar.Image"), System.Drawing.Image)
        Me.btnBuscar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnBuscar.Location = New System.Drawing.Point(970, 5)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(33, 28)
        Me.btnBuscar.TabIndex = 3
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
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'XtraGridBlending1
        '
        Me.XtraGridBlending1.AlphaStyles.AddReplace("Empty", 255)
        Me.XtraGridBlending1.AlphaStyles.AddReplace("FocusedRow", 20)
        Me.XtraGridBlending1.AlphaStyles.AddReplace("SelectedRow", 20)
        Me.XtraGridBlending1.AlphaStyles.AddReplace("Row", 255)
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainerControl1.Location = New System.Drawing.Point(3, 42)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.gcConsignaciones)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GroupControl4)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GroupControl2)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GroupControl3)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1015, 514)
        Me.SplitContainerControl1.SplitterPosition = 744
        Me.SplitContainerControl1.TabIndex = 13
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'gcConsignaciones
        '
        Me.gcConsignaciones.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gcConsignaciones.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcConsignaciones.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.gcConsignaciones.Location = New System.Drawing.Point(0, 0)
        Me.gcConsignaciones.LookAndFeel.SkinName = "Blue"
        Me.gcConsignaciones.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcConsignaciones.MainView = Me.gvConsignaciones
        Me.gcConsignaciones.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.gcConsignaciones.Name = "gcConsignaciones"
        Me.gcConsignaciones.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.check})
        Me.gcConsignaciones.Size = New System.Drawing.Size(744, 514)
        Me.gcConsignaciones.TabIndex = 5
        Me.gcConsignaciones.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvConsignaciones})
        '
        'gvConsignaciones
        '
        Me.gvConsignaciones.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvConsignaciones.Appearance.FooterPanel.Options.UseFont = True
        Me.gvConsignaciones.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvConsignaciones.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvConsignaciones.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvConsignaciones.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvConsignaciones.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn10, Me.GridColumn13, Me.GridColumn5, Me.GridColumn4, Me.GridColumn8, Me.GridColumn12, Me.colCodEstado, Me.GridColumn1, Me.GridColumn2, Me.GridColumn14, Me.GridColumn15, Me.GridColumn6, Me.colRecepcion})
        Me.gvConsignaciones.FixedLineWidth = 1
        Me.gvConsignaciones.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        StyleFormatCondition2.ApplyToRow = True
        StyleFormatCondition2.Column = Me.colCodEstado
        StyleFormatCondition2.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition2.Value1 = "10"
        StyleFormatCondition6.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Strikeout)
        StyleFormatCondition6.Appearance.Options.UseFont = True
        StyleFormatCondition6.ApplyToRow = True
        StyleFormatCondition6.Column = Me.colCodEstado
        StyleFormatCondition6.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition6.Value1 = "05"
        StyleFormatCondition7.ApplyToRow = True
        StyleFormatCondition7.Column = Me.colCodEstado
        StyleFormatCondition7.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition7.Value1 = "23"
        Me.gvConsignaciones.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition2, StyleFormatCondition6, StyleFormatCondition7})
        Me.gvConsignaciones.GridControl = Me.gcConsignaciones
        Me.gvConsignaciones.GroupFormat = "{2}  {1}"
        Me.gvConsignaciones.GroupPanelText = "Arrastre aqui las columnas que desea agrupar"
        Me.gvConsignaciones.Name = "gvConsignaciones"
        Me.gvConsignaciones.OptionsBehavior.AllowIncrementalSearch = True
        Me.gvConsignaciones.OptionsBehavior.Editable = False
        Me.gvConsignaciones.OptionsPrint.AutoWidth = False
        Me.gvConsignaciones.OptionsPrint.PrintDetails = True
        Me.gvConsignaciones.OptionsPrint.PrintFilterInfo = True
        Me.gvConsignaciones.OptionsSelection.MultiSelect = True
        Me.gvConsignaciones.OptionsView.AutoCalcPreviewLineCount = True
        Me.gvConsignaciones.OptionsView.ColumnAutoWidth = False
        Me.gvConsignaciones.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.SmartTag
        Me.gvConsignaciones.OptionsView.ShowAutoFilterRow = True
        Me.gvConsignaciones.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.gvConsignaciones.OptionsView.ShowFooter = True
        Me.gvConsignaciones.OptionsView.ShowGroupPanel = False
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "idkardex"
        Me.GridColumn10.FieldName = "idkardex"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Width = 135
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Documento"
        Me.GridColumn13.FieldName = "documento"
        Me.GridColumn13.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 0
        Me.GridColumn13.Width = 77
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Fecha"
        Me.GridColumn5.DisplayFormat.FormatString = "d"
        Me.GridColumn5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn5.FieldName = "fecha"
        Me.GridColumn5.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn5.GroupFormat.FormatString = "d"
        Me.GridColumn5.GroupFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 1
        Me.GridColumn5.Width = 45
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Razon Social / Nombre"
        Me.GridColumn4.FieldName = "persona"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "idkardex", "Total de registros: {0: #,#0}")})
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 2
        Me.GridColumn4.Width = 139
        '
        'GridColumn8
        '
        Me.GridColumn8.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn8.Caption = "Mon."
        Me.GridColumn8.FieldName = "mon"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 5
        Me.GridColumn8.Width = 39
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Estado"
        Me.GridColumn12.FieldName = "estado"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 6
        Me.GridColumn12.Width = 50
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "idauditoria"
        Me.GridColumn1.FieldName = "idauditoria"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Width = 73
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn2.Caption = "Cant."
        Me.GridColumn2.DisplayFormat.FormatString = "n4"
        Me.GridColumn2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn2.FieldName = "cantidad"
        Me.GridColumn2.GroupFormat.FormatString = "n4"
        Me.GridColumn2.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cantidad", "{0: #,#.0000}")})
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 3
        Me.GridColumn2.Width = 41
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "numero_serie"
        Me.GridColumn14.FieldName = "numero_serie"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Width = 91
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "numero_documento"
        Me.GridColumn15.FieldName = "numero_documento"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Width = 127
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Mov. Almacén"
        Me.GridColumn6.FieldName = "movimiento_almacen"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 4
        Me.GridColumn6.Width = 91
        '
        'colRecepcion
        '
        Me.colRecepcion.Caption = "Recepcionado"
        Me.colRecepcion.ColumnEdit = Me.check
        Me.colRecepcion.FieldName = "flag_recepcionado"
        Me.colRecepcion.Name = "colRecepcion"
        Me.colRecepcion.Width = 91
        '
        'check
        '
        Me.check.AutoHeight = False
        Me.check.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.check.Name = "check"
        Me.check.ValueChecked = "S"
        Me.check.ValueUnchecked = "N"
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.Controls.Add(Me.gcVentas)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupControl4.Location = New System.Drawing.Point(0, 364)
        Me.GroupControl4.LookAndFeel.SkinName = "Blue"
        Me.GroupControl4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(265, 150)
        Me.GroupControl4.TabIndex = 2
        Me.GroupControl4.Text = "Documentos de Venta"
        '
        'gcVentas
        '
        Me.gcVentas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcVentas.Location = New System.Drawing.Point(2, 22)
        Me.gcVentas.LookAndFeel.SkinName = "Blue"
        Me.gcVentas.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcVentas.MainView = Me.bgVentas
        Me.gcVentas.Name = "gcVentas"
        Me.gcVentas.Size = New System.Drawing.Size(261, 126)
        Me.gcVentas.TabIndex = 2
        Me.gcVentas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.bgVentas})
        '
        'bgVentas
        '
        Me.bgVentas.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.bgVentas.Appearance.FooterPanel.Options.UseFont = True
        Me.bgVentas.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.bgVentas.Appearance.HeaderPanel.Options.UseFont = True
        Me.bgVentas.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.bgVentas.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.bgVentas.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand1, Me.Soles, Me.gridBand2})
        Me.bgVentas.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.GridColumn39, Me.GridColumn40, Me.GridColumn41, Me.GridColumn42, Me.GridColumn43, Me.GridColumn44, Me.GridColumn45, Me.GridColumn46, Me.GridColumn47, Me.GridColumn48, Me.BandedGridColumn1, Me.BandedGridColumn2, Me.BandedGridColumn3, Me.BandedGridColumn4})
        Me.bgVentas.GridControl = Me.gcVentas
        Me.bgVentas.Name = "bgVentas"
        Me.bgVentas.OptionsBehavior.Editable = False
        Me.bgVentas.OptionsCustomization.AllowFilter = False
        Me.bgVentas.OptionsView.ColumnAutoWidth = False
        Me.bgVentas.OptionsView.ShowFooter = True
        Me.bgVentas.OptionsView.ShowGroupPanel = False
        '
        'GridBand1
        '
        Me.GridBand1.Columns.Add(Me.GridColumn39)
        Me.GridBand1.Columns.Add(Me.GridColumn40)
        Me.GridBand1.Columns.Add(Me.GridColumn41)
        Me.GridBand1.Columns.Add(Me.GridColumn42)
        Me.GridBand1.Columns.Add(Me.GridColumn43)
        Me.GridBand1.Columns.Add(Me.GridColumn48)
        Me.GridBand1.Name = "GridBand1"
        Me.GridBand1.Width = 450
        '
        'GridColumn39
        '
        Me.GridColumn39.Caption = "Documento"
        Me.GridColumn39.FieldName = "doc"
        Me.GridColumn39.Name = "GridColumn39"
        Me.GridColumn39.Visible = True
        '
        'GridColumn40
        '
        Me.GridColumn40.Caption = "Fecha"
        Me.GridColumn40.FieldName = "fecha_documento"
        Me.GridColumn40.Name = "GridColumn40"
        Me.GridColumn40.Visible = True
        '
        'GridColumn41
        '
        Me.GridColumn41.Caption = "Razon Social / Nombre"
        Me.GridColumn41.FieldName = "persona"
        Me.GridColumn41.Name = "GridColumn41"
        Me.GridColumn41.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "persona", "Total de registros: {0: #,#0}")})
        Me.GridColumn41.Visible = True
        '
        'GridColumn42
        '
        Me.GridColumn42.Caption = "RUC / DNI"
        Me.GridColumn42.FieldName = "numero_identidad"
        Me.GridColumn42.Name = "GridColumn42"
        Me.GridColumn42.Visible = True
        '
        'GridColumn43
        '
        Me.GridColumn43.Caption = "Moneda"
        Me.GridColumn43.FieldName = "mon"
        Me.GridColumn43.Name = "GridColumn43"
        Me.GridColumn43.Visible = True
        '
        'GridColumn48
        '
        Me.GridColumn48.Caption = "Cantidad"
        Me.GridColumn48.DisplayFormat.FormatString = "#,0.00"
        Me.GridColumn48.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn48.FieldName = "cantidad"
        Me.GridColumn48.Name = "GridColumn48"
        Me.GridColumn48.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.GridColumn48.Visible = True
        '
        'Soles
        '
        Me.Soles.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Soles.AppearanceHeader.Options.UseFont = True
        Me.Soles.AppearanceHeader.Options.UseTextOptions = True
        Me.Soles.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Soles.Caption = "Soles"
        Me.Soles.Columns.Add(Me.GridColumn44)
        Me.Soles.Columns.Add(Me.GridColumn45)
        Me.Soles.Columns.Add(Me.GridColumn46)
        Me.Soles.Columns.Add(Me.GridColumn47)
        Me.Soles.Name = "Soles"
        Me.Soles.Width = 300
        '
        'GridColumn44
        '
        Me.GridColumn44.Caption = "Dscto S/."
        Me.GridColumn44.DisplayFormat.FormatString = "#,0.00"
        Me.GridColumn44.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn44.FieldName = "importe_descuento_soles"
        Me.GridColumn44.Name = "GridColumn44"
        Me.GridColumn44.Visible = True
        '
        'GridColumn45
        '
        Me.GridColumn45.Caption = "SubTotal S/."
        Me.GridColumn45.DisplayFormat.FormatString = "#,0.00"
        Me.GridColumn45.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn45.FieldName = "importe_subtotal_soles"
        Me.GridColumn45.Name = "GridColumn45"
        Me.GridColumn45.Visible = True
        '
        'GridColumn46
        '
        Me.GridColumn46.Caption = "IGV S/."
        Me.GridColumn46.DisplayFormat.FormatString = "#,0.00"
        Me.GridColumn46.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn46.FieldName = "importe_igv_soles"
        Me.GridColumn46.Name = "GridColumn46"
        Me.GridColumn46.Visible = True
        '
        'GridColumn47
        '
        Me.GridColumn47.Caption = "Total S/."
        Me.GridColumn47.DisplayFormat.FormatString = "#,0.00"
        Me.GridColumn47.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn47.FieldName = "importe_total_soles"
        Me.GridColumn47.Name = "GridColumn47"
        Me.GridColumn47.Visible = True
        '
        'gridBand2
        '
        Me.gridBand2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gridBand2.AppearanceHeader.Options.UseFont = True
        Me.gridBand2.AppearanceHeader.Options.UseTextOptions = True
        Me.gridBand2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gridBand2.Caption = "Dolares"
        Me.gridBand2.Columns.Add(Me.BandedGridColumn1)
        Me.gridBand2.Columns.Add(Me.BandedGridColumn3)
        Me.gridBand2.Columns.Add(Me.BandedGridColumn2)
        Me.gridBand2.Columns.Add(Me.BandedGridColumn4)
        Me.gridBand2.Name = "gridBand2"
        Me.gridBand2.Width = 300
        '
        'BandedGridColumn1
        '
        Me.BandedGridColumn1.Caption = "Dscto US$"
        Me.BandedGridColumn1.DisplayFormat.FormatString = "#,0.00"
        Me.BandedGridColumn1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn1.FieldName = "importe_descuento_dolares"
        Me.BandedGridColumn1.Name = "BandedGridColumn1"
        Me.BandedGridColumn1.Visible = True
        '
        'BandedGridColumn3
        '
        Me.BandedGridColumn3.Caption = "IGV US$"
        Me.BandedGridColumn3.DisplayFormat.FormatString = "#,0.00"
        Me.BandedGridColumn3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn3.FieldName = "importe_igv_dolares"
        Me.BandedGridColumn3.Name = "BandedGridColumn3"
        Me.BandedGridColumn3.Visible = True
        '
        'BandedGridColumn2
        '
        Me.BandedGridColumn2.Caption = "Subtotal US$"
        Me.BandedGridColumn2.DisplayFormat.FormatString = "#,0.00"
        Me.BandedGridColumn2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn2.FieldName = "importe_subtotal_dolares"
        Me.BandedGridColumn2.Name = "BandedGridColumn2"
        Me.BandedGridColumn2.Visible = True
        '
        'BandedGridColumn4
        '
        Me.BandedGridColumn4.Caption = "Total US$"
        Me.BandedGridColumn4.DisplayFormat.FormatString = "#,0.00"
        Me.BandedGridColumn4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn4.FieldName = "importe_total_dolares"
        Me.BandedGridColumn4.Name = "BandedGridColumn4"
        Me.BandedGridColumn4.Visible = True
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.GroupControl2.Controls.Add(Me.gcGuias)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl2.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl2.LookAndFeel.SkinName = "Blue"
        Me.GroupControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(265, 150)
        Me.GroupControl2.TabIndex = 0
        Me.GroupControl2.Text = "Guías de Remisión"
        '
        'gcGuias
        '
        Me.gcGuias.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gcGuias.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcGuias.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.gcGuias.Location = New System.Drawing.Point(2, 22)
        Me.gcGuias.LookAndFeel.SkinName = "Blue"
        Me.gcGuias.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcGuias.MainView = Me.gvGuias
        Me.gcGuias.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.gcGuias.Name = "gcGuias"
        Me.gcGuias.Size = New System.Drawing.Size(261, 126)
        Me.gcGuias.TabIndex = 5
        Me.gcGuias.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvGuias})
        '
        'gvGuias
        '
        Me.gvGuias.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvGuias.Appearance.FooterPanel.Options.UseFont = True
        Me.gvGuias.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvGuias.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvGuias.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvGuias.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvGuias.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn3, Me.GridColumn9, Me.GridColumn11, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn19, Me.GridColumn20, Me.colCantidad, Me.GridColumn23})
        Me.gvGuias.FixedLineWidth = 1
        Me.gvGuias.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        StyleFormatCondition8.ApplyToRow = True
        StyleFormatCondition8.Column = Me.GridColumn19
        StyleFormatCondition8.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition8.Value1 = "10"
        StyleFormatCondition9.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Strikeout)
        StyleFormatCondition9.Appearance.Options.UseFont = True
        StyleFormatCondition9.ApplyToRow = True
        StyleFormatCondition9.Column = Me.GridColumn19
        StyleFormatCondition9.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition9.Value1 = "05"
        StyleFormatCondition10.ApplyToRow = True
        StyleFormatCondition10.Column = Me.GridColumn19
        StyleFormatCondition10.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition10.Value1 = "23"
        Me.gvGuias.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition8, StyleFormatCondition9, StyleFormatCondition10})
        Me.gvGuias.GridControl = Me.gcGuias
        Me.gvGuias.GroupFormat = "{2}  {1}"
        Me.gvGuias.GroupPanelText = "Arrastre aqui las columnas que desea agrupar"
        Me.gvGuias.Name = "gvGuias"
        Me.gvGuias.OptionsBehavior.AllowIncrementalSearch = True
        Me.gvGuias.OptionsBehavior.Editable = False
        Me.gvGuias.OptionsPrint.AutoWidth = False
        Me.gvGuias.OptionsPrint.PrintDetails = True
        Me.gvGuias.OptionsPrint.PrintFilterInfo = True
        Me.gvGuias.OptionsSelection.MultiSelect = True
        Me.gvGuias.OptionsView.AutoCalcPreviewLineCount = True
        Me.gvGuias.OptionsView.ColumnAutoWidth = False
        Me.gvGuias.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.SmartTag
        Me.gvGuias.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.gvGuias.OptionsView.ShowFooter = True
        Me.gvGuias.OptionsView.ShowGroupPanel = False
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "idkardex"
        Me.GridColumn3.FieldName = "idkardex"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Width = 62
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Documento"
        Me.GridColumn9.FieldName = "documento"
        Me.GridColumn9.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 0
        Me.GridColumn9.Width = 77
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Fecha"
        Me.GridColumn11.DisplayFormat.FormatString = "d"
        Me.GridColumn11.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn11.FieldName = "fecha"
        Me.GridColumn11.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn11.GroupFormat.FormatString = "d"
        Me.GridColumn11.GroupFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 1
        Me.GridColumn11.Width = 45
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Razón Social / Nombre"
        Me.GridColumn16.FieldName = "persona"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "idkardex", "Total de registros: {0: #,#0}")})
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 2
        Me.GridColumn16.Width = 139
        '
        'GridColumn17
        '
        Me.GridColumn17.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn17.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn17.Caption = "Mon."
        Me.GridColumn17.FieldName = "mon"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 5
        Me.GridColumn17.Width = 39
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Estado"
        Me.GridColumn18.FieldName = "estado"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 6
        Me.GridColumn18.Width = 50
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "idauditoria"
        Me.GridColumn20.FieldName = "idauditoria"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.Width = 73
        '
        'colCantidad
        '
        Me.colCantidad.AppearanceCell.Options.UseTextOptions = True
        Me.colCantidad.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colCantidad.Caption = "Cant."
        Me.colCantidad.DisplayFormat.FormatString = "n4"
        Me.colCantidad.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCantidad.FieldName = "cantidad"
        Me.colCantidad.GroupFormat.FormatString = "n4"
        Me.colCantidad.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCantidad.Name = "colCantidad"
        Me.colCantidad.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cantidad", "{0: #,#.0000}")})
        Me.colCantidad.Visible = True
        Me.colCantidad.VisibleIndex = 3
        Me.colCantidad.Width = 41
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "Mov. Almacén"
        Me.GridColumn23.FieldName = "movimiento_almacen"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 4
        Me.GridColumn23.Width = 91
        '
        'GroupControl3
        '
        Me.GroupControl3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.Controls.Add(Me.gcDevoluciones)
        Me.GroupControl3.Location = New System.Drawing.Point(0, 152)
        Me.GroupControl3.LookAndFeel.SkinName = "Blue"
        Me.GroupControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(258, 210)
        Me.GroupControl3.TabIndex = 1
        Me.GroupControl3.Text = "Devoluciones"
        '
        'gcDevoluciones
        '
        Me.gcDevoluciones.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gcDevoluciones.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcDevoluciones.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.gcDevoluciones.Location = New System.Drawing.Point(2, 22)
        Me.gcDevoluciones.LookAndFeel.SkinName = "Blue"
        Me.gcDevoluciones.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcDevoluciones.MainView = Me.gvDevoluciones
        Me.gcDevoluciones.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.gcDevoluciones.Name = "gcDevoluciones"
        Me.gcDevoluciones.Size = New System.Drawing.Size(254, 186)
        Me.gcDevoluciones.TabIndex = 6
        Me.gcDevoluciones.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvDevoluciones})
        '
        'gvDevoluciones
        '
        Me.gvDevoluciones.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvDevoluciones.Appearance.FooterPanel.Options.UseFont = True
        Me.gvDevoluciones.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvDevoluciones.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvDevoluciones.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvDevoluciones.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvDevoluciones.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn21, Me.GridColumn22, Me.GridColumn24, Me.GridColumn25, Me.GridColumn26, Me.GridColumn27, Me.GridColumn28, Me.GridColumn29, Me.GridColumn30, Me.GridColumn31, Me.GridColumn32, Me.GridColumn33, Me.GridColumn34, Me.GridColumn35, Me.GridColumn36, Me.GridColumn37})
        Me.gvDevoluciones.FixedLineWidth = 1
        Me.gvDevoluciones.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        StyleFormatCondition11.ApplyToRow = True
        StyleFormatCondition11.Column = Me.GridColumn28
        StyleFormatCondition11.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition11.Value1 = "10"
        StyleFormatCondition12.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Strikeout)
        StyleFormatCondition12.Appearance.Options.UseFont = True
        StyleFormatCondition12.ApplyToRow = True
        StyleFormatCondition12.Column = Me.GridColumn28
        StyleFormatCondition12.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition12.Value1 = "05"
        StyleFormatCondition13.ApplyToRow = True
        StyleFormatCondition13.Column = Me.GridColumn28
        StyleFormatCondition13.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition13.Value1 = "23"
        Me.gvDevoluciones.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition11, StyleFormatCondition12, StyleFormatCondition13})
        Me.gvDevoluciones.GridControl = Me.gcDevoluciones
        Me.gvDevoluciones.GroupFormat = "{2}  {1}"
        Me.gvDevoluciones.GroupPanelText = "Arrastre aqui las columnas que desea agrupar"
        Me.gvDevoluciones.Name = "gvDevoluciones"
        Me.gvDevoluciones.OptionsBehavior.AllowIncrementalSearch = True
        Me.gvDevoluciones.OptionsBehavior.Editable = False
        Me.gvDevoluciones.OptionsPrint.AutoWidth = False
        Me.gvDevoluciones.OptionsPrint.PrintDetails = True
        Me.gvDevoluciones.OptionsPrint.PrintFilterInfo = True
        Me.gvDevoluciones.OptionsSelection.MultiSelect = True
        Me.gvDevoluciones.OptionsView.AutoCalcPreviewLineCount = True
        Me.gvDevoluciones.OptionsView.ColumnAutoWidth = False
        Me.gvDevoluciones.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.SmartTag
        Me.gvDevoluciones.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.gvDevoluciones.OptionsView.ShowFooter = True
        Me.gvDevoluciones.OptionsView.ShowGroupPanel = False
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "idkardex"
        Me.GridColumn21.FieldName = "idkardex"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.Width = 62
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "Documento"
        Me.GridColumn22.FieldName = "documento"
        Me.GridColumn22.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 0
        Me.GridColumn22.Width = 77
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "Fecha"
        Me.GridColumn24.DisplayFormat.FormatString = "d"
        Me.GridColumn24.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn24.FieldName = "fecha"
        Me.GridColumn24.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn24.GroupFormat.FormatString = "d"
        Me.GridColumn24.GroupFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 1
        Me.GridColumn24.Width = 45
        '
        'GridColumn25
        '
        Me.GridColumn25.Caption = "Razón Social / Nombre"
        Me.GridColumn25.FieldName = "persona"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "idkardex", "Total de registros: {0: #,#0}")})
        Me.GridColumn25.Visible = True
        Me.GridColumn25.VisibleIndex = 2
        Me.GridColumn25.Width = 139
        '
        'GridColumn26
        '
        Me.GridColumn26.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn26.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn26.Caption = "Mon."
        Me.GridColumn26.FieldName = "mon"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.Visible = True
        Me.GridColumn26.VisibleIndex = 5
        Me.GridColumn26.Width = 39
        '
        'GridColumn27
        '
        Me.GridColumn27.Caption = "Estado"
        Me.GridColumn27.FieldName = "estado"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.Visible = True
        Me.GridColumn27.VisibleIndex = 6
        Me.GridColumn27.Width = 50
        '
        'GridColumn29
        '
        Me.GridColumn29.Caption = "idauditoria"
        Me.GridColumn29.FieldName = "idauditoria"
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.Width = 73
        '
        'GridColumn30
        '
        Me.GridColumn30.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn30.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn30.Caption = "Cant."
        Me.GridColumn30.DisplayFormat.FormatString = "n4"
        Me.GridColumn30.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn30.FieldName = "cantidad"
        Me.GridColumn30.GroupFormat.FormatString = "n4"
        Me.GridColumn30.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cantidad", "{0: #,#.0000}")})
        Me.GridColumn30.Visible = True
        Me.GridColumn30.VisibleIndex = 3
        Me.GridColumn30.Width = 41
        '
        'GridColumn31
        '
        Me.GridColumn31.Caption = "numero_serie"
        Me.GridColumn31.FieldName = "numero_serie"
        Me.GridColumn31.Name = "GridColumn31"
        Me.GridColumn31.Width = 91
        '
        'GridColumn32
        '
        Me.GridColumn32.Caption = "numero_documento"
        Me.GridColumn32.FieldName = "numero_documento"
        Me.GridColumn32.Name = "GridColumn32"
        Me.GridColumn32.Width = 127
        '
        'GridColumn33
        '
        Me.GridColumn33.Caption = "Mov. Almacén"
        Me.GridColumn33.FieldName = "movimiento_almacen"
        Me.GridColumn33.Name = "GridColumn33"
        Me.GridColumn33.Visible = True
        Me.GridColumn33.VisibleIndex = 4
        Me.GridColumn33.Width = 91
        '
        'GridColumn34
        '
        Me.GridColumn34.Caption = "Tipo Doc. Referencia"
        Me.GridColumn34.FieldName = "documento_referencia"
        Me.GridColumn34.Name = "GridColumn34"
        Me.GridColumn34.Visible = True
        Me.GridColumn34.VisibleIndex = 7
        '
        'GridColumn35
        '
        Me.GridColumn35.Caption = "Nro Doc. Referencia"
        Me.GridColumn35.FieldName = "numero_documento_factura"
        Me.GridColumn35.Name = "GridColumn35"
        Me.GridColumn35.Visible = True
        Me.GridColumn35.VisibleIndex = 8
        '
        'GridColumn36
        '
        Me.GridColumn36.Caption = "Observación"
        Me.GridColumn36.FieldName = "glosa"
        Me.GridColumn36.Name = "GridColumn36"
        Me.GridColumn36.Visible = True
        Me.GridColumn36.VisibleIndex = 9
        '
        'GridColumn37
        '
        Me.GridColumn37.Caption = "Almacén"
        Me.GridColumn37.FieldName = "almacen"
        Me.GridColumn37.Name = "GridColumn37"
        Me.GridColumn37.Visible = True
        Me.GridColumn37.VisibleIndex = 10
        '
        'BackgroundWorker2
        '
        Me.BackgroundWorker2.WorkerSupportsCancellation = True
        '
        'consignaciones
        '
        Me.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(1018, 590)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.SkinName = "Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "consignaciones"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Partes de Salida"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.busAlmacen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaFin.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaFin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaInicio.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.gcConsignaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvConsignaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.gcVentas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bgVentas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.gcGuias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvGuias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.gcDevoluciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvDevoluciones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
