Partial Class Registrado
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition3 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition4 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition2 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition8 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition11 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition13 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition5 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition6 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition7 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Me.colCodEstado_P = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCodEstado_C = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnMarcarTodo = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnDesMarcarTodo = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnExportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnGrabar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnAuditoria = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemMarqueeProgressBar2 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.RepositoryItemRichTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.DigitalBackgroundLayerComponent1 = New DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent()
        Me.cmdSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.BandedGridView1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        Me.GridColumn4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn10 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.ch_P = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.BandedGridColumn7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn38 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn40 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn11 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn12 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn15 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn20 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn22 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn19 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn21 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn26 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn27 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn29 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn34 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn28 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn33 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn35 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn37 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn43 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn46 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colProyecto_P = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn8 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn28 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn42 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn39 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn41 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.XtraGridBlending1 = New DevExpress.XtraGrid.Blending.XtraGridBlending()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.busProveedor = New UC_Buscador_Nuevo()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.btnBuscar = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.BandedGridView2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        Me.GridColumn18 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn17 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.ch_c = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.BandedGridColumn9 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn13 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn14 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn16 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn45 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn18 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn44 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn23 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn24 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn25 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn30 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn31 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn32 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn50 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn52 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn54 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn51 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn53 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn55 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn56 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn58 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn60 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn57 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn59 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn61 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colProyecto_C = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn36 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn49 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn47 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn48 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.XtraGridBlending2 = New DevExpress.XtraGrid.Blending.XtraGridBlending()
        Me.rgMoneda = New DevExpress.XtraEditors.RadioGroup()
        Me.BandedGridColumn62 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.bTS_P = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.bTD_P = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.bFGS_P = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.bFGD_P = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.bDS_P = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.bDD_P = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBand13 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn63 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBand6 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.bTS_C = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.bTD_C = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.bFGS_C = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.bFGD_C = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.bDS_C = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.bDD_C = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBand12 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBand14 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BandedGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ch_P, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BandedGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ch_c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgMoneda.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colCodEstado_P
        '
        Me.colCodEstado_P.Caption = "codigo_estado"
        Me.colCodEstado_P.FieldName = "codigo_estado"
        Me.colCodEstado_P.Name = "colCodEstado_P"
        Me.colCodEstado_P.OptionsColumn.AllowEdit = False
        Me.colCodEstado_P.Width = 95
        '
        'colCodEstado_C
        '
        Me.colCodEstado_C.Caption = "codigo_estado"
        Me.colCodEstado_C.FieldName = "codigo_estado"
        Me.colCodEstado_C.Name = "colCodEstado_C"
        Me.colCodEstado_C.OptionsColumn.AllowEdit = False
        Me.colCodEstado_C.Width = 95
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnSalir, Me.btnGrabar, Me.btnExportar, Me.btnAuditoria, Me.BarEditItem1, Me.btnMarcarTodo, Me.btnDesMarcarTodo})
        Me.BarManager1.MaxItemId = 56
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemRichTextEdit1, Me.RepositoryItemMarqueeProgressBar1, Me.RepositoryItemMarqueeProgressBar2})
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar3
        '
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnMarcarTodo), New DevExpress.XtraBars.LinkPersistInfo(Me.btnDesMarcarTodo, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnGrabar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAuditoria, True), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Width, Me.BarEditItem1, "", False, True, True, 116), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnMarcarTodo
        '
        Me.btnMarcarTodo.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnMarcarTodo.Appearance.Options.UseFont = True
        Me.btnMarcarTodo.Caption = "Marcar Todo"
        Me.btnMarcarTodo.Id = 54
        Me.btnMarcarTodo.Name = "btnMarcarTodo"
        Me.btnMarcarTodo.Tag = "1"
        '
        'btnDesMarcarTodo
        '
        Me.btnDesMarcarTodo.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnDesMarcarTodo.Appearance.Options.UseFont = True
        Me.btnDesMarcarTodo.Caption = "Des Marcar Todo"
        Me.btnDesMarcarTodo.Id = 55
        Me.btnDesMarcarTodo.Name = "btnDesMarcarTodo"
        '
        'btnExportar
        '
        Me.btnExportar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnExportar.Appearance.Options.UseFont = True
        Me.btnExportar.Caption = "Exportar [F4]"
        Me.btnExportar.Id = 50
        Me.btnExportar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F4)
        Me.btnExportar.Name = "btnExportar"
        '
        'btnGrabar
        '
        Me.btnGrabar.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Near
        Me.btnGrabar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGrabar.Appearance.Options.UseFont = True
        Me.btnGrabar.Caption = "Aceptar [F5]"
        Me.btnGrabar.Id = 47
        Me.btnGrabar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.btnGrabar.Name = "btnGrabar"
        '
        'btnAuditoria
        '
        Me.btnAuditoria.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnAuditoria.Appearance.Options.UseFont = True
        Me.btnAuditoria.Caption = "Auditoria [F12]"
        Me.btnAuditoria.Id = 51
        Me.btnAuditoria.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F12)
        Me.btnAuditoria.Name = "btnAuditoria"
        '
        'BarEditItem1
        '
        Me.BarEditItem1.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Far
        Me.BarEditItem1.Caption = "BarEditItem1"
        Me.BarEditItem1.Edit = Me.RepositoryItemMarqueeProgressBar2
        Me.BarEditItem1.Id = 52
        Me.BarEditItem1.Name = "BarEditItem1"
        Me.BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.BarEditItem1.Width = 100
        '
        'RepositoryItemMarqueeProgressBar2
        '
        Me.RepositoryItemMarqueeProgressBar2.LookAndFeel.SkinName = "VS2010"
        Me.RepositoryItemMarqueeProgressBar2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RepositoryItemMarqueeProgressBar2.Name = "RepositoryItemMarqueeProgressBar2"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Far
        Me.btnSalir.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalir.Appearance.Options.UseFont = True
        Me.btnSalir.Caption = "Salir [ESC]"
        Me.btnSalir.Id = 44
        Me.btnSalir.Name = "btnSalir"
        '
        'BarAndDockingController1
        '
        Me.BarAndDockingController1.LookAndFeel.SkinName = "Black"
        Me.BarAndDockingController1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BarAndDockingController1.PropertiesBar.AllowLinkLighting = False
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlTop.Size = New System.Drawing.Size(694, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 320)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlBottom.Size = New System.Drawing.Size(694, 52)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 320)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(694, 0)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 320)
        '
        'RepositoryItemRichTextEdit1
        '
        Me.RepositoryItemRichTextEdit1.Name = "RepositoryItemRichTextEdit1"
        Me.RepositoryItemRichTextEdit1.ShowCaretInReadOnly = False
        '
        'RepositoryItemMarqueeProgressBar1
        '
        Me.RepositoryItemMarqueeProgressBar1.MarqueeAnimationSpeed = 300
        Me.RepositoryItemMarqueeProgressBar1.Name = "RepositoryItemMarqueeProgressBar1"
        '
        'DigitalBackgroundLayerComponent1
        '
        Me.DigitalBackgroundLayerComponent1.BottomRight = New DevExpress.XtraGauges.Core.Base.PointF2D(259.8125!, 99.9625!)
        Me.DigitalBackgroundLayerComponent1.Name = "digitalBackgroundLayerComponent7"
        Me.DigitalBackgroundLayerComponent1.ShapeType = DevExpress.XtraGauges.Core.Model.DigitalBackgroundShapeSetType.Style8
        Me.DigitalBackgroundLayerComponent1.TopLeft = New DevExpress.XtraGauges.Core.Base.PointF2D(20.0!, 0.0!)
        Me.DigitalBackgroundLayerComponent1.ZOrder = 1000
        '
        'cmdSalir
        '
        Me.cmdSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdSalir.Location = New System.Drawing.Point(-136, 249)
        Me.cmdSalir.Name = "cmdSalir"
        Me.cmdSalir.Size = New System.Drawing.Size(75, 23)
        Me.cmdSalir.TabIndex = 94
        Me.cmdSalir.TabStop = False
        Me.cmdSalir.Text = "cmdSalir"
        '
        'AlertControl1
        '
        Me.AlertControl1.LookAndFeel.SkinName = "Black"
        Me.AlertControl1.LookAndFeel.UseDefaultLookAndFeel = False
        '
        'GridControl2
        '
        Me.GridControl2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GridControl2.Location = New System.Drawing.Point(0, 0)
        Me.GridControl2.LookAndFeel.SkinName = "Black"
        Me.GridControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl2.MainView = Me.BandedGridView1
        Me.GridControl2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ch_P})
        Me.GridControl2.Size = New System.Drawing.Size(689, 251)
        Me.GridControl2.TabIndex = 2
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.BandedGridView1})
        '
        'BandedGridView1
        '
        Me.BandedGridView1.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.BandedGridView1.Appearance.FooterPanel.Options.UseFont = True
        Me.BandedGridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.BandedGridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.BandedGridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.BandedGridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridView1.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand1, Me.gridBand2, Me.bTS_P, Me.bTD_P, Me.bFGS_P, Me.bFGD_P, Me.bDS_P, Me.bDD_P, Me.GridBand13, Me.GridBand3})
        Me.BandedGridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.BandedGridColumn10, Me.GridColumn4, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.colProyecto_P, Me.GridColumn16, Me.GridColumn28, Me.BandedGridColumn1, Me.colCodEstado_P, Me.BandedGridColumn2, Me.BandedGridColumn7, Me.BandedGridColumn8, Me.BandedGridColumn3, Me.BandedGridColumn4, Me.BandedGridColumn5, Me.BandedGridColumn6, Me.BandedGridColumn11, Me.BandedGridColumn12, Me.BandedGridColumn15, Me.BandedGridColumn19, Me.BandedGridColumn20, Me.BandedGridColumn21, Me.BandedGridColumn22, Me.BandedGridColumn26, Me.BandedGridColumn27, Me.BandedGridColumn28, Me.BandedGridColumn29, Me.BandedGridColumn33, Me.BandedGridColumn34, Me.BandedGridColumn35, Me.BandedGridColumn37, Me.BandedGridColumn38, Me.BandedGridColumn40, Me.BandedGridColumn39, Me.BandedGridColumn41, Me.BandedGridColumn42, Me.BandedGridColumn43, Me.BandedGridColumn46, Me.BandedGridColumn62})
        Me.BandedGridView1.FixedLineWidth = 1
        Me.BandedGridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        StyleFormatCondition1.ApplyToRow = True
        StyleFormatCondition1.Column = Me.colCodEstado_P
        StyleFormatCondition1.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition1.Value1 = "09"
        StyleFormatCondition3.ApplyToRow = True
        StyleFormatCondition3.Column = Me.colCodEstado_P
        StyleFormatCondition3.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition3.Value1 = "14"
        StyleFormatCondition4.ApplyToRow = True
        StyleFormatCondition4.Column = Me.colCodEstado_P
        StyleFormatCondition4.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition4.Value1 = "12"
        StyleFormatCondition2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Strikeout, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        StyleFormatCondition2.Appearance.Options.UseFont = True
        StyleFormatCondition2.ApplyToRow = True
        StyleFormatCondition2.Column = Me.colCodEstado_P
        StyleFormatCondition2.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition2.Value1 = "05"
        StyleFormatCondition8.ApplyToRow = True
        StyleFormatCondition8.Column = Me.colCodEstado_P
        StyleFormatCondition8.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition8.Value1 = "24"
        StyleFormatCondition11.ApplyToRow = True
        StyleFormatCondition11.Column = Me.colCodEstado_P
        StyleFormatCondition11.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition11.Value1 = "25"
        Me.BandedGridView1.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition1, StyleFormatCondition3, StyleFormatCondition4, StyleFormatCondition2, StyleFormatCondition8, StyleFormatCondition11})
        Me.BandedGridView1.GridControl = Me.GridControl2
        Me.BandedGridView1.GroupFormat = "{2}  {1}"
        Me.BandedGridView1.GroupPanelText = "Arrastre aqui las columnas que desea agrupar"
        Me.BandedGridView1.Name = "BandedGridView1"
        Me.BandedGridView1.OptionsBehavior.AllowIncrementalSearch = True
        Me.BandedGridView1.OptionsPrint.AutoWidth = False
        Me.BandedGridView1.OptionsPrint.PrintDetails = True
        Me.BandedGridView1.OptionsPrint.PrintFilterInfo = True
        Me.BandedGridView1.OptionsSelection.MultiSelect = True
        Me.BandedGridView1.OptionsView.AutoCalcPreviewLineCount = True
        Me.BandedGridView1.OptionsView.ColumnAutoWidth = False
        Me.BandedGridView1.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.SmartTag
        Me.BandedGridView1.OptionsView.ShowAutoFilterRow = True
        Me.BandedGridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.BandedGridView1.OptionsView.ShowFooter = True
        Me.BandedGridView1.OptionsView.ShowGroupPanel = False
        Me.BandedGridView1.PaintStyleName = "Skin"
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "idprovision"
        Me.GridColumn4.FieldName = "idprovision"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.Width = 74
        '
        'BandedGridColumn10
        '
        Me.BandedGridColumn10.Caption = "OK"
        Me.BandedGridColumn10.ColumnEdit = Me.ch_P
        Me.BandedGridColumn10.FieldName = "ok"
        Me.BandedGridColumn10.Name = "BandedGridColumn10"
        Me.BandedGridColumn10.Visible = True
        Me.BandedGridColumn10.Width = 45
        '
        'ch_P
        '
        Me.ch_P.AutoHeight = False
        Me.ch_P.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.ch_P.Name = "ch_P"
        '
        'BandedGridColumn7
        '
        Me.BandedGridColumn7.Caption = "Voucher"
        Me.BandedGridColumn7.FieldName = "voucher"
        Me.BandedGridColumn7.Name = "BandedGridColumn7"
        Me.BandedGridColumn7.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn7.Width = 58
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Documento"
        Me.GridColumn11.FieldName = "doc"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.OptionsColumn.AllowEdit = False
        Me.GridColumn11.Visible = True
        Me.GridColumn11.Width = 95
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Fecha"
        Me.GridColumn12.DisplayFormat.FormatString = "d"
        Me.GridColumn12.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn12.FieldName = "fecha"
        Me.GridColumn12.GroupFormat.FormatString = "d"
        Me.GridColumn12.GroupFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.OptionsColumn.AllowEdit = False
        Me.GridColumn12.Visible = True
        Me.GridColumn12.Width = 63
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Razon Social / Nombre"
        Me.GridColumn13.FieldName = "persona"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.OptionsColumn.AllowEdit = False
        Me.GridColumn13.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "idprovision", "Total de registros: {0: #,#0}")})
        Me.GridColumn13.Visible = True
        Me.GridColumn13.Width = 157
        '
        'BandedGridColumn38
        '
        Me.BandedGridColumn38.Caption = "RUC / DNI"
        Me.BandedGridColumn38.FieldName = "numero_identidad"
        Me.BandedGridColumn38.Name = "BandedGridColumn38"
        Me.BandedGridColumn38.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn38.Visible = True
        Me.BandedGridColumn38.Width = 85
        '
        'GridColumn16
        '
        Me.GridColumn16.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn16.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn16.Caption = "Mon."
        Me.GridColumn16.FieldName = "mon"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.OptionsColumn.AllowEdit = False
        Me.GridColumn16.Visible = True
        Me.GridColumn16.Width = 57
        '
        'BandedGridColumn40
        '
        Me.BandedGridColumn40.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn40.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn40.Caption = "Total"
        Me.BandedGridColumn40.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn40.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn40.FieldName = "total"
        Me.BandedGridColumn40.GroupFormat.FormatString = "n"
        Me.BandedGridColumn40.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn40.Name = "BandedGridColumn40"
        Me.BandedGridColumn40.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn40.Visible = True
        Me.BandedGridColumn40.Width = 59
        '
        'BandedGridColumn3
        '
        Me.BandedGridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn3.Caption = "Neto a Pagar"
        Me.BandedGridColumn3.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn3.FieldName = "neto_pagar_soles"
        Me.BandedGridColumn3.GroupFormat.FormatString = "n"
        Me.BandedGridColumn3.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn3.Name = "BandedGridColumn3"
        Me.BandedGridColumn3.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn3.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "neto_pagar_soles", "{0: #,#0.00}")})
        Me.BandedGridColumn3.Visible = True
        Me.BandedGridColumn3.Width = 102
        '
        'BandedGridColumn5
        '
        Me.BandedGridColumn5.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn5.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn5.Caption = "A Cuenta"
        Me.BandedGridColumn5.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn5.FieldName = "a_cuenta_total_soles"
        Me.BandedGridColumn5.GroupFormat.FormatString = "n"
        Me.BandedGridColumn5.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn5.Name = "BandedGridColumn5"
        Me.BandedGridColumn5.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn5.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "a_cuenta_total_soles", "{0: #,#0.00}")})
        Me.BandedGridColumn5.Visible = True
        Me.BandedGridColumn5.Width = 81
        '
        'BandedGridColumn11
        '
        Me.BandedGridColumn11.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn11.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn11.Caption = "Saldo"
        Me.BandedGridColumn11.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn11.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn11.FieldName = "saldo_total_soles"
        Me.BandedGridColumn11.GroupFormat.FormatString = "n"
        Me.BandedGridColumn11.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn11.Name = "BandedGridColumn11"
        Me.BandedGridColumn11.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn11.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "saldo_total_soles", "{0: #,#0.00}")})
        Me.BandedGridColumn11.Visible = True
        Me.BandedGridColumn11.Width = 61
        '
        'BandedGridColumn4
        '
        Me.BandedGridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn4.Caption = "Neto a Pagar"
        Me.BandedGridColumn4.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn4.FieldName = "neto_pagar_dolares"
        Me.BandedGridColumn4.GroupFormat.FormatString = "n"
        Me.BandedGridColumn4.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn4.Name = "BandedGridColumn4"
        Me.BandedGridColumn4.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn4.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "neto_pagar_dolares", "{0: #,#0.00}")})
        Me.BandedGridColumn4.Visible = True
        Me.BandedGridColumn4.Width = 102
        '
        'BandedGridColumn6
        '
        Me.BandedGridColumn6.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn6.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn6.Caption = "A Cuenta"
        Me.BandedGridColumn6.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn6.FieldName = "a_cuenta_total_dolares"
        Me.BandedGridColumn6.GroupFormat.FormatString = "n"
        Me.BandedGridColumn6.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn6.Name = "BandedGridColumn6"
        Me.BandedGridColumn6.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn6.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "a_cuenta_total_dolares", "{0: #,#0.00}")})
        Me.BandedGridColumn6.Visible = True
        Me.BandedGridColumn6.Width = 81
        '
        'BandedGridColumn12
        '
        Me.BandedGridColumn12.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn12.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn12.Caption = "Saldo"
        Me.BandedGridColumn12.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn12.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn12.FieldName = "saldo_total_dolares"
        Me.BandedGridColumn12.GroupFormat.FormatString = "n"
        Me.BandedGridColumn12.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn12.Name = "BandedGridColumn12"
        Me.BandedGridColumn12.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn12.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "saldo_total_dolares", "{0: #,#0.00}")})
        Me.BandedGridColumn12.Visible = True
        Me.BandedGridColumn12.Width = 61
        '
        'BandedGridColumn15
        '
        Me.BandedGridColumn15.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn15.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn15.Caption = "Fondo G."
        Me.BandedGridColumn15.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn15.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn15.FieldName = "fondo_garantia_soles"
        Me.BandedGridColumn15.GroupFormat.FormatString = "n"
        Me.BandedGridColumn15.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn15.Name = "BandedGridColumn15"
        Me.BandedGridColumn15.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn15.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "fondo_garantia_soles", "{0: #,#0.00}")})
        Me.BandedGridColumn15.Visible = True
        Me.BandedGridColumn15.Width = 78
        '
        'BandedGridColumn20
        '
        Me.BandedGridColumn20.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn20.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn20.Caption = "A Cuenta"
        Me.BandedGridColumn20.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn20.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn20.FieldName = "a_cuenta_fondo_garantia_soles"
        Me.BandedGridColumn20.GroupFormat.FormatString = "n"
        Me.BandedGridColumn20.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn20.Name = "BandedGridColumn20"
        Me.BandedGridColumn20.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn20.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "a_cuenta_fondo_garantia_soles", "{0: #,#0.00}")})
        Me.BandedGridColumn20.Visible = True
        Me.BandedGridColumn20.Width = 81
        '
        'BandedGridColumn22
        '
        Me.BandedGridColumn22.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn22.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn22.Caption = "Saldo"
        Me.BandedGridColumn22.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn22.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn22.FieldName = "saldo_fondo_garantia_soles"
        Me.BandedGridColumn22.GroupFormat.FormatString = "n"
        Me.BandedGridColumn22.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn22.Name = "BandedGridColumn22"
        Me.BandedGridColumn22.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn22.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "saldo_fondo_garantia_soles", "{0: #,#0.00}")})
        Me.BandedGridColumn22.Visible = True
        Me.BandedGridColumn22.Width = 61
        '
        'BandedGridColumn19
        '
        Me.BandedGridColumn19.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn19.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn19.Caption = "Fondo G."
        Me.BandedGridColumn19.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn19.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn19.FieldName = "fondo_garantia_dolares"
        Me.BandedGridColumn19.GroupFormat.FormatString = "n"
        Me.BandedGridColumn19.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn19.Name = "BandedGridColumn19"
        Me.BandedGridColumn19.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn19.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "fondo_garantia_dolares", "{0: #,#0.00}")})
        Me.BandedGridColumn19.Visible = True
        Me.BandedGridColumn19.Width = 78
        '
        'BandedGridColumn21
        '
        Me.BandedGridColumn21.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn21.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn21.Caption = "A Cuenta"
        Me.BandedGridColumn21.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn21.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn21.FieldName = "a_cuenta_fondo_garantia_dolares"
        Me.BandedGridColumn21.GroupFormat.FormatString = "n"
        Me.BandedGridColumn21.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn21.Name = "BandedGridColumn21"
        Me.BandedGridColumn21.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn21.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "a_cuenta_fondo_garantia_dolares", "{0: #,#0.00}")})
        Me.BandedGridColumn21.Visible = True
        Me.BandedGridColumn21.Width = 81
        '
        'BandedGridColumn26
        '
        Me.BandedGridColumn26.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn26.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn26.Caption = "Saldo"
        Me.BandedGridColumn26.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn26.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn26.FieldName = "saldo_fondo_garantia_dolares"
        Me.BandedGridColumn26.GroupFormat.FormatString = "n"
        Me.BandedGridColumn26.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn26.Name = "BandedGridColumn26"
        Me.BandedGridColumn26.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn26.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "saldo_fondo_garantia_dolares", "{0: #,#0.00}")})
        Me.BandedGridColumn26.Visible = True
        Me.BandedGridColumn26.Width = 61
        '
        'BandedGridColumn27
        '
        Me.BandedGridColumn27.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn27.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn27.Caption = "Detrac."
        Me.BandedGridColumn27.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn27.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn27.FieldName = "detraccion_soles"
        Me.BandedGridColumn27.GroupFormat.FormatString = "n"
        Me.BandedGridColumn27.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn27.Name = "BandedGridColumn27"
        Me.BandedGridColumn27.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn27.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "detraccion_soles", "{0: #,#0.00}")})
        Me.BandedGridColumn27.Visible = True
        Me.BandedGridColumn27.Width = 71
        '
        'BandedGridColumn29
        '
        Me.BandedGridColumn29.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn29.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn29.Caption = "A Cuenta"
        Me.BandedGridColumn29.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn29.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn29.FieldName = "a_cuenta_detraccion_soles"
        Me.BandedGridColumn29.GroupFormat.FormatString = "n"
        Me.BandedGridColumn29.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn29.Name = "BandedGridColumn29"
        Me.BandedGridColumn29.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn29.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "a_cuenta_detraccion_soles", "{0: #,#0.00}")})
        Me.BandedGridColumn29.Visible = True
        Me.BandedGridColumn29.Width = 81
        '
        'BandedGridColumn34
        '
        Me.BandedGridColumn34.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn34.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn34.Caption = "Saldo"
        Me.BandedGridColumn34.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn34.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn34.FieldName = "saldo_detraccion_soles"
        Me.BandedGridColumn34.GroupFormat.FormatString = "n"
        Me.BandedGridColumn34.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn34.Name = "BandedGridColumn34"
        Me.BandedGridColumn34.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn34.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "saldo_detraccion_soles", "{0: #,#0.00}")})
        Me.BandedGridColumn34.Visible = True
        Me.BandedGridColumn34.Width = 61
        '
        'BandedGridColumn28
        '
        Me.BandedGridColumn28.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn28.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn28.Caption = "Detrac."
        Me.BandedGridColumn28.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn28.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn28.FieldName = "detraccion_dolares"
        Me.BandedGridColumn28.GroupFormat.FormatString = "n"
        Me.BandedGridColumn28.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn28.Name = "BandedGridColumn28"
        Me.BandedGridColumn28.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn28.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "detraccion_dolares", "{0: #,#0.00}")})
        Me.BandedGridColumn28.Visible = True
        Me.BandedGridColumn28.Width = 71
        '
        'BandedGridColumn33
        '
        Me.BandedGridColumn33.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn33.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn33.Caption = "A Cuenta"
        Me.BandedGridColumn33.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn33.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn33.FieldName = "a_cuenta_detraccion_dolares"
        Me.BandedGridColumn33.GroupFormat.FormatString = "n"
        Me.BandedGridColumn33.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn33.Name = "BandedGridColumn33"
        Me.BandedGridColumn33.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn33.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "a_cuenta_detraccion_dolares", "{0: #,#0.00}")})
        Me.BandedGridColumn33.Visible = True
        Me.BandedGridColumn33.Width = 81
        '
        'BandedGridColumn35
        '
        Me.BandedGridColumn35.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn35.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn35.Caption = "Saldo"
        Me.BandedGridColumn35.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn35.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn35.FieldName = "saldo_detraccion_dolares"
        Me.BandedGridColumn35.GroupFormat.FormatString = "n"
        Me.BandedGridColumn35.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn35.Name = "BandedGridColumn35"
        Me.BandedGridColumn35.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn35.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "saldo_detraccion_dolares", "{0: #,#0.00}")})
        Me.BandedGridColumn35.Visible = True
        Me.BandedGridColumn35.Width = 61
        '
        'BandedGridColumn1
        '
        Me.BandedGridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn1.Caption = "T.C."
        Me.BandedGridColumn1.DisplayFormat.FormatString = "n4"
        Me.BandedGridColumn1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn1.FieldName = "tipo_cambio"
        Me.BandedGridColumn1.GroupFormat.FormatString = "n4"
        Me.BandedGridColumn1.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn1.Name = "BandedGridColumn1"
        Me.BandedGridColumn1.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn1.Visible = True
        Me.BandedGridColumn1.Width = 50
        '
        'BandedGridColumn37
        '
        Me.BandedGridColumn37.Caption = "F. Venc."
        Me.BandedGridColumn37.DisplayFormat.FormatString = "d"
        Me.BandedGridColumn37.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.BandedGridColumn37.FieldName = "vencimiento"
        Me.BandedGridColumn37.GroupFormat.FormatString = "d"
        Me.BandedGridColumn37.GroupFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.BandedGridColumn37.Name = "BandedGridColumn37"
        Me.BandedGridColumn37.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn37.Visible = True
        Me.BandedGridColumn37.Width = 72
        '
        'BandedGridColumn43
        '
        Me.BandedGridColumn43.Caption = "N° Ref."
        Me.BandedGridColumn43.FieldName = "referencia"
        Me.BandedGridColumn43.Name = "BandedGridColumn43"
        Me.BandedGridColumn43.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn43.Visible = True
        Me.BandedGridColumn43.Width = 68
        '
        'BandedGridColumn46
        '
        Me.BandedGridColumn46.Caption = "Documento Origen"
        Me.BandedGridColumn46.FieldName = "doc_origen"
        Me.BandedGridColumn46.Name = "BandedGridColumn46"
        Me.BandedGridColumn46.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn46.Visible = True
        Me.BandedGridColumn46.Width = 135
        '
        'colProyecto_P
        '
        Me.colProyecto_P.Caption = "Proyecto"
        Me.colProyecto_P.FieldName = "proyecto"
        Me.colProyecto_P.Name = "colProyecto_P"
        Me.colProyecto_P.OptionsColumn.AllowEdit = False
        Me.colProyecto_P.Visible = True
        Me.colProyecto_P.Width = 81
        '
        'BandedGridColumn8
        '
        Me.BandedGridColumn8.Caption = "Comprobante"
        Me.BandedGridColumn8.FieldName = "comprobante"
        Me.BandedGridColumn8.Name = "BandedGridColumn8"
        Me.BandedGridColumn8.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn8.Visible = True
        Me.BandedGridColumn8.Width = 107
        '
        'GridColumn28
        '
        Me.GridColumn28.Caption = "Estado"
        Me.GridColumn28.FieldName = "estado"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.OptionsColumn.AllowEdit = False
        Me.GridColumn28.Visible = True
        Me.GridColumn28.Width = 68
        '
        'BandedGridColumn42
        '
        Me.BandedGridColumn42.Caption = "Fecha"
        Me.BandedGridColumn42.DisplayFormat.FormatString = "g"
        Me.BandedGridColumn42.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.BandedGridColumn42.FieldName = "fecha_creacion"
        Me.BandedGridColumn42.GroupFormat.FormatString = "g"
        Me.BandedGridColumn42.GroupFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.BandedGridColumn42.Name = "BandedGridColumn42"
        Me.BandedGridColumn42.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn42.Visible = True
        Me.BandedGridColumn42.Width = 63
        '
        'BandedGridColumn39
        '
        Me.BandedGridColumn39.Caption = "Usuario"
        Me.BandedGridColumn39.FieldName = "usuario_creacion"
        Me.BandedGridColumn39.Name = "BandedGridColumn39"
        Me.BandedGridColumn39.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn39.Visible = True
        Me.BandedGridColumn39.Width = 73
        '
        'BandedGridColumn41
        '
        Me.BandedGridColumn41.Caption = "Maquina"
        Me.BandedGridColumn41.FieldName = "maquina_creacion"
        Me.BandedGridColumn41.Name = "BandedGridColumn41"
        Me.BandedGridColumn41.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn41.Visible = True
        Me.BandedGridColumn41.Width = 78
        '
        'BandedGridColumn2
        '
        Me.BandedGridColumn2.Caption = "idauditoria"
        Me.BandedGridColumn2.FieldName = "idauditoria"
        Me.BandedGridColumn2.Name = "BandedGridColumn2"
        Me.BandedGridColumn2.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn2.Width = 73
        '
        'XtraGridBlending1
        '
        Me.XtraGridBlending1.AlphaStyles.AddReplace("Empty", 255)
        Me.XtraGridBlending1.AlphaStyles.AddReplace("FocusedRow", 20)
        Me.XtraGridBlending1.AlphaStyles.AddReplace("SelectedRow", 20)
        Me.XtraGridBlending1.AlphaStyles.AddReplace("Row", 255)
        Me.XtraGridBlending1.GridControl = Me.GridControl2
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'busProveedor
        '
        Me.busProveedor.CargarTodo = True
        Me.busProveedor.Codigo = Nothing
        Me.busProveedor.Descripcion = Nothing
        Me.busProveedor.Filtro = ""
        Me.busProveedor.Flag_Masivo = False
        Me.busProveedor.Fuente = New System.Drawing.Font("Arial", 9.75!)
        Me.busProveedor.Location = New System.Drawing.Point(82, 7)
        Me.busProveedor.Mostrar_Codigo = False
        Me.busProveedor.Name = "busProveedor"
        Me.busProveedor.Siguiente_Control = True
        Me.busProveedor.Size = New System.Drawing.Size(355, 22)
        Me.busProveedor.TabIndex = 0
        Me.busProveedor.Tabla = Nothing
        Me.busProveedor.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Entidad_Comercial
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Location = New System.Drawing.Point(10, 10)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(56, 16)
        Me.LabelControl13.TabIndex = 150
        Me.LabelControl13.Text = "Persona :"
        '
        'btnBuscar
        '
        Me.btnBuscar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnBuscar.Appearance.Options.UseFont = True
        Me.btnBuscar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnBuscar.Location = New System.Drawing.Point(656, 2)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(33, 33)
        Me.btnBuscar.TabIndex = 1
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 41)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(694, 279)
        Me.XtraTabControl1.TabIndex = 155
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Appearance.Header.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XtraTabPage1.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage1.Appearance.Header.Options.UseTextOptions = True
        Me.XtraTabPage1.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabPage1.Controls.Add(Me.GridControl2)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(689, 251)
        Me.XtraTabPage1.Text = "Por Pagar"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Appearance.Header.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XtraTabPage2.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage2.Appearance.Header.Options.UseTextOptions = True
        Me.XtraTabPage2.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabPage2.Controls.Add(Me.GridControl1)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(689, 251)
        Me.XtraTabPage2.Text = "Por Cobrar"
        '
        'GridControl1
        '
        Me.GridControl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.LookAndFeel.SkinName = "Black"
        Me.GridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl1.MainView = Me.BandedGridView2
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ch_c})
        Me.GridControl1.Size = New System.Drawing.Size(689, 251)
        Me.GridControl1.TabIndex = 4
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.BandedGridView2})
        '
        'BandedGridView2
        '
        Me.BandedGridView2.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.BandedGridView2.Appearance.FooterPanel.Options.UseFont = True
        Me.BandedGridView2.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.BandedGridView2.Appearance.HeaderPanel.Options.UseFont = True
        Me.BandedGridView2.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.BandedGridView2.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridView2.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand4, Me.GridBand6, Me.bTS_C, Me.bTD_C, Me.bFGS_C, Me.bFGD_C, Me.bDS_C, Me.bDD_C, Me.GridBand12, Me.GridBand14})
        Me.BandedGridView2.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.BandedGridColumn17, Me.BandedGridColumn14, Me.BandedGridColumn9, Me.BandedGridColumn13, Me.BandedGridColumn16, Me.BandedGridColumn18, Me.BandedGridColumn36, Me.colCodEstado_C, Me.GridColumn1, Me.GridColumn10, Me.GridColumn17, Me.GridColumn18, Me.GridColumn19, Me.GridColumn20, Me.GridColumn21, Me.GridColumn22, Me.BandedGridColumn23, Me.BandedGridColumn30, Me.BandedGridColumn24, Me.BandedGridColumn31, Me.BandedGridColumn25, Me.BandedGridColumn32, Me.colProyecto_C, Me.BandedGridColumn44, Me.BandedGridColumn45, Me.BandedGridColumn47, Me.BandedGridColumn48, Me.BandedGridColumn49, Me.BandedGridColumn50, Me.BandedGridColumn51, Me.BandedGridColumn52, Me.BandedGridColumn53, Me.BandedGridColumn54, Me.BandedGridColumn55, Me.BandedGridColumn56, Me.BandedGridColumn57, Me.BandedGridColumn58, Me.BandedGridColumn59, Me.BandedGridColumn60, Me.BandedGridColumn61, Me.BandedGridColumn63})
        Me.BandedGridView2.FixedLineWidth = 1
        Me.BandedGridView2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        StyleFormatCondition5.ApplyToRow = True
        StyleFormatCondition5.Column = Me.colCodEstado_C
        StyleFormatCondition5.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition5.Value1 = "09"
        StyleFormatCondition6.ApplyToRow = True
        StyleFormatCondition6.Column = Me.colCodEstado_C
        StyleFormatCondition6.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition6.Value1 = "13"
        StyleFormatCondition7.ApplyToRow = True
        StyleFormatCondition7.Column = Me.colCodEstado_C
        StyleFormatCondition7.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition7.Value1 = "12"
        StyleFormatCondition13.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Strikeout)
        StyleFormatCondition13.Appearance.Options.UseFont = True
        StyleFormatCondition13.ApplyToRow = True
        StyleFormatCondition13.Column = Me.colCodEstado_C
        StyleFormatCondition13.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition13.Value1 = "05"
        Me.BandedGridView2.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition5, StyleFormatCondition6, StyleFormatCondition7, StyleFormatCondition13})
        Me.BandedGridView2.GridControl = Me.GridControl1
        Me.BandedGridView2.GroupFormat = "{2}  {1}"
        Me.BandedGridView2.GroupPanelText = "Arrastre aqui las columnas que desea agrupar"
        Me.BandedGridView2.Name = "BandedGridView2"
        Me.BandedGridView2.OptionsBehavior.AllowIncrementalSearch = True
        Me.BandedGridView2.OptionsPrint.AutoWidth = False
        Me.BandedGridView2.OptionsPrint.PrintDetails = True
        Me.BandedGridView2.OptionsPrint.PrintFilterInfo = True
        Me.BandedGridView2.OptionsSelection.MultiSelect = True
        Me.BandedGridView2.OptionsView.AutoCalcPreviewLineCount = True
        Me.BandedGridView2.OptionsView.ColumnAutoWidth = False
        Me.BandedGridView2.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.SmartTag
        Me.BandedGridView2.OptionsView.ShowAutoFilterRow = True
        Me.BandedGridView2.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.BandedGridView2.OptionsView.ShowFooter = True
        Me.BandedGridView2.OptionsView.ShowGroupPanel = False
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Voucher"
        Me.GridColumn18.FieldName = "voucher"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.OptionsColumn.AllowEdit = False
        Me.GridColumn18.Width = 58
        '
        'BandedGridColumn17
        '
        Me.BandedGridColumn17.Caption = "Ok"
        Me.BandedGridColumn17.ColumnEdit = Me.ch_c
        Me.BandedGridColumn17.FieldName = "ok"
        Me.BandedGridColumn17.Name = "BandedGridColumn17"
        Me.BandedGridColumn17.Visible = True
        Me.BandedGridColumn17.Width = 45
        '
        'ch_c
        '
        Me.ch_c.AutoHeight = False
        Me.ch_c.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.ch_c.Name = "ch_c"
        '
        'BandedGridColumn9
        '
        Me.BandedGridColumn9.Caption = "Documento"
        Me.BandedGridColumn9.FieldName = "doc"
        Me.BandedGridColumn9.Name = "BandedGridColumn9"
        Me.BandedGridColumn9.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn9.Visible = True
        Me.BandedGridColumn9.Width = 95
        '
        'BandedGridColumn13
        '
        Me.BandedGridColumn13.Caption = "Fecha"
        Me.BandedGridColumn13.DisplayFormat.FormatString = "d"
        Me.BandedGridColumn13.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.BandedGridColumn13.FieldName = "fecha_documento"
        Me.BandedGridColumn13.GroupFormat.FormatString = "d"
        Me.BandedGridColumn13.GroupFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.BandedGridColumn13.Name = "BandedGridColumn13"
        Me.BandedGridColumn13.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn13.Visible = True
        Me.BandedGridColumn13.Width = 63
        '
        'BandedGridColumn14
        '
        Me.BandedGridColumn14.Caption = "idtransaccion"
        Me.BandedGridColumn14.FieldName = "idtransaccion"
        Me.BandedGridColumn14.Name = "BandedGridColumn14"
        Me.BandedGridColumn14.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn14.Width = 88
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "idauditoria"
        Me.GridColumn1.FieldName = "idauditoria"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.Width = 73
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "idvoucher"
        Me.GridColumn17.FieldName = "idvoucher"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.OptionsColumn.AllowEdit = False
        Me.GridColumn17.Width = 68
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "idauditoria_vou"
        Me.GridColumn20.FieldName = "idauditoria_vou"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.OptionsColumn.AllowEdit = False
        Me.GridColumn20.Width = 101
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "idkardex"
        Me.GridColumn21.FieldName = "idkardex"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.OptionsColumn.AllowEdit = False
        Me.GridColumn21.Width = 62
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "idauditoria_kardex"
        Me.GridColumn22.FieldName = "idauditoria_kardex"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.OptionsColumn.AllowEdit = False
        Me.GridColumn22.Width = 120
        '
        'BandedGridColumn16
        '
        Me.BandedGridColumn16.Caption = "Razon Social / Nombre"
        Me.BandedGridColumn16.FieldName = "persona"
        Me.BandedGridColumn16.Name = "BandedGridColumn16"
        Me.BandedGridColumn16.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn16.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "idtransaccion", "Total de registros: {0: #,#0}")})
        Me.BandedGridColumn16.Visible = True
        Me.BandedGridColumn16.Width = 157
        '
        'BandedGridColumn45
        '
        Me.BandedGridColumn45.Caption = "RUC / DNI"
        Me.BandedGridColumn45.FieldName = "numero_identidad"
        Me.BandedGridColumn45.Name = "BandedGridColumn45"
        Me.BandedGridColumn45.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn45.Visible = True
        Me.BandedGridColumn45.Width = 85
        '
        'BandedGridColumn18
        '
        Me.BandedGridColumn18.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn18.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridColumn18.Caption = "Mon."
        Me.BandedGridColumn18.FieldName = "mon"
        Me.BandedGridColumn18.Name = "BandedGridColumn18"
        Me.BandedGridColumn18.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn18.Visible = True
        Me.BandedGridColumn18.Width = 57
        '
        'BandedGridColumn44
        '
        Me.BandedGridColumn44.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn44.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn44.Caption = "Total"
        Me.BandedGridColumn44.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn44.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn44.FieldName = "importe_total"
        Me.BandedGridColumn44.GroupFormat.FormatString = "n"
        Me.BandedGridColumn44.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn44.Name = "BandedGridColumn44"
        Me.BandedGridColumn44.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn44.Visible = True
        Me.BandedGridColumn44.Width = 59
        '
        'BandedGridColumn23
        '
        Me.BandedGridColumn23.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn23.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn23.Caption = "Neto a Cobrar"
        Me.BandedGridColumn23.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn23.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn23.FieldName = "importe_neto_cobrar_soles"
        Me.BandedGridColumn23.GroupFormat.FormatString = "n"
        Me.BandedGridColumn23.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn23.Name = "BandedGridColumn23"
        Me.BandedGridColumn23.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn23.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_neto_cobrar_soles", "{0: #,#.00}")})
        Me.BandedGridColumn23.Visible = True
        Me.BandedGridColumn23.Width = 107
        '
        'BandedGridColumn24
        '
        Me.BandedGridColumn24.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn24.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn24.Caption = "A Cuenta"
        Me.BandedGridColumn24.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn24.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn24.FieldName = "importe_a_cuenta_total_soles"
        Me.BandedGridColumn24.GroupFormat.FormatString = "n"
        Me.BandedGridColumn24.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn24.Name = "BandedGridColumn24"
        Me.BandedGridColumn24.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn24.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_a_cuenta_total_soles", "{0: #,#.00}")})
        Me.BandedGridColumn24.Visible = True
        Me.BandedGridColumn24.Width = 81
        '
        'BandedGridColumn25
        '
        Me.BandedGridColumn25.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn25.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn25.Caption = "Saldo"
        Me.BandedGridColumn25.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn25.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn25.FieldName = "importe_saldo_total_soles"
        Me.BandedGridColumn25.GroupFormat.FormatString = "n"
        Me.BandedGridColumn25.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn25.Name = "BandedGridColumn25"
        Me.BandedGridColumn25.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn25.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_saldo_total_soles", "{0: #,#.00}")})
        Me.BandedGridColumn25.Visible = True
        Me.BandedGridColumn25.Width = 61
        '
        'BandedGridColumn30
        '
        Me.BandedGridColumn30.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn30.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn30.Caption = "Neto a Cobrar"
        Me.BandedGridColumn30.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn30.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn30.FieldName = "importe_neto_cobrar_dolares"
        Me.BandedGridColumn30.GroupFormat.FormatString = "n"
        Me.BandedGridColumn30.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn30.Name = "BandedGridColumn30"
        Me.BandedGridColumn30.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn30.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_neto_cobrar_dolares", "{0: #,#.00}")})
        Me.BandedGridColumn30.Visible = True
        Me.BandedGridColumn30.Width = 107
        '
        'BandedGridColumn31
        '
        Me.BandedGridColumn31.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn31.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn31.Caption = "A Cuenta"
        Me.BandedGridColumn31.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn31.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn31.FieldName = "importe_a_cuenta_total_dolares"
        Me.BandedGridColumn31.GroupFormat.FormatString = "n"
        Me.BandedGridColumn31.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn31.Name = "BandedGridColumn31"
        Me.BandedGridColumn31.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn31.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_a_cuenta_total_dolares", "{0: #,#.00}")})
        Me.BandedGridColumn31.Visible = True
        Me.BandedGridColumn31.Width = 81
        '
        'BandedGridColumn32
        '
        Me.BandedGridColumn32.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn32.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn32.Caption = "Saldo"
        Me.BandedGridColumn32.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn32.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn32.FieldName = "importe_saldo_total_dolares"
        Me.BandedGridColumn32.GroupFormat.FormatString = "n"
        Me.BandedGridColumn32.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn32.Name = "BandedGridColumn32"
        Me.BandedGridColumn32.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn32.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_saldo_total_dolares", "{0: #,#.00}")})
        Me.BandedGridColumn32.Visible = True
        Me.BandedGridColumn32.Width = 61
        '
        'BandedGridColumn50
        '
        Me.BandedGridColumn50.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn50.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn50.Caption = "Fondo G."
        Me.BandedGridColumn50.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn50.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn50.FieldName = "importe_fondo_garantia_soles"
        Me.BandedGridColumn50.GroupFormat.FormatString = "n"
        Me.BandedGridColumn50.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn50.Name = "BandedGridColumn50"
        Me.BandedGridColumn50.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn50.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_fondo_garantia_soles", "{0: #,#.00}")})
        Me.BandedGridColumn50.Visible = True
        Me.BandedGridColumn50.Width = 78
        '
        'BandedGridColumn52
        '
        Me.BandedGridColumn52.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn52.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn52.Caption = "A Cuenta"
        Me.BandedGridColumn52.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn52.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn52.FieldName = "importe_a_cuenta_fondo_garantia_soles"
        Me.BandedGridColumn52.GroupFormat.FormatString = "n"
        Me.BandedGridColumn52.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn52.Name = "BandedGridColumn52"
        Me.BandedGridColumn52.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn52.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_a_cuenta_fondo_garantia_soles", "{0: #,#.00}")})
        Me.BandedGridColumn52.Visible = True
        Me.BandedGridColumn52.Width = 81
        '
        'BandedGridColumn54
        '
        Me.BandedGridColumn54.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn54.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn54.Caption = "Saldo"
        Me.BandedGridColumn54.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn54.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn54.FieldName = "importe_saldo_fondo_garantia_soles"
        Me.BandedGridColumn54.GroupFormat.FormatString = "n"
        Me.BandedGridColumn54.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn54.Name = "BandedGridColumn54"
        Me.BandedGridColumn54.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn54.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_saldo_fondo_garantia_soles", "{0: #,#.00}")})
        Me.BandedGridColumn54.Visible = True
        Me.BandedGridColumn54.Width = 61
        '
        'BandedGridColumn51
        '
        Me.BandedGridColumn51.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn51.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn51.Caption = "Fondo G."
        Me.BandedGridColumn51.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn51.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn51.FieldName = "importe_fondo_garantia_dolares"
        Me.BandedGridColumn51.GroupFormat.FormatString = "n"
        Me.BandedGridColumn51.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn51.Name = "BandedGridColumn51"
        Me.BandedGridColumn51.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn51.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_fondo_garantia_dolares", "{0: #,#.00}")})
        Me.BandedGridColumn51.Visible = True
        Me.BandedGridColumn51.Width = 78
        '
        'BandedGridColumn53
        '
        Me.BandedGridColumn53.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn53.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn53.Caption = "A Cuenta"
        Me.BandedGridColumn53.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn53.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn53.FieldName = "importe_a_cuenta_fondo_garantia_dolares"
        Me.BandedGridColumn53.GroupFormat.FormatString = "n"
        Me.BandedGridColumn53.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn53.Name = "BandedGridColumn53"
        Me.BandedGridColumn53.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn53.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_a_cuenta_fondo_garantia_dolares", "{0: #,#.00}")})
        Me.BandedGridColumn53.Visible = True
        Me.BandedGridColumn53.Width = 81
        '
        'BandedGridColumn55
        '
        Me.BandedGridColumn55.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn55.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn55.Caption = "Saldo"
        Me.BandedGridColumn55.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn55.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn55.FieldName = "importe_saldo_fondo_garantia_dolares"
        Me.BandedGridColumn55.GroupFormat.FormatString = "n"
        Me.BandedGridColumn55.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn55.Name = "BandedGridColumn55"
        Me.BandedGridColumn55.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn55.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_saldo_fondo_garantia_dolares", "{0: #,#.00}")})
        Me.BandedGridColumn55.Visible = True
        Me.BandedGridColumn55.Width = 61
        '
        'BandedGridColumn56
        '
        Me.BandedGridColumn56.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn56.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn56.Caption = "Detrac."
        Me.BandedGridColumn56.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn56.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn56.FieldName = "importe_detraccion_soles"
        Me.BandedGridColumn56.GroupFormat.FormatString = "n"
        Me.BandedGridColumn56.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn56.Name = "BandedGridColumn56"
        Me.BandedGridColumn56.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn56.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_detraccion_soles", "{0: #,#.00}")})
        Me.BandedGridColumn56.Visible = True
        Me.BandedGridColumn56.Width = 71
        '
        'BandedGridColumn58
        '
        Me.BandedGridColumn58.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn58.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn58.Caption = "A Cuenta"
        Me.BandedGridColumn58.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn58.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn58.FieldName = "importe_a_cuenta_detraccion_soles"
        Me.BandedGridColumn58.GroupFormat.FormatString = "n"
        Me.BandedGridColumn58.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn58.Name = "BandedGridColumn58"
        Me.BandedGridColumn58.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn58.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_a_cuenta_detraccion_soles", "{0: #,#.00}")})
        Me.BandedGridColumn58.Visible = True
        Me.BandedGridColumn58.Width = 81
        '
        'BandedGridColumn60
        '
        Me.BandedGridColumn60.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn60.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn60.Caption = "Saldo"
        Me.BandedGridColumn60.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn60.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn60.FieldName = "importe_saldo_detraccion_soles"
        Me.BandedGridColumn60.GroupFormat.FormatString = "n"
        Me.BandedGridColumn60.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn60.Name = "BandedGridColumn60"
        Me.BandedGridColumn60.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn60.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_saldo_detraccion_soles", "{0: #,#.00}")})
        Me.BandedGridColumn60.Visible = True
        Me.BandedGridColumn60.Width = 61
        '
        'BandedGridColumn57
        '
        Me.BandedGridColumn57.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn57.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn57.Caption = "Detrac."
        Me.BandedGridColumn57.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn57.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn57.FieldName = "importe_detraccion_dolares"
        Me.BandedGridColumn57.GroupFormat.FormatString = "n"
        Me.BandedGridColumn57.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn57.Name = "BandedGridColumn57"
        Me.BandedGridColumn57.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn57.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_detraccion_dolares", "{0: #,#.00}")})
        Me.BandedGridColumn57.Visible = True
        Me.BandedGridColumn57.Width = 71
        '
        'BandedGridColumn59
        '
        Me.BandedGridColumn59.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn59.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn59.Caption = "A Cuenta"
        Me.BandedGridColumn59.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn59.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn59.FieldName = "importe_a_cuenta_detraccion_dolares"
        Me.BandedGridColumn59.GroupFormat.FormatString = "n"
        Me.BandedGridColumn59.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn59.Name = "BandedGridColumn59"
        Me.BandedGridColumn59.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn59.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_a_cuenta_detraccion_dolares", "{0: #,#.00}")})
        Me.BandedGridColumn59.Visible = True
        Me.BandedGridColumn59.Width = 81
        '
        'BandedGridColumn61
        '
        Me.BandedGridColumn61.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn61.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn61.Caption = "Saldo"
        Me.BandedGridColumn61.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn61.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn61.FieldName = "importe_saldo_detraccion_dolares"
        Me.BandedGridColumn61.GroupFormat.FormatString = "n"
        Me.BandedGridColumn61.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn61.Name = "BandedGridColumn61"
        Me.BandedGridColumn61.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn61.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_saldo_detraccion_dolares", "{0: #,#.00}")})
        Me.BandedGridColumn61.Visible = True
        Me.BandedGridColumn61.Width = 61
        '
        'GridColumn10
        '
        Me.GridColumn10.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn10.Caption = "T.C."
        Me.GridColumn10.DisplayFormat.FormatString = "n4"
        Me.GridColumn10.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn10.FieldName = "tipo_cambio"
        Me.GridColumn10.GroupFormat.FormatString = "n4"
        Me.GridColumn10.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.AllowEdit = False
        Me.GridColumn10.Visible = True
        Me.GridColumn10.Width = 50
        '
        'colProyecto_C
        '
        Me.colProyecto_C.Caption = "Proyecto"
        Me.colProyecto_C.FieldName = "proyecto"
        Me.colProyecto_C.Name = "colProyecto_C"
        Me.colProyecto_C.OptionsColumn.AllowEdit = False
        Me.colProyecto_C.Visible = True
        Me.colProyecto_C.Width = 81
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "Comprobante"
        Me.GridColumn19.FieldName = "comprobante"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.OptionsColumn.AllowEdit = False
        Me.GridColumn19.Visible = True
        Me.GridColumn19.Width = 107
        '
        'BandedGridColumn36
        '
        Me.BandedGridColumn36.Caption = "Estado"
        Me.BandedGridColumn36.FieldName = "estado"
        Me.BandedGridColumn36.Name = "BandedGridColumn36"
        Me.BandedGridColumn36.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn36.Visible = True
        Me.BandedGridColumn36.Width = 68
        '
        'BandedGridColumn49
        '
        Me.BandedGridColumn49.Caption = "Fecha"
        Me.BandedGridColumn49.DisplayFormat.FormatString = "g"
        Me.BandedGridColumn49.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.BandedGridColumn49.FieldName = "fecha_creacion"
        Me.BandedGridColumn49.GroupFormat.FormatString = "g"
        Me.BandedGridColumn49.GroupFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.BandedGridColumn49.Name = "BandedGridColumn49"
        Me.BandedGridColumn49.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn49.Visible = True
        Me.BandedGridColumn49.Width = 63
        '
        'BandedGridColumn47
        '
        Me.BandedGridColumn47.Caption = "Usuario"
        Me.BandedGridColumn47.FieldName = "usuario_creacion"
        Me.BandedGridColumn47.Name = "BandedGridColumn47"
        Me.BandedGridColumn47.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn47.Visible = True
        Me.BandedGridColumn47.Width = 73
        '
        'BandedGridColumn48
        '
        Me.BandedGridColumn48.Caption = "Maquina"
        Me.BandedGridColumn48.FieldName = "maquina_creacion"
        Me.BandedGridColumn48.Name = "BandedGridColumn48"
        Me.BandedGridColumn48.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn48.Visible = True
        Me.BandedGridColumn48.Width = 78
        '
        'XtraGridBlending2
        '
        Me.XtraGridBlending2.AlphaStyles.AddReplace("Empty", 255)
        Me.XtraGridBlending2.AlphaStyles.AddReplace("FocusedRow", 20)
        Me.XtraGridBlending2.AlphaStyles.AddReplace("SelectedRow", 20)
        Me.XtraGridBlending2.AlphaStyles.AddReplace("Row", 255)
        Me.XtraGridBlending2.GridControl = Me.GridControl1
        '
        'rgMoneda
        '
        Me.rgMoneda.EditValue = ""
        Me.rgMoneda.Location = New System.Drawing.Point(443, 7)
        Me.rgMoneda.MenuManager = Me.BarManager1
        Me.rgMoneda.Name = "rgMoneda"
        Me.rgMoneda.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgMoneda.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.rgMoneda.Properties.Appearance.Options.UseBackColor = True
        Me.rgMoneda.Properties.Appearance.Options.UseFont = True
        Me.rgMoneda.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgMoneda.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("01", "Soles"), New DevExpress.XtraEditors.Controls.RadioGroupItem("02", "Dolares"), New DevExpress.XtraEditors.Controls.RadioGroupItem("", "Ambos")})
        Me.rgMoneda.Size = New System.Drawing.Size(207, 22)
        Me.rgMoneda.TabIndex = 257
        Me.rgMoneda.TabStop = False
        '
        'BandedGridColumn62
        '
        Me.BandedGridColumn62.Caption = "Glosa"
        Me.BandedGridColumn62.FieldName = "glosa"
        Me.BandedGridColumn62.Name = "BandedGridColumn62"
        Me.BandedGridColumn62.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn62.Visible = True
        Me.BandedGridColumn62.Width = 61
        '
        'GridBand1
        '
        Me.GridBand1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridBand1.AppearanceHeader.Options.UseFont = True
        Me.GridBand1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBand1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridBand1.Columns.Add(Me.GridColumn4)
        Me.GridBand1.Columns.Add(Me.BandedGridColumn10)
        Me.GridBand1.Columns.Add(Me.BandedGridColumn7)
        Me.GridBand1.Columns.Add(Me.GridColumn11)
        Me.GridBand1.Columns.Add(Me.GridColumn12)
        Me.GridBand1.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridBand1.Name = "GridBand1"
        Me.GridBand1.Width = 203
        '
        'gridBand2
        '
        Me.gridBand2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gridBand2.AppearanceHeader.Options.UseFont = True
        Me.gridBand2.AppearanceHeader.Options.UseTextOptions = True
        Me.gridBand2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gridBand2.Columns.Add(Me.GridColumn13)
        Me.gridBand2.Columns.Add(Me.BandedGridColumn38)
        Me.gridBand2.Columns.Add(Me.GridColumn16)
        Me.gridBand2.Columns.Add(Me.BandedGridColumn40)
        Me.gridBand2.Name = "gridBand2"
        Me.gridBand2.Width = 358
        '
        'bTS_P
        '
        Me.bTS_P.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.bTS_P.AppearanceHeader.Options.UseFont = True
        Me.bTS_P.AppearanceHeader.Options.UseTextOptions = True
        Me.bTS_P.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.bTS_P.Caption = "Soles"
        Me.bTS_P.Columns.Add(Me.BandedGridColumn3)
        Me.bTS_P.Columns.Add(Me.BandedGridColumn5)
        Me.bTS_P.Columns.Add(Me.BandedGridColumn11)
        Me.bTS_P.Name = "bTS_P"
        Me.bTS_P.Width = 244
        '
        'bTD_P
        '
        Me.bTD_P.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.bTD_P.AppearanceHeader.Options.UseFont = True
        Me.bTD_P.AppearanceHeader.Options.UseTextOptions = True
        Me.bTD_P.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.bTD_P.Caption = "Dolares"
        Me.bTD_P.Columns.Add(Me.BandedGridColumn4)
        Me.bTD_P.Columns.Add(Me.BandedGridColumn6)
        Me.bTD_P.Columns.Add(Me.BandedGridColumn12)
        Me.bTD_P.Name = "bTD_P"
        Me.bTD_P.Width = 244
        '
        'bFGS_P
        '
        Me.bFGS_P.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.bFGS_P.AppearanceHeader.Options.UseFont = True
        Me.bFGS_P.AppearanceHeader.Options.UseTextOptions = True
        Me.bFGS_P.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.bFGS_P.Caption = "Soles"
        Me.bFGS_P.Columns.Add(Me.BandedGridColumn15)
        Me.bFGS_P.Columns.Add(Me.BandedGridColumn20)
        Me.bFGS_P.Columns.Add(Me.BandedGridColumn22)
        Me.bFGS_P.Name = "bFGS_P"
        Me.bFGS_P.Width = 220
        '
        'bFGD_P
        '
        Me.bFGD_P.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.bFGD_P.AppearanceHeader.Options.UseFont = True
        Me.bFGD_P.AppearanceHeader.Options.UseTextOptions = True
        Me.bFGD_P.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.bFGD_P.Caption = "Dolares"
        Me.bFGD_P.Columns.Add(Me.BandedGridColumn19)
        Me.bFGD_P.Columns.Add(Me.BandedGridColumn21)
        Me.bFGD_P.Columns.Add(Me.BandedGridColumn26)
        Me.bFGD_P.Name = "bFGD_P"
        Me.bFGD_P.Width = 220
        '
        'bDS_P
        '
        Me.bDS_P.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.bDS_P.AppearanceHeader.Options.UseFont = True
        Me.bDS_P.AppearanceHeader.Options.UseTextOptions = True
        Me.bDS_P.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.bDS_P.Caption = "Soles"
        Me.bDS_P.Columns.Add(Me.BandedGridColumn27)
        Me.bDS_P.Columns.Add(Me.BandedGridColumn29)
        Me.bDS_P.Columns.Add(Me.BandedGridColumn34)
        Me.bDS_P.Name = "bDS_P"
        Me.bDS_P.Width = 213
        '
        'bDD_P
        '
        Me.bDD_P.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.bDD_P.AppearanceHeader.Options.UseFont = True
        Me.bDD_P.AppearanceHeader.Options.UseTextOptions = True
        Me.bDD_P.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.bDD_P.Caption = "Dolares"
        Me.bDD_P.Columns.Add(Me.BandedGridColumn28)
        Me.bDD_P.Columns.Add(Me.BandedGridColumn33)
        Me.bDD_P.Columns.Add(Me.BandedGridColumn35)
        Me.bDD_P.Name = "bDD_P"
        Me.bDD_P.Width = 213
        '
        'GridBand13
        '
        Me.GridBand13.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridBand13.AppearanceHeader.Options.UseFont = True
        Me.GridBand13.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBand13.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridBand13.Columns.Add(Me.BandedGridColumn1)
        Me.GridBand13.Columns.Add(Me.BandedGridColumn37)
        Me.GridBand13.Columns.Add(Me.BandedGridColumn43)
        Me.GridBand13.Columns.Add(Me.BandedGridColumn46)
        Me.GridBand13.Columns.Add(Me.colProyecto_P)
        Me.GridBand13.Columns.Add(Me.BandedGridColumn62)
        Me.GridBand13.Columns.Add(Me.BandedGridColumn8)
        Me.GridBand13.Columns.Add(Me.GridColumn28)
        Me.GridBand13.Name = "GridBand13"
        Me.GridBand13.Width = 642
        '
        'GridBand3
        '
        Me.GridBand3.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridBand3.AppearanceHeader.Options.UseFont = True
        Me.GridBand3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBand3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridBand3.Caption = "Creacion"
        Me.GridBand3.Columns.Add(Me.BandedGridColumn42)
        Me.GridBand3.Columns.Add(Me.BandedGridColumn39)
        Me.GridBand3.Columns.Add(Me.BandedGridColumn41)
        Me.GridBand3.Name = "GridBand3"
        Me.GridBand3.Width = 214
        '
        'BandedGridColumn63
        '
        Me.BandedGridColumn63.Caption = "Glosa"
        Me.BandedGridColumn63.FieldName = "glosa"
        Me.BandedGridColumn63.Name = "BandedGridColumn63"
        Me.BandedGridColumn63.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn63.Visible = True
        Me.BandedGridColumn63.Width = 61
        '
        'GridBand4
        '
        Me.GridBand4.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridBand4.AppearanceHeader.Options.UseFont = True
        Me.GridBand4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBand4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridBand4.Columns.Add(Me.GridColumn18)
        Me.GridBand4.Columns.Add(Me.BandedGridColumn17)
        Me.GridBand4.Columns.Add(Me.BandedGridColumn9)
        Me.GridBand4.Columns.Add(Me.BandedGridColumn13)
        Me.GridBand4.Columns.Add(Me.BandedGridColumn14)
        Me.GridBand4.Columns.Add(Me.colCodEstado_C)
        Me.GridBand4.Columns.Add(Me.GridColumn1)
        Me.GridBand4.Columns.Add(Me.GridColumn17)
        Me.GridBand4.Columns.Add(Me.GridColumn20)
        Me.GridBand4.Columns.Add(Me.GridColumn21)
        Me.GridBand4.Columns.Add(Me.GridColumn22)
        Me.GridBand4.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridBand4.Name = "GridBand4"
        Me.GridBand4.Width = 203
        '
        'GridBand6
        '
        Me.GridBand6.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridBand6.AppearanceHeader.Options.UseFont = True
        Me.GridBand6.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBand6.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridBand6.Columns.Add(Me.BandedGridColumn16)
        Me.GridBand6.Columns.Add(Me.BandedGridColumn45)
        Me.GridBand6.Columns.Add(Me.BandedGridColumn18)
        Me.GridBand6.Columns.Add(Me.BandedGridColumn44)
        Me.GridBand6.Name = "GridBand6"
        Me.GridBand6.Width = 358
        '
        'bTS_C
        '
        Me.bTS_C.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.bTS_C.AppearanceHeader.Options.UseFont = True
        Me.bTS_C.AppearanceHeader.Options.UseTextOptions = True
        Me.bTS_C.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.bTS_C.Caption = "Soles"
        Me.bTS_C.Columns.Add(Me.BandedGridColumn23)
        Me.bTS_C.Columns.Add(Me.BandedGridColumn24)
        Me.bTS_C.Columns.Add(Me.BandedGridColumn25)
        Me.bTS_C.Name = "bTS_C"
        Me.bTS_C.Width = 249
        '
        'bTD_C
        '
        Me.bTD_C.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.bTD_C.AppearanceHeader.Options.UseFont = True
        Me.bTD_C.AppearanceHeader.Options.UseTextOptions = True
        Me.bTD_C.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.bTD_C.Caption = "Dolares"
        Me.bTD_C.Columns.Add(Me.BandedGridColumn30)
        Me.bTD_C.Columns.Add(Me.BandedGridColumn31)
        Me.bTD_C.Columns.Add(Me.BandedGridColumn32)
        Me.bTD_C.Name = "bTD_C"
        Me.bTD_C.Width = 249
        '
        'bFGS_C
        '
        Me.bFGS_C.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.bFGS_C.AppearanceHeader.Options.UseFont = True
        Me.bFGS_C.AppearanceHeader.Options.UseTextOptions = True
        Me.bFGS_C.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.bFGS_C.Caption = "Soles"
        Me.bFGS_C.Columns.Add(Me.BandedGridColumn50)
        Me.bFGS_C.Columns.Add(Me.BandedGridColumn52)
        Me.bFGS_C.Columns.Add(Me.BandedGridColumn54)
        Me.bFGS_C.Name = "bFGS_C"
        Me.bFGS_C.Width = 220
        '
        'bFGD_C
        '
        Me.bFGD_C.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.bFGD_C.AppearanceHeader.Options.UseFont = True
        Me.bFGD_C.AppearanceHeader.Options.UseTextOptions = True
        Me.bFGD_C.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.bFGD_C.Caption = "Dolares"
        Me.bFGD_C.Columns.Add(Me.BandedGridColumn51)
        Me.bFGD_C.Columns.Add(Me.BandedGridColumn53)
        Me.bFGD_C.Columns.Add(Me.BandedGridColumn55)
        Me.bFGD_C.Name = "bFGD_C"
        Me.bFGD_C.Width = 220
        '
        'bDS_C
        '
        Me.bDS_C.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.bDS_C.AppearanceHeader.Options.UseFont = True
        Me.bDS_C.AppearanceHeader.Options.UseTextOptions = True
        Me.bDS_C.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.bDS_C.Caption = "Soles"
        Me.bDS_C.Columns.Add(Me.BandedGridColumn56)
        Me.bDS_C.Columns.Add(Me.BandedGridColumn58)
        Me.bDS_C.Columns.Add(Me.BandedGridColumn60)
        Me.bDS_C.Name = "bDS_C"
        Me.bDS_C.Width = 213
        '
        'bDD_C
        '
        Me.bDD_C.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.bDD_C.AppearanceHeader.Options.UseFont = True
        Me.bDD_C.AppearanceHeader.Options.UseTextOptions = True
        Me.bDD_C.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.bDD_C.Caption = "Dolares"
        Me.bDD_C.Columns.Add(Me.BandedGridColumn57)
        Me.bDD_C.Columns.Add(Me.BandedGridColumn59)
        Me.bDD_C.Columns.Add(Me.BandedGridColumn61)
        Me.bDD_C.Name = "bDD_C"
        Me.bDD_C.Width = 213
        '
        'GridBand12
        '
        Me.GridBand12.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridBand12.AppearanceHeader.Options.UseFont = True
        Me.GridBand12.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBand12.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridBand12.Columns.Add(Me.GridColumn10)
        Me.GridBand12.Columns.Add(Me.colProyecto_C)
        Me.GridBand12.Columns.Add(Me.BandedGridColumn63)
        Me.GridBand12.Columns.Add(Me.GridColumn19)
        Me.GridBand12.Columns.Add(Me.BandedGridColumn36)
        Me.GridBand12.Name = "GridBand12"
        Me.GridBand12.Width = 367
        '
        'GridBand14
        '
        Me.GridBand14.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridBand14.AppearanceHeader.Options.UseFont = True
        Me.GridBand14.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBand14.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridBand14.Caption = "Creacion"
        Me.GridBand14.Columns.Add(Me.BandedGridColumn49)
        Me.GridBand14.Columns.Add(Me.BandedGridColumn47)
        Me.GridBand14.Columns.Add(Me.BandedGridColumn48)
        Me.GridBand14.Name = "GridBand14"
        Me.GridBand14.Width = 214
        '
        'Appearance
        '
        Me.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.Options.UseFont = True
        '
        'Registrado
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(694, 372)
        Me.Controls.Add(Me.rgMoneda)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.btnBuscar)
        Me.Controls.Add(Me.busProveedor)
        Me.Controls.Add(Me.LabelControl13)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.LookAndFeel.SkinName = "Black"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MinimizeBox = False
        Me.Name = "Provision"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Documentos"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BandedGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ch_P, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BandedGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ch_c, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgMoneda.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
