<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Receta_edit
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Receta_edit))
        Me.txtNumero = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.btnNuevo = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnEditar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnEliminar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnExportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnGrabar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btnImprimir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnDistribucion = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnHistorialPrecios = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnAtenderItem = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarLargeButtonItem1 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnLiquidar = New DevExpress.XtraBars.BarSubItem()
        Me.btnLiquidarSolicitud = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnLiquidarItem = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarLargeButtonItem2 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BtnAdjuntarSolicitud = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarLargeButtonItem4 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarLargeButtonItem5 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarLargeButtonItem6 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarLargeButtonItem7 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.cbTipoDoc = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemRichTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.RepositoryItemMarqueeProgressBar2 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.RepositoryItemMarqueeProgressBar3 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.DigitalBackgroundLayerComponent1 = New DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent()
        Me.txtDireccionEntrega = New DevExpress.XtraEditors.TextEdit()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarDockControl1 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl2 = New DevExpress.XtraBars.BarDockControl()
        Me.gcReceta = New DevExpress.XtraGrid.GridControl()
        Me.gvReceta = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colcodigo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescripcion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtDec = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colUnidadMedida = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostoUnit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostoTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmdSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraGridBlending1 = New DevExpress.XtraGrid.Blending.XtraGridBlending()
        Me.GridSplitContainer1 = New DevExpress.XtraGrid.GridSplitContainer()
        Me.btnAdjuntar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarLargeButtonItem3 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.deFechaCreacion = New DevExpress.XtraEditors.DateEdit()
        Me.txtCodigo = New DevExpress.XtraEditors.TextEdit()
        Me.LblOD = New DevExpress.XtraEditors.LabelControl()
        Me.txtDescripcion = New DevExpress.XtraEditors.TextEdit()
        Me.txtOD = New DevExpress.XtraEditors.TextEdit()
        Me.LblCodigo = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.cbMarca = New DevExpress.XtraEditors.LookUpEdit()
        Me.cbColeccion = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.cbTaller = New DevExpress.XtraEditors.LookUpEdit()
        Me.cbAuditor = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.cbPlantilla = New DevExpress.XtraEditors.LookUpEdit()
        Me.lbPlantilla = New DevExpress.XtraEditors.LabelControl()
        Me.btnImportarPlantilla = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.txtNumero, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbTipoDoc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDireccionEntrega.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcReceta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvReceta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridSplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GridSplitContainer1.SuspendLayout()
        CType(Me.deFechaCreacion.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaCreacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescripcion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbMarca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbColeccion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbTaller.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbAuditor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbPlantilla.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtNumero
        '
        Me.txtNumero.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumero.Appearance.Options.UseFont = True
        Me.txtNumero.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumero.AppearanceFocused.Options.UseFont = True
        Me.txtNumero.AppearanceFocused.Options.UseTextOptions = True
        Me.txtNumero.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtNumero.AutoHeight = False
        Me.txtNumero.DisplayFormat.FormatString = "f0"
        Me.txtNumero.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtNumero.EditFormat.FormatString = "f0"
        Me.txtNumero.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtNumero.Mask.EditMask = "f0"
        Me.txtNumero.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtNumero.Name = "txtNumero"
        '
        'AlertControl1
        '
        Me.AlertControl1.LookAndFeel.SkinName = "Office 2010 Black"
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnGrabar, Me.btnSalir, Me.btnExportar, Me.btnImprimir, Me.btnNuevo, Me.btnEditar, Me.btnEliminar, Me.btnDistribucion, Me.btnHistorialPrecios, Me.btnAtenderItem, Me.BarLargeButtonItem1, Me.btnLiquidar, Me.btnLiquidarSolicitud, Me.btnLiquidarItem, Me.BarLargeButtonItem2, Me.BtnAdjuntarSolicitud, Me.BarLargeButtonItem4, Me.BarLargeButtonItem5, Me.BarLargeButtonItem6, Me.BarLargeButtonItem7})
        Me.BarManager1.MaxItemId = 109
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cbTipoDoc, Me.RepositoryItemRichTextEdit1, Me.RepositoryItemMarqueeProgressBar1, Me.RepositoryItemMarqueeProgressBar2, Me.RepositoryItemMarqueeProgressBar3})
        Me.BarManager1.StatusBar = Me.Bar2
        '
        'Bar2
        '
        Me.Bar2.BarAppearance.Normal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Bar2.BarAppearance.Normal.Options.UseFont = True
        Me.Bar2.BarName = "Custom 4"
        Me.Bar2.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Top
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnNuevo), New DevExpress.XtraBars.LinkPersistInfo(Me.btnEditar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnEliminar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnGrabar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar2.OptionsBar.AllowQuickCustomization = False
        Me.Bar2.OptionsBar.DrawDragBorder = False
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.Text = "Custom 4"
        '
        'btnNuevo
        '
        Me.btnNuevo.Caption = "[F1]"
        Me.btnNuevo.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnNuevo.Id = 88
        Me.btnNuevo.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnNuevo.ItemAppearance.Normal.Options.UseFont = True
        Me.btnNuevo.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F1)
        Me.btnNuevo.LargeGlyph = CType(resources.GetObject("btnNuevo.LargeGlyph"), System.Drawing.Image)
        Me.btnNuevo.Name = "btnNuevo"
        '
        'btnEditar
        '
        Me.btnEditar.Caption = "[F2]"
        Me.btnEditar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnEditar.Id = 90
        Me.btnEditar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnEditar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnEditar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F2)
        Me.btnEditar.LargeGlyph = CType(resources.GetObject("btnEditar.LargeGlyph"), System.Drawing.Image)
        Me.btnEditar.Name = "btnEditar"
        '
        'btnEliminar
        '
        Me.btnEliminar.Caption = "[F3]"
        Me.btnEliminar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnEliminar.Id = 91
        Me.btnEliminar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnEliminar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnEliminar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F3)
        Me.btnEliminar.LargeGlyph = CType(resources.GetObject("btnEliminar.LargeGlyph"), System.Drawing.Image)
        Me.btnEliminar.Name = "btnEliminar"
        '
        'btnExportar
        '
        Me.btnExportar.Caption = "[F4]"
        Me.btnExportar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnExportar.Id = 80
        Me.btnExportar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnExportar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnExportar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F4)
        Me.btnExportar.LargeGlyph = CType(resources.GetObject("btnExportar.LargeGlyph"), System.Drawing.Image)
        Me.btnExportar.Name = "btnExportar"
        '
        'btnGrabar
        '
        Me.btnGrabar.Caption = "Grabar [F5]"
        Me.btnGrabar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnGrabar.Id = 75
        Me.btnGrabar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnGrabar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnGrabar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.btnGrabar.LargeGlyph = CType(resources.GetObject("btnGrabar.LargeGlyph"), System.Drawing.Image)
        Me.btnGrabar.Name = "btnGrabar"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnSalir.Caption = "Salir"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnSalir.Id = 76
        Me.btnSalir.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnSalir.ItemAppearance.Normal.Options.UseFont = True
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
        Me.BarAndDockingController1.LookAndFeel.SkinName = "Office 2010 Black"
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
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlTop.Size = New System.Drawing.Size(1065, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 419)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1065, 35)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 419)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1065, 0)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 419)
        '
        'btnImprimir
        '
        Me.btnImprimir.Caption = "Imprimir [F6]"
        Me.btnImprimir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnImprimir.Id = 86
        Me.btnImprimir.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnImprimir.ItemAppearance.Normal.Options.UseFont = True
        Me.btnImprimir.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F6)
        Me.btnImprimir.LargeGlyph = CType(resources.GetObject("btnImprimir.LargeGlyph"), System.Drawing.Image)
        Me.btnImprimir.Name = "btnImprimir"
        '
        'btnDistribucion
        '
        Me.btnDistribucion.Caption = "Distribución"
        Me.btnDistribucion.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnDistribucion.Id = 92
        Me.btnDistribucion.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 8.5!)
        Me.btnDistribucion.ItemAppearance.Normal.Options.UseFont = True
        Me.btnDistribucion.LargeGlyph = CType(resources.GetObject("btnDistribucion.LargeGlyph"), System.Drawing.Image)
        Me.btnDistribucion.Name = "btnDistribucion"
        '
        'btnHistorialPrecios
        '
        Me.btnHistorialPrecios.Caption = "Historial Precios"
        Me.btnHistorialPrecios.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnHistorialPrecios.Id = 93
        Me.btnHistorialPrecios.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 8.5!)
        Me.btnHistorialPrecios.ItemAppearance.Normal.Options.UseFont = True
        Me.btnHistorialPrecios.LargeGlyph = My.Resources.Resources.search_page
        Me.btnHistorialPrecios.Name = "btnHistorialPrecios"
        '
        'btnAtenderItem
        '
        Me.btnAtenderItem.Caption = "Atender Item"
        Me.btnAtenderItem.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnAtenderItem.Id = 94
        Me.btnAtenderItem.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnAtenderItem.ItemAppearance.Normal.Options.UseFont = True
        Me.btnAtenderItem.LargeGlyph = My.Resources.Resources.page_accept
        Me.btnAtenderItem.Name = "btnAtenderItem"
        '
        'BarLargeButtonItem1
        '
        Me.BarLargeButtonItem1.Caption = "Importar"
        Me.BarLargeButtonItem1.Id = 95
        Me.BarLargeButtonItem1.Name = "BarLargeButtonItem1"
        '
        'btnLiquidar
        '
        Me.btnLiquidar.Caption = "Liquidar"
        Me.btnLiquidar.Glyph = My.Resources.Resources.page_info
        Me.btnLiquidar.Id = 100
        Me.btnLiquidar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnLiquidar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnLiquidar.LargeGlyph = My.Resources.Resources.page_info
        Me.btnLiquidar.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnLiquidarSolicitud), New DevExpress.XtraBars.LinkPersistInfo(Me.btnLiquidarItem)})
        Me.btnLiquidar.Name = "btnLiquidar"
        Me.btnLiquidar.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'btnLiquidarSolicitud
        '
        Me.btnLiquidarSolicitud.Caption = "Solicitud"
        Me.btnLiquidarSolicitud.Id = 101
        Me.btnLiquidarSolicitud.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnLiquidarSolicitud.ItemAppearance.Normal.Options.UseFont = True
        Me.btnLiquidarSolicitud.Name = "btnLiquidarSolicitud"
        '
        'btnLiquidarItem
        '
        Me.btnLiquidarItem.Caption = "Item"
        Me.btnLiquidarItem.Glyph = My.Resources.Resources.add1
        Me.btnLiquidarItem.Id = 102
        Me.btnLiquidarItem.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnLiquidarItem.ItemAppearance.Normal.Options.UseFont = True
        Me.btnLiquidarItem.Name = "btnLiquidarItem"
        '
        'BarLargeButtonItem2
        '
        Me.BarLargeButtonItem2.Id = 103
        Me.BarLargeButtonItem2.Name = "BarLargeButtonItem2"
        '
        'BtnAdjuntarSolicitud
        '
        Me.BtnAdjuntarSolicitud.Caption = "Adjuntar"
        Me.BtnAdjuntarSolicitud.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.BtnAdjuntarSolicitud.Glyph = My.Resources.Resources.folder_full1
        Me.BtnAdjuntarSolicitud.Id = 104
        Me.BtnAdjuntarSolicitud.LargeGlyph = My.Resources.Resources.folder_full1
        Me.BtnAdjuntarSolicitud.Name = "BtnAdjuntarSolicitud"
        '
        'BarLargeButtonItem4
        '
        Me.BarLargeButtonItem4.Caption = "BarLargeButtonItem4"
        Me.BarLargeButtonItem4.Id = 105
        Me.BarLargeButtonItem4.Name = "BarLargeButtonItem4"
        '
        'BarLargeButtonItem5
        '
        Me.BarLargeButtonItem5.Caption = "BarLargeButtonItem5"
        Me.BarLargeButtonItem5.Id = 106
        Me.BarLargeButtonItem5.Name = "BarLargeButtonItem5"
        '
        'BarLargeButtonItem6
        '
        Me.BarLargeButtonItem6.Caption = "BarLargeButtonItem6"
        Me.BarLargeButtonItem6.Id = 107
        Me.BarLargeButtonItem6.Name = "BarLargeButtonItem6"
        '
        'BarLargeButtonItem7
        '
        Me.BarLargeButtonItem7.Caption = "Adjuntar"
        Me.BarLargeButtonItem7.Id = 108
        Me.BarLargeButtonItem7.Name = "BarLargeButtonItem7"
        '
        'cbTipoDoc
        '
        Me.cbTipoDoc.AutoHeight = False
        Me.cbTipoDoc.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbTipoDoc.Name = "cbTipoDoc"
        Me.cbTipoDoc.NullText = "[Tipo Doc]"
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
        'RepositoryItemMarqueeProgressBar2
        '
        Me.RepositoryItemMarqueeProgressBar2.Name = "RepositoryItemMarqueeProgressBar2"
        '
        'RepositoryItemMarqueeProgressBar3
        '
        Me.RepositoryItemMarqueeProgressBar3.LookAndFeel.SkinName = "VS2010"
        Me.RepositoryItemMarqueeProgressBar3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RepositoryItemMarqueeProgressBar3.Name = "RepositoryItemMarqueeProgressBar3"
        '
        'DigitalBackgroundLayerComponent1
        '
        Me.DigitalBackgroundLayerComponent1.BottomRight = New DevExpress.XtraGauges.Core.Base.PointF2D(259.8125!, 99.9625!)
        Me.DigitalBackgroundLayerComponent1.Name = "digitalBackgroundLayerComponent7"
        Me.DigitalBackgroundLayerComponent1.ShapeType = DevExpress.XtraGauges.Core.Model.DigitalBackgroundShapeSetType.Style8
        Me.DigitalBackgroundLayerComponent1.TopLeft = New DevExpress.XtraGauges.Core.Base.PointF2D(20.0!, 0.0!)
        Me.DigitalBackgroundLayerComponent1.ZOrder = 1000
        '
        'txtDireccionEntrega
        '
        Me.txtDireccionEntrega.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDireccionEntrega.EditValue = ""
        Me.txtDireccionEntrega.EnterMoveNextControl = True
        Me.txtDireccionEntrega.Location = New System.Drawing.Point(825, 312)
        Me.txtDireccionEntrega.Name = "txtDireccionEntrega"
        Me.txtDireccionEntrega.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDireccionEntrega.Properties.Appearance.Options.UseFont = True
        Me.txtDireccionEntrega.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDireccionEntrega.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtDireccionEntrega.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDireccionEntrega.Properties.LookAndFeel.SkinName = "Office 2010 Black"
        Me.txtDireccionEntrega.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtDireccionEntrega.Properties.MaxLength = 200
        Me.txtDireccionEntrega.Size = New System.Drawing.Size(138, 22)
        Me.txtDireccionEntrega.TabIndex = 10
        Me.txtDireccionEntrega.Visible = False
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        '
        'BarDockControl1
        '
        Me.BarDockControl1.CausesValidation = False
        Me.BarDockControl1.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.BarDockControl1.Size = New System.Drawing.Size(0, 0)
        '
        'BarDockControl2
        '
        Me.BarDockControl2.CausesValidation = False
        Me.BarDockControl2.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.BarDockControl2.Size = New System.Drawing.Size(0, 0)
        '
        'gcReceta
        '
        Me.gcReceta.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gcReceta.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcReceta.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.gcReceta.Location = New System.Drawing.Point(0, 0)
        Me.gcReceta.LookAndFeel.SkinName = "Office 2010 Black"
        Me.gcReceta.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcReceta.MainView = Me.gvReceta
        Me.gcReceta.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.gcReceta.Name = "gcReceta"
        Me.gcReceta.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.txtDec})
        Me.gcReceta.Size = New System.Drawing.Size(1065, 300)
        Me.gcReceta.TabIndex = 16
        Me.gcReceta.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvReceta})
        '
        'gvReceta
        '
        Me.gvReceta.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvReceta.Appearance.FooterPanel.Options.UseFont = True
        Me.gvReceta.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvReceta.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvReceta.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvReceta.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvReceta.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcodigo, Me.colDescripcion, Me.colCantidad, Me.colUnidadMedida, Me.colCostoUnit, Me.colCostoTotal, Me.GridColumn1})
        Me.gvReceta.FixedLineWidth = 1
        Me.gvReceta.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gvReceta.GridControl = Me.gcReceta
        Me.gvReceta.GroupCount = 1
        Me.gvReceta.GroupFormat = "{2}  {1}"
        Me.gvReceta.GroupPanelText = "Arrastre aqui las columnas que desea agrupar"
        Me.gvReceta.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "codigo_producto", Me.colDescripcion, "Total de registros: {0: #,#0}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "costo_total", Me.colCostoTotal, "{0: #,#0.00}")})
        Me.gvReceta.Name = "gvReceta"
        Me.gvReceta.OptionsBehavior.AllowIncrementalSearch = True
        Me.gvReceta.OptionsBehavior.AutoExpandAllGroups = True
        Me.gvReceta.OptionsBehavior.EditorShowMode = DevExpress.Utils.EditorShowMode.Click
        Me.gvReceta.OptionsNavigation.EnterMoveNextColumn = True
        Me.gvReceta.OptionsPrint.AutoWidth = False
        Me.gvReceta.OptionsPrint.PrintDetails = True
        Me.gvReceta.OptionsPrint.PrintFilterInfo = True
        Me.gvReceta.OptionsView.AutoCalcPreviewLineCount = True
        Me.gvReceta.OptionsView.ColumnAutoWidth = False
        Me.gvReceta.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.SmartTag
        Me.gvReceta.OptionsView.ShowAutoFilterRow = True
        Me.gvReceta.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.gvReceta.OptionsView.ShowFooter = True
        Me.gvReceta.OptionsView.ShowGroupPanel = False
        Me.gvReceta.PaintStyleName = "Skin"
        Me.gvReceta.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn1, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colcodigo
        '
        Me.colcodigo.Caption = "Código"
        Me.colcodigo.FieldName = "codigo_producto"
        Me.colcodigo.Name = "colcodigo"
        Me.colcodigo.OptionsColumn.AllowEdit = False
        Me.colcodigo.Visible = True
        Me.colcodigo.VisibleIndex = 0
        Me.colcodigo.Width = 66
        '
        'colDescripcion
        '
        Me.colDescripcion.Caption = "Descripción"
        Me.colDescripcion.FieldName = "descripcion"
        Me.colDescripcion.Name = "colDescripcion"
        Me.colDescripcion.OptionsColumn.AllowEdit = False
        Me.colDescripcion.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "codigo_producto", "Total de registros: {0: #,#0}")})
        Me.colDescripcion.Visible = True
        Me.colDescripcion.VisibleIndex = 1
        Me.colDescripcion.Width = 136
        '
        'colCantidad
        '
        Me.colCantidad.AppearanceCell.Options.UseTextOptions = True
        Me.colCantidad.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCantidad.Caption = "Cantidad"
        Me.colCantidad.ColumnEdit = Me.txtDec
        Me.colCantidad.DisplayFormat.FormatString = "n4"
        Me.colCantidad.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCantidad.FieldName = "cantidad"
        Me.colCantidad.GroupFormat.FormatString = "n4"
        Me.colCantidad.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCantidad.Name = "colCantidad"
        Me.colCantidad.Visible = True
        Me.colCantidad.VisibleIndex = 2
        Me.colCantidad.Width = 78
        '
        'txtDec
        '
        Me.txtDec.Appearance.Options.UseTextOptions = True
        Me.txtDec.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDec.AutoHeight = False
        Me.txtDec.DisplayFormat.FormatString = "n4"
        Me.txtDec.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDec.EditFormat.FormatString = "n4"
        Me.txtDec.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDec.Mask.EditMask = "n4"
        Me.txtDec.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtDec.Name = "txtDec"
        '
        'colUnidadMedida
        '
        Me.colUnidadMedida.Caption = "U.Medida"
        Me.colUnidadMedida.FieldName = "unidad_medida"
        Me.colUnidadMedida.Name = "colUnidadMedida"
        Me.colUnidadMedida.OptionsColumn.AllowEdit = False
        Me.colUnidadMedida.Visible = True
        Me.colUnidadMedida.VisibleIndex = 3
        Me.colUnidadMedida.Width = 80
        '
        'colCostoUnit
        '
        Me.colCostoUnit.AppearanceCell.Options.UseTextOptions = True
        Me.colCostoUnit.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCostoUnit.Caption = "Costo Unit."
        Me.colCostoUnit.ColumnEdit = Me.txtDec
        Me.colCostoUnit.DisplayFormat.FormatString = "n4"
        Me.colCostoUnit.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCostoUnit.FieldName = "costo_unitario"
        Me.colCostoUnit.GroupFormat.FormatString = "n4"
        Me.colCostoUnit.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCostoUnit.Name = "colCostoUnit"
        Me.colCostoUnit.Width = 89
        '
        'colCostoTotal
        '
        Me.colCostoTotal.AppearanceCell.Options.UseTextOptions = True
        Me.colCostoTotal.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCostoTotal.Caption = "Costo Total"
        Me.colCostoTotal.DisplayFormat.FormatString = "n"
        Me.colCostoTotal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCostoTotal.FieldName = "costo_total"
        Me.colCostoTotal.GroupFormat.FormatString = "n"
        Me.colCostoTotal.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCostoTotal.Name = "colCostoTotal"
        Me.colCostoTotal.OptionsColumn.AllowEdit = False
        Me.colCostoTotal.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "costo_total", "{0: #,#0.00}")})
        Me.colCostoTotal.Width = 92
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Categoría"
        Me.GridColumn1.FieldName = "categoria"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 6
        Me.GridColumn1.Width = 96
        '
        'cmdSalir
        '
        Me.cmdSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdSalir.Location = New System.Drawing.Point(-173, 179)
        Me.cmdSalir.Name = "cmdSalir"
        Me.cmdSalir.Size = New System.Drawing.Size(75, 23)
        Me.cmdSalir.TabIndex = 186
        Me.cmdSalir.Text = "cmdSalir"
        '
        'XtraGridBlending1
        '
        Me.XtraGridBlending1.AlphaStyles.AddReplace("Empty", 255)
        Me.XtraGridBlending1.AlphaStyles.AddReplace("FocusedRow", 20)
        Me.XtraGridBlending1.AlphaStyles.AddReplace("SelectedRow", 20)
        Me.XtraGridBlending1.AlphaStyles.AddReplace("Row", 255)
        Me.XtraGridBlending1.Enabled = False
        Me.XtraGridBlending1.GridControl = Me.gcReceta
        '
        'GridSplitContainer1
        '
        Me.GridSplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridSplitContainer1.Grid = Me.gcReceta
        Me.GridSplitContainer1.Location = New System.Drawing.Point(0, 122)
        Me.GridSplitContainer1.Name = "GridSplitContainer1"
        Me.GridSplitContainer1.Panel1.Controls.Add(Me.gcReceta)
        Me.GridSplitContainer1.Size = New System.Drawing.Size(1065, 300)
        Me.GridSplitContainer1.TabIndex = 555633
        '
        'btnAdjuntar
        '
        Me.btnAdjuntar.Caption = "Adjuntar"
        Me.btnAdjuntar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnAdjuntar.Glyph = My.Resources.Resources.folder_full1
        Me.btnAdjuntar.Id = 101
        Me.btnAdjuntar.LargeGlyph = My.Resources.Resources.folder_full1
        Me.btnAdjuntar.Name = "btnAdjuntar"
        '
        'BarLargeButtonItem3
        '
        Me.BarLargeButtonItem3.Caption = "Adjuntar"
        Me.BarLargeButtonItem3.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.BarLargeButtonItem3.Glyph = My.Resources.Resources.folder_full1
        Me.BarLargeButtonItem3.Id = 101
        Me.BarLargeButtonItem3.LargeGlyph = My.Resources.Resources.folder_full1
        Me.BarLargeButtonItem3.Name = "BarLargeButtonItem3"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Location = New System.Drawing.Point(180, 19)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(44, 16)
        Me.LabelControl7.TabIndex = 555691
        Me.LabelControl7.Text = "Fecha :"
        '
        'deFechaCreacion
        '
        Me.deFechaCreacion.EditValue = Nothing
        Me.deFechaCreacion.Enabled = False
        Me.deFechaCreacion.EnterMoveNextControl = True
        Me.deFechaCreacion.Location = New System.Drawing.Point(231, 17)
        Me.deFechaCreacion.Name = "deFechaCreacion"
        Me.deFechaCreacion.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.True
        Me.deFechaCreacion.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.deFechaCreacion.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deFechaCreacion.Properties.Appearance.Options.UseBackColor = True
        Me.deFechaCreacion.Properties.Appearance.Options.UseFont = True
        Me.deFechaCreacion.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deFechaCreacion.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaCreacion.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.deFechaCreacion.Properties.AppearanceDisabled.Options.UseFont = True
        Me.deFechaCreacion.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaCreacion.Properties.AppearanceDropDown.Options.UseFont = True
        Me.deFechaCreacion.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaCreacion.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.deFechaCreacion.Properties.AppearanceDropDownHeaderHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaCreacion.Properties.AppearanceDropDownHeaderHighlight.Options.UseFont = True
        Me.deFechaCreacion.Properties.AppearanceDropDownHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaCreacion.Properties.AppearanceDropDownHighlight.Options.UseFont = True
        Me.deFechaCreacion.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaCreacion.Properties.AppearanceFocused.Options.UseFont = True
        Me.deFechaCreacion.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaCreacion.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.deFechaCreacion.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaCreacion.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFechaCreacion.Properties.LookAndFeel.SkinName = "Office 2010 Black"
        Me.deFechaCreacion.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deFechaCreacion.Size = New System.Drawing.Size(104, 22)
        Me.deFechaCreacion.TabIndex = 555689
        '
        'txtCodigo
        '
        Me.txtCodigo.EditValue = ""
        Me.txtCodigo.Enabled = False
        Me.txtCodigo.EnterMoveNextControl = True
        Me.txtCodigo.Location = New System.Drawing.Point(90, 45)
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.txtCodigo.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodigo.Properties.Appearance.Options.UseBackColor = True
        Me.txtCodigo.Properties.Appearance.Options.UseFont = True
        Me.txtCodigo.Properties.Appearance.Options.UseTextOptions = True
        Me.txtCodigo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtCodigo.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtCodigo.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtCodigo.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodigo.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtCodigo.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtCodigo.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtCodigo.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtCodigo.Properties.LookAndFeel.SkinName = "Office 2010 Black"
        Me.txtCodigo.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtCodigo.Properties.MaxLength = 20
        Me.txtCodigo.Size = New System.Drawing.Size(139, 22)
        Me.txtCodigo.TabIndex = 555683
        '
        'LblOD
        '
        Me.LblOD.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblOD.Location = New System.Drawing.Point(56, 19)
        Me.LblOD.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LblOD.Name = "LblOD"
        Me.LblOD.Size = New System.Drawing.Size(27, 16)
        Me.LblOD.TabIndex = 555685
        Me.LblOD.Text = "OD :"
        '
        'txtDescripcion
        '
        Me.txtDescripcion.EditValue = ""
        Me.txtDescripcion.Enabled = False
        Me.txtDescripcion.EnterMoveNextControl = True
        Me.txtDescripcion.Location = New System.Drawing.Point(90, 76)
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.txtDescripcion.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescripcion.Properties.Appearance.Options.UseBackColor = True
        Me.txtDescripcion.Properties.Appearance.Options.UseFont = True
        Me.txtDescripcion.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDescripcion.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtDescripcion.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtDescripcion.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtDescripcion.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescripcion.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtDescripcion.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtDescripcion.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtDescripcion.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDescripcion.Properties.LookAndFeel.SkinName = "Office 2010 Black"
        Me.txtDescripcion.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtDescripcion.Properties.MaxLength = 200
        Me.txtDescripcion.Size = New System.Drawing.Size(245, 22)
        Me.txtDescripcion.TabIndex = 555684
        '
        'txtOD
        '
        Me.txtOD.EditValue = "00000"
        Me.txtOD.Enabled = False
        Me.txtOD.EnterMoveNextControl = True
        Me.txtOD.Location = New System.Drawing.Point(90, 16)
        Me.txtOD.Name = "txtOD"
        Me.txtOD.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.txtOD.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOD.Properties.Appearance.Options.UseBackColor = True
        Me.txtOD.Properties.Appearance.Options.UseFont = True
        Me.txtOD.Properties.Appearance.Options.UseTextOptions = True
        Me.txtOD.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtOD.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtOD.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtOD.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOD.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtOD.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtOD.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtOD.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtOD.Properties.DisplayFormat.FormatString = "00000"
        Me.txtOD.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtOD.Properties.EditFormat.FormatString = "00000"
        Me.txtOD.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtOD.Properties.LookAndFeel.SkinName = "Office 2010 Black"
        Me.txtOD.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtOD.Properties.Mask.EditMask = "00000"
        Me.txtOD.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtOD.Properties.MaxLength = 5
        Me.txtOD.Size = New System.Drawing.Size(66, 22)
        Me.txtOD.TabIndex = 555682
        Me.txtOD.TabStop = False
        '
        'LblCodigo
        '
        Me.LblCodigo.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.Location = New System.Drawing.Point(35, 48)
        Me.LblCodigo.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(48, 16)
        Me.LblCodigo.TabIndex = 555686
        Me.LblCodigo.Text = "Código :"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(7, 78)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(76, 16)
        Me.LabelControl1.TabIndex = 555687
        Me.LabelControl1.Text = "Descripción :"
        '
        'cbMarca
        '
        Me.cbMarca.Enabled = False
        Me.cbMarca.EnterMoveNextControl = True
        Me.cbMarca.Location = New System.Drawing.Point(451, 46)
        Me.cbMarca.Name = "cbMarca"
        Me.cbMarca.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cbMarca.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMarca.Properties.Appearance.Options.UseBackColor = True
        Me.cbMarca.Properties.Appearance.Options.UseFont = True
        Me.cbMarca.Properties.Appearance.Options.UseTextOptions = True
        Me.cbMarca.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbMarca.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cbMarca.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cbMarca.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMarca.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbMarca.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.cbMarca.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbMarca.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbMarca.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_marca", "codigo_marca", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("marca", "marca")})
        Me.cbMarca.Properties.DisplayMember = "marca"
        Me.cbMarca.Properties.LookAndFeel.SkinName = "Office 2010 Black"
        Me.cbMarca.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbMarca.Properties.NullText = ""
        Me.cbMarca.Properties.ShowFooter = False
        Me.cbMarca.Properties.ShowHeader = False
        Me.cbMarca.Properties.ValueMember = "codigo_marca"
        Me.cbMarca.Size = New System.Drawing.Size(238, 22)
        Me.cbMarca.TabIndex = 555695
        '
        'cbColeccion
        '
        Me.cbColeccion.Enabled = False
        Me.cbColeccion.EnterMoveNextControl = True
        Me.cbColeccion.Location = New System.Drawing.Point(451, 17)
        Me.cbColeccion.Name = "cbColeccion"
        Me.cbColeccion.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cbColeccion.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbColeccion.Properties.Appearance.Options.UseBackColor = True
        Me.cbColeccion.Properties.Appearance.Options.UseFont = True
        Me.cbColeccion.Properties.Appearance.Options.UseTextOptions = True
        Me.cbColeccion.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbColeccion.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cbColeccion.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cbColeccion.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbColeccion.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbColeccion.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.cbColeccion.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbColeccion.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbColeccion.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idcoleccion", "idcoleccion", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("coleccion", "coleccion")})
        Me.cbColeccion.Properties.DisplayMember = "coleccion"
        Me.cbColeccion.Properties.LookAndFeel.SkinName = "Office 2010 Black"
        Me.cbColeccion.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbColeccion.Properties.NullText = ""
        Me.cbColeccion.Properties.ShowFooter = False
        Me.cbColeccion.Properties.ShowHeader = False
        Me.cbColeccion.Properties.ValueMember = "idcoleccion"
        Me.cbColeccion.Size = New System.Drawing.Size(238, 22)
        Me.cbColeccion.TabIndex = 555694
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Location = New System.Drawing.Point(378, 19)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(65, 16)
        Me.LabelControl3.TabIndex = 555693
        Me.LabelControl3.Text = "Colección :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Location = New System.Drawing.Point(399, 48)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(44, 16)
        Me.LabelControl2.TabIndex = 555692
        Me.LabelControl2.Text = "Marca :"
        '
        'cbTaller
        '
        Me.cbTaller.Enabled = False
        Me.cbTaller.EnterMoveNextControl = True
        Me.cbTaller.Location = New System.Drawing.Point(773, 17)
        Me.cbTaller.Name = "cbTaller"
        Me.cbTaller.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cbTaller.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTaller.Properties.Appearance.Options.UseBackColor = True
        Me.cbTaller.Properties.Appearance.Options.UseFont = True
        Me.cbTaller.Properties.Appearance.Options.UseTextOptions = True
        Me.cbTaller.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbTaller.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cbTaller.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cbTaller.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTaller.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbTaller.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.cbTaller.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbTaller.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbTaller.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IDPERSONA", "IDPERSONA", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("PERSONA", "PERSONA")})
        Me.cbTaller.Properties.DisplayMember = "PERSONA"
        Me.cbTaller.Properties.LookAndFeel.SkinName = "Office 2010 Black"
        Me.cbTaller.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbTaller.Properties.NullText = ""
        Me.cbTaller.Properties.ShowFooter = False
        Me.cbTaller.Properties.ShowHeader = False
        Me.cbTaller.Properties.ValueMember = "IDPERSONA"
        Me.cbTaller.Size = New System.Drawing.Size(225, 22)
        Me.cbTaller.TabIndex = 555699
        '
        'cbAuditor
        '
        Me.cbAuditor.Enabled = False
        Me.cbAuditor.EnterMoveNextControl = True
        Me.cbAuditor.Location = New System.Drawing.Point(450, 77)
        Me.cbAuditor.Name = "cbAuditor"
        Me.cbAuditor.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cbAuditor.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbAuditor.Properties.Appearance.Options.UseBackColor = True
        Me.cbAuditor.Properties.Appearance.Options.UseFont = True
        Me.cbAuditor.Properties.Appearance.Options.UseTextOptions = True
        Me.cbAuditor.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbAuditor.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cbAuditor.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cbAuditor.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbAuditor.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbAuditor.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.cbAuditor.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbAuditor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbAuditor.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idauditor", "idauditor", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("auditor", "auditor")})
        Me.cbAuditor.Properties.DisplayMember = "auditor"
        Me.cbAuditor.Properties.LookAndFeel.SkinName = "Office 2010 Black"
        Me.cbAuditor.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbAuditor.Properties.NullText = ""
        Me.cbAuditor.Properties.ShowFooter = False
        Me.cbAuditor.Properties.ShowHeader = False
        Me.cbAuditor.Properties.ValueMember = "codigo_auditor"
        Me.cbAuditor.Size = New System.Drawing.Size(238, 22)
        Me.cbAuditor.TabIndex = 555698
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Location = New System.Drawing.Point(727, 19)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(39, 16)
        Me.LabelControl9.TabIndex = 555696
        Me.LabelControl9.Text = "Taller :"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Location = New System.Drawing.Point(394, 79)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(49, 16)
        Me.LabelControl8.TabIndex = 555697
        Me.LabelControl8.Text = "Auditor :"
        '
        'cbPlantilla
        '
        Me.cbPlantilla.EnterMoveNextControl = True
        Me.cbPlantilla.Location = New System.Drawing.Point(773, 46)
        Me.cbPlantilla.Name = "cbPlantilla"
        Me.cbPlantilla.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cbPlantilla.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPlantilla.Properties.Appearance.Options.UseBackColor = True
        Me.cbPlantilla.Properties.Appearance.Options.UseFont = True
        Me.cbPlantilla.Properties.Appearance.Options.UseTextOptions = True
        Me.cbPlantilla.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbPlantilla.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cbPlantilla.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cbPlantilla.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPlantilla.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbPlantilla.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.cbPlantilla.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbPlantilla.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbPlantilla.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_plantilla", "codigo_plantilla", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("glosa", "glosa")})
        Me.cbPlantilla.Properties.DisplayMember = "glosa"
        Me.cbPlantilla.Properties.LookAndFeel.SkinName = "Office 2010 Black"
        Me.cbPlantilla.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbPlantilla.Properties.NullText = ""
        Me.cbPlantilla.Properties.ShowFooter = False
        Me.cbPlantilla.Properties.ShowHeader = False
        Me.cbPlantilla.Properties.ValueMember = "codigo_plantilla"
        Me.cbPlantilla.Size = New System.Drawing.Size(280, 22)
        Me.cbPlantilla.TabIndex = 555707
        '
        'lbPlantilla
        '
        Me.lbPlantilla.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPlantilla.Location = New System.Drawing.Point(712, 49)
        Me.lbPlantilla.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lbPlantilla.Name = "lbPlantilla"
        Me.lbPlantilla.Size = New System.Drawing.Size(54, 16)
        Me.lbPlantilla.TabIndex = 555706
        Me.lbPlantilla.Text = "Plantilla :"
        '
        'btnImportarPlantilla
        '
        Me.btnImportarPlantilla.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImportarPlantilla.Appearance.Options.UseFont = True
        Me.btnImportarPlantilla.Location = New System.Drawing.Point(773, 76)
        Me.btnImportarPlantilla.LookAndFeel.SkinName = "Office 2010 Silver"
        Me.btnImportarPlantilla.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnImportarPlantilla.Name = "btnImportarPlantilla"
        Me.btnImportarPlantilla.Size = New System.Drawing.Size(87, 24)
        Me.btnImportarPlantilla.TabIndex = 555708
        Me.btnImportarPlantilla.Text = "Importar"
        '
        'Receta_edit
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(1065, 454)
        Me.Controls.Add(Me.btnImportarPlantilla)
        Me.Controls.Add(Me.cbPlantilla)
        Me.Controls.Add(Me.lbPlantilla)
        Me.Controls.Add(Me.cbTaller)
        Me.Controls.Add(Me.cbAuditor)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.cbMarca)
        Me.Controls.Add(Me.cbColeccion)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.deFechaCreacion)
        Me.Controls.Add(Me.txtCodigo)
        Me.Controls.Add(Me.LblOD)
        Me.Controls.Add(Me.txtDescripcion)
        Me.Controls.Add(Me.txtOD)
        Me.Controls.Add(Me.LblCodigo)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.GridSplitContainer1)
        Me.Controls.Add(Me.BarDockControl1)
        Me.Controls.Add(Me.txtDireccionEntrega)
        Me.Controls.Add(Me.BarDockControl2)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.SkinName = "Office 2010 Black"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "Receta_edit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Receta"
        CType(Me.txtNumero, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbTipoDoc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDireccionEntrega.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcReceta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvReceta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridSplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GridSplitContainer1.ResumeLayout(False)
        CType(Me.deFechaCreacion.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaCreacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescripcion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbMarca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbColeccion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbTaller.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbAuditor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbPlantilla.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents cbTipoDoc As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemRichTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit
    Private WithEvents DigitalBackgroundLayerComponent1 As DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents btnGrabar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnExportar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents txtNumero As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemMarqueeProgressBar3 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents RepositoryItemMarqueeProgressBar2 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents txtDireccionEntrega As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnImprimir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnNuevo As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarDockControl1 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl2 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents gcReceta As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvReceta As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents txtDec As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents cmdSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEditar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnEliminar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnDistribucion As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents XtraGridBlending1 As DevExpress.XtraGrid.Blending.XtraGridBlending
    Friend WithEvents btnHistorialPrecios As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnAtenderItem As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarLargeButtonItem1 As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnLiquidar As DevExpress.XtraBars.BarSubItem
    Friend WithEvents btnLiquidarSolicitud As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnLiquidarItem As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents GridSplitContainer1 As DevExpress.XtraGrid.GridSplitContainer
    Friend WithEvents BarLargeButtonItem2 As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnAdjuntar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BtnAdjuntarSolicitud As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarLargeButtonItem3 As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarLargeButtonItem4 As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarLargeButtonItem5 As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarLargeButtonItem6 As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarLargeButtonItem7 As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents colcodigo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescripcion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnidadMedida As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostoUnit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostoTotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deFechaCreacion As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtCodigo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblOD As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDescripcion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtOD As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblCodigo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbMarca As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cbColeccion As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbTaller As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cbAuditor As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cbPlantilla As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lbPlantilla As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnImportarPlantilla As DevExpress.XtraEditors.SimpleButton
End Class
