Partial Class LiquidacionesTalratro
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim StyleFormatCondition4 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        Dim SuperToolTip12 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem12 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim SuperToolTip13 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem13 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        Me.colCodigoEstado = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colIdEstado = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.lblTitulo = New DevExpress.XtraEditors.LabelControl
        Me.cboVendedores = New Mantenimientos.Win.UC_Buscador_Nuevo
        Me.cboOrdenDistribucion = New Mantenimientos.Win.UC_Buscador_Nuevo
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar
        Me.btnDocumento = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnEditar = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnAnular = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnExportar = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnActualizar = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnAprobar = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnImprirmir = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnImprimirLiquidacion = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnCobranza = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnMovimientos = New DevExpress.XtraBars.BarLargeButtonItem
        Me.BarLargeButtonItem2 = New DevExpress.XtraBars.BarLargeButtonItem
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.BarLargeButtonItem1 = New DevExpress.XtraBars.BarLargeButtonItem
        Me.UC_Buscador_Nuevo1 = New Mantenimientos.Win.UC_Buscador_Nuevo
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.chkCancelados = New DevExpress.XtraEditors.CheckEdit
        Me.gcCobranza = New DevExpress.XtraGrid.GridControl
        Me.gvCobranza = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.chkOk = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ColFormaPago2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colIdDocumento = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMoneda = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colImporteSoles = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colNroDoc = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colImporteDolares = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMovAlmacen = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCantidad = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFormaPago = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.chkCancelados.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcCobranza, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvCobranza, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOk, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colCodigoEstado
        '
        Me.colCodigoEstado.Caption = "codigo_estado"
        Me.colCodigoEstado.FieldName = "codigo_estado"
        Me.colCodigoEstado.Name = "colCodigoEstado"
        '
        'colIdEstado
        '
        Me.colIdEstado.Caption = "codigo_estado"
        Me.colIdEstado.FieldName = "codigo_estado"
        Me.colIdEstado.Name = "colIdEstado"
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl1.Controls.Add(Me.lblTitulo)
        Me.GroupControl1.Controls.Add(Me.cboVendedores)
        Me.GroupControl1.Controls.Add(Me.cboOrdenDistribucion)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Location = New System.Drawing.Point(1, 0)
        Me.GroupControl1.LookAndFeel.SkinName = "Blue"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(1066, 36)
        Me.GroupControl1.TabIndex = 8
        Me.GroupControl1.Text = "GroupControl1"
        '
        'lblTitulo
        '
        Me.lblTitulo.Appearance.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitulo.Location = New System.Drawing.Point(8, 5)
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Size = New System.Drawing.Size(133, 24)
        Me.lblTitulo.TabIndex = 6
        Me.lblTitulo.Text = "LIQUIDACIÓN"
        '
        'cboVendedores
        '
        Me.cboVendedores.Agregar = False
        Me.cboVendedores.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboVendedores.CargarTodo = True
        Me.cboVendedores.Codigo = Nothing
        Me.cboVendedores.Descripcion = Nothing
        Me.cboVendedores.Editar = False
        Me.cboVendedores.Filtro = Nothing
        Me.cboVendedores.Flag_Masivo = False
        Me.cboVendedores.Flag_Sede_Central = False
        Me.cboVendedores.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboVendedores.Location = New System.Drawing.Point(406, 5)
        Me.cboVendedores.Modulo = TelviZo.BusinessEntities.General.eModulo.Ventas
        Me.cboVendedores.Mostrar_Codigo = False
        Me.cboVendedores.Name = "cboVendedores"
        Me.cboVendedores.Siguiente_Control = True
        Me.cboVendedores.Size = New System.Drawing.Size(300, 23)
        Me.cboVendedores.TabIndex = 0
        Me.cboVendedores.Tabla = Nothing
        Me.cboVendedores.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Vendedores
        Me.cboVendedores.VerRegistro = False
        '
        'cboOrdenDistribucion
        '
        Me.cboOrdenDistribucion.Agregar = False
        Me.cboOrdenDistribucion.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOrdenDistribucion.CargarTodo = True
        Me.cboOrdenDistribucion.Codigo = Nothing
        Me.cboOrdenDistribucion.Descripcion = Nothing
        Me.cboOrdenDistribucion.Editar = False
        Me.cboOrdenDistribucion.Filtro = Nothing
        Me.cboOrdenDistribucion.Flag_Masivo = False
        Me.cboOrdenDistribucion.Flag_Sede_Central = False
        Me.cboOrdenDistribucion.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboOrdenDistribucion.Location = New System.Drawing.Point(750, 6)
        Me.cboOrdenDistribucion.Modulo = TelviZo.BusinessEntities.General.eModulo.Ventas
        Me.cboOrdenDistribucion.Mostrar_Codigo = False
        Me.cboOrdenDistribucion.Name = "cboOrdenDistribucion"
        Me.cboOrdenDistribucion.Siguiente_Control = True
        Me.cboOrdenDistribucion.Size = New System.Drawing.Size(300, 23)
        Me.cboOrdenDistribucion.TabIndex = 1
        Me.cboOrdenDistribucion.Tabla = Nothing
        Me.cboOrdenDistribucion.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.orden_distribucion
        Me.cboOrdenDistribucion.VerRegistro = False
        '
        'LabelControl2
        '
        Me.LabelControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl2.Location = New System.Drawing.Point(327, 8)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(73, 15)
        Me.LabelControl2.TabIndex = 3
        Me.LabelControl2.Text = "Vendedores :"
        '
        'LabelControl1
        '
        Me.LabelControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl1.Location = New System.Drawing.Point(720, 9)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(24, 15)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "OD :"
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnDocumento, Me.BarLargeButtonItem2, Me.btnAnular, Me.btnActualizar, Me.btnEditar, Me.btnExportar, Me.btnAprobar, Me.btnImprirmir, Me.btnImprimirLiquidacion, Me.btnCobranza, Me.BarLargeButtonItem1, Me.btnMovimientos})
        Me.BarManager1.MaxItemId = 12
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar3
        '
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnDocumento), New DevExpress.XtraBars.LinkPersistInfo(Me.btnEditar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAnular, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnActualizar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAprobar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImprirmir, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImprimirLiquidacion, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnCobranza, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnMovimientos, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarLargeButtonItem2)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnDocumento
        '
        Me.btnDocumento.Appearance.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.btnDocumento.Appearance.Options.UseFont = True
        Me.btnDocumento.Caption = "Nuevo Doc. [F1]"
        Me.btnDocumento.Id = 0
        Me.btnDocumento.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F1)
        Me.btnDocumento.LargeGlyph = My.Resources.Resources.add_pages
        Me.btnDocumento.Name = "btnDocumento"
        '
        'btnEditar
        '
        Me.btnEditar.Appearance.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.btnEditar.Appearance.Options.UseFont = True
        Me.btnEditar.Caption = "Editar [F2]"
        Me.btnEditar.Id = 4
        Me.btnEditar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F2)
        Me.btnEditar.LargeGlyph = My.Resources.Resources.edit
        Me.btnEditar.Name = "btnEditar"
        '
        'btnAnular
        '
        Me.btnAnular.Appearance.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.btnAnular.Appearance.Options.UseFont = True
        Me.btnAnular.Caption = "Anular [F3]"
        Me.btnAnular.Id = 2
        Me.btnAnular.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F3)
        Me.btnAnular.LargeGlyph = My.Resources.Resources.block2
        Me.btnAnular.Name = "btnAnular"
        '
        'btnExportar
        '
        Me.btnExportar.Appearance.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.btnExportar.Appearance.Options.UseFont = True
        Me.btnExportar.Caption = "Exportar a Excel [F4]"
        Me.btnExportar.Id = 5
        Me.btnExportar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F4)
        Me.btnExportar.LargeGlyph = My.Resources.Resources.excel_24
        Me.btnExportar.Name = "btnExportar"
        '
        'btnActualizar
        '
        Me.btnActualizar.Appearance.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.btnActualizar.Appearance.Options.UseFont = True
        Me.btnActualizar.Caption = "Actualizar [F5]"
        Me.btnActualizar.Id = 3
        Me.btnActualizar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.btnActualizar.LargeGlyph = My.Resources.Resources.refresh
        Me.btnActualizar.Name = "btnActualizar"
        '
        'btnAprobar
        '
        Me.btnAprobar.Appearance.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.btnAprobar.Appearance.Options.UseFont = True
        Me.btnAprobar.Caption = "Aprobar"
        Me.btnAprobar.Id = 6
        Me.btnAprobar.LargeGlyph = My.Resources.Resources.accept2
        Me.btnAprobar.Name = "btnAprobar"
        Me.btnAprobar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnImprirmir
        '
        Me.btnImprirmir.Appearance.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.btnImprirmir.Appearance.Options.UseFont = True
        Me.btnImprirmir.Caption = " Liquidación Reparto"
        Me.btnImprirmir.Id = 7
        Me.btnImprirmir.LargeGlyph = My.Resources.Resources.printer_accept
        Me.btnImprirmir.Name = "btnImprirmir"
        ToolTipTitleItem12.Text = "Impresión Liquidación Reparto"
        SuperToolTip12.Items.Add(ToolTipTitleItem12)
        Me.btnImprirmir.SuperTip = SuperToolTip12
        Me.btnImprirmir.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnImprimirLiquidacion
        '
        Me.btnImprimirLiquidacion.Appearance.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.btnImprimirLiquidacion.Appearance.Options.UseFont = True
        Me.btnImprimirLiquidacion.Caption = "Liquidación Ventas"
        Me.btnImprimirLiquidacion.Id = 8
        Me.btnImprimirLiquidacion.LargeGlyph = My.Resources.Resources.printer_accept
        Me.btnImprimirLiquidacion.Name = "btnImprimirLiquidacion"
        ToolTipTitleItem13.Text = "Impresion Liquidación Ventas"
        SuperToolTip13.Items.Add(ToolTipTitleItem13)
        Me.btnImprimirLiquidacion.SuperTip = SuperToolTip13
        Me.btnImprimirLiquidacion.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnCobranza
        '
        Me.btnCobranza.Appearance.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.btnCobranza.Appearance.Options.UseFont = True
        Me.btnCobranza.Caption = "Registrar Cobranza"
        Me.btnCobranza.Id = 9
        Me.btnCobranza.LargeGlyph = My.Resources.Resources.dollar_currency_sign
        Me.btnCobranza.Name = "btnCobranza"
        Me.btnCobranza.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnMovimientos
        '
        Me.btnMovimientos.Caption = "Ver Movimientos"
        Me.btnMovimientos.Id = 11
        Me.btnMovimientos.LargeGlyph = My.Resources.Resources.phone_book_edit
        Me.btnMovimientos.Name = "btnMovimientos"
        Me.btnMovimientos.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarLargeButtonItem2
        '
        Me.BarLargeButtonItem2.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarLargeButtonItem2.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarLargeButtonItem2.Appearance.Options.UseFont = True
        Me.BarLargeButtonItem2.Caption = "Salir"
        Me.BarLargeButtonItem2.Id = 1
        Me.BarLargeButtonItem2.LargeGlyph = My.Resources.Resources._next
        Me.BarLargeButtonItem2.Name = "BarLargeButtonItem2"
        '
        'BarAndDockingController1
        '
        Me.BarAndDockingController1.LookAndFeel.SkinName = "Blue"
        Me.BarAndDockingController1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BarAndDockingController1.PropertiesBar.AllowLinkLighting = False
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(1065, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 252)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1065, 52)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 252)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1065, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 252)
        '
        'BarLargeButtonItem1
        '
        Me.BarLargeButtonItem1.Caption = "Movimientos"
        Me.BarLargeButtonItem1.Id = 10
        Me.BarLargeButtonItem1.LargeGlyph = My.Resources.Resources.portfolio
        Me.BarLargeButtonItem1.Name = "BarLargeButtonItem1"
        '
        'UC_Buscador_Nuevo1
        '
        Me.UC_Buscador_Nuevo1.Agregar = False
        Me.UC_Buscador_Nuevo1.CargarTodo = False
        Me.UC_Buscador_Nuevo1.Codigo = Nothing
        Me.UC_Buscador_Nuevo1.Descripcion = Nothing
        Me.UC_Buscador_Nuevo1.Editar = False
        Me.UC_Buscador_Nuevo1.Filtro = Nothing
        Me.UC_Buscador_Nuevo1.Flag_Masivo = False
        Me.UC_Buscador_Nuevo1.Flag_Sede_Central = False
        Me.UC_Buscador_Nuevo1.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.UC_Buscador_Nuevo1.Location = New System.Drawing.Point(52, 6)
        Me.UC_Buscador_Nuevo1.Modulo = TelviZo.BusinessEntities.General.eModulo.Ventas
        Me.UC_Buscador_Nuevo1.Mostrar_Codigo = False
        Me.UC_Buscador_Nuevo1.Name = "UC_Buscador_Nuevo1"
        Me.UC_Buscador_Nuevo1.Siguiente_Control = True
        Me.UC_Buscador_Nuevo1.Size = New System.Drawing.Size(300, 23)
        Me.UC_Buscador_Nuevo1.TabIndex = 0
        Me.UC_Buscador_Nuevo1.Tabla = Nothing
        Me.UC_Buscador_Nuevo1.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.orden_distribucion
        Me.UC_Buscador_Nuevo1.VerRegistro = False
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Appearance.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.XtraTabControl1.Appearance.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.Header.Options.UseTextOptions = True
        Me.XtraTabControl1.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabControl1.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 35)
        Me.XtraTabControl1.LookAndFeel.SkinName = "Blue"
        Me.XtraTabControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage2
        Me.XtraTabControl1.Size = New System.Drawing.Size(1065, 215)
        Me.XtraTabControl1.TabIndex = 14
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        Me.XtraTabControl1.TabPageWidth = 100
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.chkCancelados)
        Me.XtraTabPage2.Controls.Add(Me.gcCobranza)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.PageVisible = False
        Me.XtraTabPage2.Size = New System.Drawing.Size(1060, 187)
        Me.XtraTabPage2.Text = "COBRANZA"
        '
        'chkCancelados
        '
        Me.chkCancelados.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkCancelados.Location = New System.Drawing.Point(939, 3)
        Me.chkCancelados.MenuManager = Me.BarManager1
        Me.chkCancelados.Name = "chkCancelados"
        Me.chkCancelados.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkCancelados.Properties.Appearance.Options.UseFont = True
        Me.chkCancelados.Properties.Caption = "Ver Cancelados"
        Me.chkCancelados.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkCancelados.Size = New System.Drawing.Size(111, 22)
        Me.chkCancelados.TabIndex = 12
        '
        'gcCobranza
        '
        Me.gcCobranza.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcCobranza.Location = New System.Drawing.Point(0, 25)
        Me.gcCobranza.LookAndFeel.SkinName = "Blue"
        Me.gcCobranza.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcCobranza.MainView = Me.gvCobranza
        Me.gcCobranza.Name = "gcCobranza"
        Me.gcCobranza.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkOk})
        Me.gcCobranza.Size = New System.Drawing.Size(1060, 162)
        Me.gcCobranza.TabIndex = 11
        Me.gcCobranza.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvCobranza})
        '
        'gvCobranza
        '
        Me.gvCobranza.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvCobranza.Appearance.FooterPanel.Options.UseFont = True
        Me.gvCobranza.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvCobranza.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvCobranza.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvCobranza.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvCobranza.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn16, Me.GridColumn8, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn18, Me.GridColumn19, Me.GridColumn20, Me.GridColumn21, Me.GridColumn22, Me.colCodigoEstado, Me.GridColumn24, Me.ColFormaPago2, Me.GridColumn26, Me.GridColumn27, Me.GridColumn17, Me.GridColumn25, Me.GridColumn28, Me.GridColumn29, Me.GridColumn30})
        StyleFormatCondition4.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        StyleFormatCondition4.Appearance.Options.UseBackColor = True
        StyleFormatCondition4.ApplyToRow = True
        StyleFormatCondition4.Column = Me.colCodigoEstado
        StyleFormatCondition4.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition4.Value1 = "12"
        Me.gvCobranza.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition4})
        Me.gvCobranza.GridControl = Me.gcCobranza
        Me.gvCobranza.Name = "gvCobranza"
        Me.gvCobranza.OptionsCustomization.AllowFilter = False
        Me.gvCobranza.OptionsView.ColumnAutoWidth = False
        Me.gvCobranza.OptionsView.ShowAutoFilterRow = True
        Me.gvCobranza.OptionsView.ShowFooter = True
        Me.gvCobranza.OptionsView.ShowGroupPanel = False
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Seleccione"
        Me.GridColumn16.ColumnEdit = Me.chkOk
        Me.GridColumn16.FieldName = "ok"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.OptionsColumn.AllowEdit = False
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 0
        '
        'chkOk
        '
        Me.chkOk.AutoHeight = False
        Me.chkOk.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkOk.Name = "chkOk"
        Me.chkOk.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chkOk.ValueGrayed = False
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "iddocumento"
        Me.GridColumn8.FieldName = "iddocumento"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowEdit = False
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Documento"
        Me.GridColumn10.FieldName = "voucher"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.AllowEdit = False
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Razon Social"
        Me.GridColumn11.FieldName = "persona"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.OptionsColumn.AllowEdit = False
        Me.GridColumn11.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "persona", "Total de registros: {0: #,#0}")})
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 3
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Moneda"
        Me.GridColumn12.FieldName = "mon"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.OptionsColumn.AllowEdit = False
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 6
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Importe Soles"
        Me.GridColumn13.DisplayFormat.FormatString = "#,0.00"
        Me.GridColumn13.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn13.FieldName = "importe_total_soles"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.OptionsColumn.AllowEdit = False
        Me.GridColumn13.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_total_soles", " {0: #,0.00}")})
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 7
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "N° Doc."
        Me.GridColumn14.FieldName = "doc"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.OptionsColumn.AllowEdit = False
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 2
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Importe Dolares"
        Me.GridColumn15.DisplayFormat.FormatString = "#,0.00"
        Me.GridColumn15.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn15.FieldName = "importe_total_dolares"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.OptionsColumn.AllowEdit = False
        Me.GridColumn15.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_total_dolares", " {0: #,0.00}")})
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 8
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "idauditoria"
        Me.GridColumn18.FieldName = "idauditoria"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.OptionsColumn.AllowEdit = False
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "idkardex"
        Me.GridColumn19.FieldName = "idkardex"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.OptionsColumn.AllowEdit = False
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "idauditoria_kardex"
        Me.GridColumn20.FieldName = "idauditoria_kardex"
        Me.GridColumn20.Name = "GridColumn20"
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "idvoucher"
        Me.GridColumn21.FieldName = "idvoucher"
        Me.GridColumn21.Name = "GridColumn21"
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "idauditoria_vou"
        Me.GridColumn22.FieldName = "idauditoria_vou"
        Me.GridColumn22.Name = "GridColumn22"
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "Estado"
        Me.GridColumn24.FieldName = "estado"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.OptionsColumn.AllowEdit = False
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 5
        '
        'ColFormaPago2
        '
        Me.ColFormaPago2.Caption = "Forma de pago"
        Me.ColFormaPago2.FieldName = "forma_pago"
        Me.ColFormaPago2.Name = "ColFormaPago2"
        Me.ColFormaPago2.OptionsColumn.AllowEdit = False
        Me.ColFormaPago2.Visible = True
        Me.ColFormaPago2.VisibleIndex = 4
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "Importe Acuenta"
        Me.GridColumn26.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn26.FieldName = "importe_acuenta"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.OptionsColumn.AllowEdit = False
        Me.GridColumn26.Visible = True
        Me.GridColumn26.VisibleIndex = 9
        Me.GridColumn26.Width = 113
        '
        'GridColumn27
        '
        Me.GridColumn27.Caption = "Saldo"
        Me.GridColumn27.DisplayFormat.FormatString = "#,0.00"
        Me.GridColumn27.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn27.FieldName = "saldo"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.OptionsColumn.AllowEdit = False
        Me.GridColumn27.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "saldo", " {0: #,0.00}")})
        Me.GridColumn27.Visible = True
        Me.GridColumn27.VisibleIndex = 10
        '
        'GridColumn17
        '
        Me.GridColumn17.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GridColumn17.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn17.Caption = "Por Pagar"
        Me.GridColumn17.DisplayFormat.FormatString = "#,0.00"
        Me.GridColumn17.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn17.FieldName = "acuenta"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 11
        '
        'GridColumn25
        '
        Me.GridColumn25.Caption = "Doc. Referencia"
        Me.GridColumn25.FieldName = "documento_referencia_cobranza"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.Visible = True
        Me.GridColumn25.VisibleIndex = 12
        '
        'GridColumn28
        '
        Me.GridColumn28.Caption = "impuesto"
        Me.GridColumn28.FieldName = "importe_igv_soles"
        Me.GridColumn28.Name = "GridColumn28"
        '
        'GridColumn29
        '
        Me.GridColumn29.Caption = "Fecha Cobranza"
        Me.GridColumn29.DisplayFormat.FormatString = "d"
        Me.GridColumn29.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn29.FieldName = "fecha_cobranza"
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.Visible = True
        Me.GridColumn29.VisibleIndex = 13
        '
        'GridColumn30
        '
        Me.GridColumn30.Caption = "Fecha Emisión"
        Me.GridColumn30.FieldName = "fecha_documento"
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.Visible = True
        Me.GridColumn30.VisibleIndex = 1
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GridControl1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1060, 187)
        Me.XtraTabPage1.Text = "DOCUMENTOS"
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.LookAndFeel.SkinName = "Blue"
        Me.GridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1060, 187)
        Me.GridControl1.TabIndex = 10
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIdDocumento, Me.GridColumn2, Me.GridColumn3, Me.colMoneda, Me.colImporteSoles, Me.colNroDoc, Me.colImporteDolares, Me.colMovAlmacen, Me.colCantidad, Me.GridColumn1, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.colIdEstado, Me.GridColumn9, Me.colFormaPago, Me.GridColumn31})
        StyleFormatCondition1.ApplyToRow = True
        StyleFormatCondition1.Column = Me.colIdEstado
        StyleFormatCondition1.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition1.Value1 = "05"
        Me.GridView1.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition1})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colIdDocumento
        '
        Me.colIdDocumento.Caption = "iddocumento"
        Me.colIdDocumento.FieldName = "iddocumento"
        Me.colIdDocumento.Name = "colIdDocumento"
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Documento"
        Me.GridColumn2.FieldName = "voucher"
        Me.GridColumn2.Name = "GridColumn2"
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Razon Social"
        Me.GridColumn3.FieldName = "persona"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "persona", "Total de registros: {0: #,#0}")})
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        '
        'colMoneda
        '
        Me.colMoneda.Caption = "Moneda"
        Me.colMoneda.FieldName = "mon"
        Me.colMoneda.Name = "colMoneda"
        Me.colMoneda.Visible = True
        Me.colMoneda.VisibleIndex = 5
        '
        'colImporteSoles
        '
        Me.colImporteSoles.Caption = "Importe Soles"
        Me.colImporteSoles.DisplayFormat.FormatString = "#,#0.00"
        Me.colImporteSoles.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colImporteSoles.FieldName = "importe_total_soles"
        Me.colImporteSoles.Name = "colImporteSoles"
        Me.colImporteSoles.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_total_soles", "{0: #,#.0000}")})
        Me.colImporteSoles.Visible = True
        Me.colImporteSoles.VisibleIndex = 6
        '
        'colNroDoc
        '
        Me.colNroDoc.Caption = "N° Doc."
        Me.colNroDoc.FieldName = "doc"
        Me.colNroDoc.Name = "colNroDoc"
        Me.colNroDoc.Visible = True
        Me.colNroDoc.VisibleIndex = 1
        '
        'colImporteDolares
        '
        Me.colImporteDolares.Caption = "Importe Dolares"
        Me.colImporteDolares.DisplayFormat.FormatString = "n2"
        Me.colImporteDolares.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colImporteDolares.FieldName = "importe_total_dolares"
        Me.colImporteDolares.Name = "colImporteDolares"
        Me.colImporteDolares.Visible = True
        Me.colImporteDolares.VisibleIndex = 7
        '
        'colMovAlmacen
        '
        Me.colMovAlmacen.Caption = "Mov. Almacen"
        Me.colMovAlmacen.FieldName = "movimiento_almacen"
        Me.colMovAlmacen.Name = "colMovAlmacen"
        Me.colMovAlmacen.Visible = True
        Me.colMovAlmacen.VisibleIndex = 8
        '
        'colCantidad
        '
        Me.colCantidad.Caption = "Cantidad"
        Me.colCantidad.FieldName = "cantidad"
        Me.colCantidad.Name = "colCantidad"
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "idauditoria"
        Me.GridColumn1.FieldName = "idauditoria"
        Me.GridColumn1.Name = "GridColumn1"
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "idkardex"
        Me.GridColumn4.FieldName = "idkardex"
        Me.GridColumn4.Name = "GridColumn4"
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "idauditoria_kardex"
        Me.GridColumn5.FieldName = "idauditoria_kardex"
        Me.GridColumn5.Name = "GridColumn5"
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "idvoucher"
        Me.GridColumn6.FieldName = "idvoucher"
        Me.GridColumn6.Name = "GridColumn6"
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "idauditoria_vou"
        Me.GridColumn7.FieldName = "idauditoria_vou"
        Me.GridColumn7.Name = "GridColumn7"
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Estado"
        Me.GridColumn9.FieldName = "estado"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 4
        '
        'colFormaPago
        '
        Me.colFormaPago.Caption = "Forma de pago"
        Me.colFormaPago.FieldName = "forma_pago"
        Me.colFormaPago.Name = "colFormaPago"
        Me.colFormaPago.Visible = True
        Me.colFormaPago.VisibleIndex = 3
        '
        'GridColumn31
        '
        Me.GridColumn31.Caption = "Fecha Emisión"
        Me.GridColumn31.FieldName = "fecha_documento"
        Me.GridColumn31.Name = "GridColumn31"
        Me.GridColumn31.Visible = True
        Me.GridColumn31.VisibleIndex = 0
        '
        'LiquidacionesTalratro
        '
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1065, 304)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "LiquidacionesTalratro"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.chkCancelados.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcCobranza, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvCobranza, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOk, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
