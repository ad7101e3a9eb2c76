Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraLayout

Partial Class Tran_Requerimiento_Kardex_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Tran_Requerimiento_Kardex_Edit))
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.btnAgregar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnEliminar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnExportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnGrabar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnImprimir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.DigitalBackgroundLayerComponent1 = New DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent()
        Me.txtComentario = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.cbSerie = New DevExpress.XtraEditors.LookUpEdit()
        Me.deFechaEntrega = New DevExpress.XtraEditors.DateEdit()
        Me.busAreaTrabajo = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.deFecha = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.busTrabajador = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.cmdSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraGridBlending1 = New DevExpress.XtraGrid.Blending.XtraGridBlending()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.menuModificar1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuEliminar1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtDec = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colPartida = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cbPartida = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMaquinaria = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboMaquinaria = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colCantAtendida = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.busDocumento = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.btnReEnviar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExtornar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRechazar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRecepcionar = New DevExpress.XtraEditors.SimpleButton()
        Me.busCentroCostos = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNombreSolicitante = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.busProyecto = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.lbProyecto = New DevExpress.XtraEditors.LabelControl()
        Me.busAlmacen = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.GridSplitContainer1 = New DevExpress.XtraGrid.GridSplitContainer()
        Me.cboProveedores = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.lblProveedor = New DevExpress.XtraEditors.LabelControl()
        Me.lblTipoTransferencia = New DevExpress.XtraEditors.LabelControl()
        Me.rbVenta = New System.Windows.Forms.RadioButton()
        Me.rbTansf = New System.Windows.Forms.RadioButton()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComentario.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbSerie.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaEntrega.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaEntrega.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFecha.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFecha.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbPartida, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboMaquinaria, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombreSolicitante.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridSplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GridSplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'AlertControl1
        '
        Me.AlertControl1.LookAndFeel.SkinName = "Black"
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnGrabar, Me.btnSalir, Me.btnExportar, Me.btnAgregar, Me.btnImprimir, Me.btnEliminar})
        Me.BarManager1.MaxItemId = 91
        Me.BarManager1.StatusBar = Me.Bar2
        '
        'Bar2
        '
        Me.Bar2.BarName = "Custom 4"
        Me.Bar2.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnAgregar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnEliminar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnGrabar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImprimir, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar2.OptionsBar.AllowQuickCustomization = False
        Me.Bar2.OptionsBar.DrawDragBorder = False
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.Text = "Custom 4"
        '
        'btnAgregar
        '
        Me.btnAgregar.Caption = "Agregar [F1]"
        Me.btnAgregar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnAgregar.Id = 88
        Me.btnAgregar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnAgregar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnAgregar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F1)
        Me.btnAgregar.LargeGlyph = CType(resources.GetObject("btnAgregar.LargeGlyph"), System.Drawing.Image)
        Me.btnAgregar.Name = "btnAgregar"
        '
        'btnEliminar
        '
        Me.btnEliminar.Caption = "Eliminar"
        Me.btnEliminar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnEliminar.Id = 90
        Me.btnEliminar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnEliminar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnEliminar.LargeGlyph = My.Resources.Resources.delete1
        Me.btnEliminar.Name = "btnEliminar"
        '
        'btnExportar
        '
        Me.btnExportar.Caption = "Exportar [F4]"
        Me.btnExportar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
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
        Me.btnGrabar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnGrabar.Id = 75
        Me.btnGrabar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGrabar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnGrabar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.btnGrabar.LargeGlyph = CType(resources.GetObject("btnGrabar.LargeGlyph"), System.Drawing.Image)
        Me.btnGrabar.Name = "btnGrabar"
        '
        'btnImprimir
        '
        Me.btnImprimir.Caption = "Imprimir [F6]"
        Me.btnImprimir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnImprimir.Id = 89
        Me.btnImprimir.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnImprimir.ItemAppearance.Normal.Options.UseFont = True
        Me.btnImprimir.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F6)
        Me.btnImprimir.LargeGlyph = CType(resources.GetObject("btnImprimir.LargeGlyph"), System.Drawing.Image)
        Me.btnImprimir.Name = "btnImprimir"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnSalir.Caption = "Salir [ESC]"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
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
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlTop.Size = New System.Drawing.Size(1227, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 550)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1227, 40)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 550)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1227, 0)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 550)
        '
        'DigitalBackgroundLayerComponent1
        '
        Me.DigitalBackgroundLayerComponent1.BottomRight = New DevExpress.XtraGauges.Core.Base.PointF2D(259.8125!, 99.9625!)
        Me.DigitalBackgroundLayerComponent1.Name = "digitalBackgroundLayerComponent7"
        Me.DigitalBackgroundLayerComponent1.ShapeType = CType(7, DevExpress.XtraGauges.Core.Model.DigitalBackgroundShapeSetType)
        Me.DigitalBackgroundLayerComponent1.TopLeft = New DevExpress.XtraGauges.Core.Base.PointF2D(20.0!, 0.0!)
        Me.DigitalBackgroundLayerComponent1.ZOrder = 1000
        '
        'txtComentario
        '
        Me.txtComentario.EditValue = ""
        Me.txtComentario.EnterMoveNextControl = True
        Me.txtComentario.Location = New System.Drawing.Point(97, 145)
        Me.txtComentario.Name = "txtComentario"
        Me.txtComentario.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComentario.Properties.Appearance.Options.UseFont = True
        Me.txtComentario.Properties.Appearance.Options.UseTextOptions = True
        Me.txtComentario.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtComentario.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComentario.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtComentario.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtComentario.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtComentario.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtComentario.Properties.LookAndFeel.SkinName = "Black"
        Me.txtComentario.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtComentario.Size = New System.Drawing.Size(425, 24)
        Me.txtComentario.TabIndex = 10
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Location = New System.Drawing.Point(15, 148)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(96, 18)
        Me.LabelControl5.TabIndex = 7
        Me.LabelControl5.Text = "Observacion :"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Location = New System.Drawing.Point(26, 65)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(84, 18)
        Me.LabelControl6.TabIndex = 19
        Me.LabelControl6.Text = "Trabajador :"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Location = New System.Drawing.Point(574, 11)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(52, 18)
        Me.LabelControl7.TabIndex = 9
        Me.LabelControl7.Text = "Fecha :"
        '
        'cbSerie
        '
        Me.cbSerie.EnterMoveNextControl = True
        Me.cbSerie.Location = New System.Drawing.Point(432, 8)
        Me.cbSerie.Name = "cbSerie"
        Me.cbSerie.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbSerie.Properties.Appearance.Options.UseFont = True
        Me.cbSerie.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cbSerie.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbSerie.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cbSerie.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbSerie.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbSerie.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbSerie.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbSerie.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.cbSerie.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbSerie.Properties.AppearanceFocused.Options.UseFont = True
        Me.cbSerie.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbSerie.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cbSerie.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cbSerie.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbSerie.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("numero_serie", "numero_serie", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("serie", "serie")})
        Me.cbSerie.Properties.DisplayMember = "serie"
        Me.cbSerie.Properties.LookAndFeel.SkinName = "Black"
        Me.cbSerie.Properties.NullText = ""
        Me.cbSerie.Properties.ShowFooter = False
        Me.cbSerie.Properties.ShowHeader = False
        Me.cbSerie.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cbSerie.Properties.ValueMember = "numero_serie"
        Me.cbSerie.Size = New System.Drawing.Size(90, 24)
        Me.cbSerie.TabIndex = 1
        '
        'deFechaEntrega
        '
        Me.deFechaEntrega.EditValue = Nothing
        Me.deFechaEntrega.EnterMoveNextControl = True
        Me.deFechaEntrega.Location = New System.Drawing.Point(813, 9)
        Me.deFechaEntrega.Name = "deFechaEntrega"
        Me.deFechaEntrega.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deFechaEntrega.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deFechaEntrega.Properties.Appearance.Options.UseFont = True
        Me.deFechaEntrega.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaEntrega.Properties.AppearanceDisabled.Options.UseFont = True
        Me.deFechaEntrega.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaEntrega.Properties.AppearanceDropDown.Options.UseFont = True
        Me.deFechaEntrega.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaEntrega.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.deFechaEntrega.Properties.AppearanceDropDownHeaderHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaEntrega.Properties.AppearanceDropDownHeaderHighlight.Options.UseFont = True
        Me.deFechaEntrega.Properties.AppearanceDropDownHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaEntrega.Properties.AppearanceDropDownHighlight.Options.UseFont = True
        Me.deFechaEntrega.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaEntrega.Properties.AppearanceFocused.Options.UseFont = True
        Me.deFechaEntrega.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaEntrega.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.deFechaEntrega.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaEntrega.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFechaEntrega.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Classic
        Me.deFechaEntrega.Properties.LookAndFeel.SkinName = "Black"
        Me.deFechaEntrega.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deFechaEntrega.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.deFechaEntrega.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.deFechaEntrega.Size = New System.Drawing.Size(90, 24)
        Me.deFechaEntrega.TabIndex = 3
        '
        'busAreaTrabajo
        '
        Me.busAreaTrabajo.ActivaLimpiarSinBusqueda = False
        Me.busAreaTrabajo.Agregar = False
        Me.busAreaTrabajo.CargarTodo = True
        Me.busAreaTrabajo.Codigo = Nothing
        Me.busAreaTrabajo.Descripcion = Nothing
        Me.busAreaTrabajo.Editar = False
        Me.busAreaTrabajo.Filtro = Nothing
        Me.busAreaTrabajo.Flag_Masivo = False
        Me.busAreaTrabajo.Flag_Sede_Central = False
        Me.busAreaTrabajo.Fuente = New System.Drawing.Font("Arial", 9.75!)
        Me.busAreaTrabajo.Location = New System.Drawing.Point(97, 34)
        Me.busAreaTrabajo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.busAreaTrabajo.Modulo = TelviZo.BusinessEntities.General.eModulo.Administracion
        Me.busAreaTrabajo.Mostrar_Codigo = False
        Me.busAreaTrabajo.Name = "busAreaTrabajo"
        Me.busAreaTrabajo.Siguiente_Control = True
        Me.busAreaTrabajo.Size = New System.Drawing.Size(425, 24)
        Me.busAreaTrabajo.TabIndex = 4
        Me.busAreaTrabajo.Tabla = Nothing
        Me.busAreaTrabajo.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.SubArea_Trabajo
        Me.busAreaTrabajo.VerRegistro = False
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Location = New System.Drawing.Point(20, 11)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(88, 18)
        Me.LabelControl8.TabIndex = 130
        Me.LabelControl8.Text = "Documento :"
        '
        'deFecha
        '
        Me.deFecha.EditValue = Nothing
        Me.deFecha.Enabled = False
        Me.deFecha.EnterMoveNextControl = True
        Me.deFecha.Location = New System.Drawing.Point(623, 9)
        Me.deFecha.Name = "deFecha"
        Me.deFecha.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deFecha.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deFecha.Properties.Appearance.Options.UseFont = True
        Me.deFecha.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deFecha.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFecha.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.deFecha.Properties.AppearanceDisabled.Options.UseFont = True
        Me.deFecha.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFecha.Properties.AppearanceDropDown.Options.UseFont = True
        Me.deFecha.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFecha.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.deFecha.Properties.AppearanceDropDownHeaderHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFecha.Properties.AppearanceDropDownHeaderHighlight.Options.UseFont = True
        Me.deFecha.Properties.AppearanceDropDownHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFecha.Properties.AppearanceDropDownHighlight.Options.UseFont = True
        Me.deFecha.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFecha.Properties.AppearanceFocused.Options.UseFont = True
        Me.deFecha.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFecha.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.deFecha.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFecha.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFecha.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Classic
        Me.deFecha.Properties.LookAndFeel.SkinName = "Black"
        Me.deFecha.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deFecha.Properties.Mask.EditMask = "g"
        Me.deFecha.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.deFecha.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.deFecha.Size = New System.Drawing.Size(90, 24)
        Me.deFecha.TabIndex = 2
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Location = New System.Drawing.Point(13, 37)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(99, 18)
        Me.LabelControl4.TabIndex = 12
        Me.LabelControl4.Text = "Area Trabajo :"
        '
        'busTrabajador
        '
        Me.busTrabajador.ActivaLimpiarSinBusqueda = False
        Me.busTrabajador.Agregar = False
        Me.busTrabajador.CargarTodo = True
        Me.busTrabajador.Codigo = Nothing
        Me.busTrabajador.Descripcion = Nothing
        Me.busTrabajador.Editar = False
        Me.busTrabajador.Filtro = "a.tipo_persona=3"
        Me.busTrabajador.Flag_Masivo = False
        Me.busTrabajador.Flag_Sede_Central = False
        Me.busTrabajador.Fuente = New System.Drawing.Font("Arial", 9.75!)
        Me.busTrabajador.Location = New System.Drawing.Point(97, 61)
        Me.busTrabajador.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.busTrabajador.Modulo = TelviZo.BusinessEntities.General.eModulo.Administracion
        Me.busTrabajador.Mostrar_Codigo = False
        Me.busTrabajador.Name = "busTrabajador"
        Me.busTrabajador.Siguiente_Control = True
        Me.busTrabajador.Size = New System.Drawing.Size(425, 24)
        Me.busTrabajador.TabIndex = 6
        Me.busTrabajador.Tabla = Nothing
        Me.busTrabajador.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Trabajador
        Me.busTrabajador.VerRegistro = False
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Location = New System.Drawing.Point(35, 120)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(69, 18)
        Me.LabelControl3.TabIndex = 16
        Me.LabelControl3.Text = "Almacen :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Location = New System.Drawing.Point(737, 11)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(81, 18)
        Me.LabelControl2.TabIndex = 15
        Me.LabelControl2.Text = "F. Entrega :"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        '
        'cmdSalir
        '
        Me.cmdSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdSalir.Location = New System.Drawing.Point(-185, 380)
        Me.cmdSalir.Name = "cmdSalir"
        Me.cmdSalir.Size = New System.Drawing.Size(75, 23)
        Me.cmdSalir.TabIndex = 138
        Me.cmdSalir.TabStop = False
        Me.cmdSalir.Text = "cmdSalir"
        '
        'XtraGridBlending1
        '
        Me.XtraGridBlending1.AlphaStyles.AddReplace("Empty", 255)
        Me.XtraGridBlending1.AlphaStyles.AddReplace("FocusedRow", 20)
        Me.XtraGridBlending1.AlphaStyles.AddReplace("SelectedRow", 20)
        Me.XtraGridBlending1.AlphaStyles.AddReplace("Row", 255)
        Me.XtraGridBlending1.GridControl = Me.GridControl1
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridControl1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.GridControl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GridControl1.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.LookAndFeel.SkinName = "Black"
        Me.GridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl1.MainView = Me.GridView2
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.txtDec, Me.cbPartida, Me.cboMaquinaria})
        Me.GridControl1.Size = New System.Drawing.Size(1227, 383)
        Me.GridControl1.TabIndex = 11
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuModificar1, Me.menuEliminar1})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(167, 56)
        '
        'menuModificar1
        '
        Me.menuModificar1.Image = CType(resources.GetObject("menuModificar1.Image"), System.Drawing.Image)
        Me.menuModificar1.Name = "menuModificar1"
        Me.menuModificar1.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.menuModificar1.ShowShortcutKeys = False
        Me.menuModificar1.Size = New System.Drawing.Size(166, 26)
        Me.menuModificar1.Text = "Modificar [F2]"
        '
        'menuEliminar1
        '
        Me.menuEliminar1.Image = CType(resources.GetObject("menuEliminar1.Image"), System.Drawing.Image)
        Me.menuEliminar1.Name = "menuEliminar1"
        Me.menuEliminar1.ShortcutKeys = System.Windows.Forms.Keys.F3
        Me.menuEliminar1.ShowShortcutKeys = False
        Me.menuEliminar1.Size = New System.Drawing.Size(166, 26)
        Me.menuEliminar1.Text = "Eliminar [F3]"
        '
        'GridView2
        '
        Me.GridView2.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView2.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView2.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView2.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView2.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView2.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn6, Me.GridColumn4, Me.GridColumn5, Me.colPartida, Me.GridColumn3, Me.colMaquinaria, Me.colCantAtendida})
        Me.GridView2.FixedLineWidth = 1
        Me.GridView2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.GridView2.GridControl = Me.GridControl1
        Me.GridView2.GroupFormat = "{2}  {1}"
        Me.GridView2.GroupPanelText = "Arrastre aqui las columnas que desea agrupar"
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.AllowIncrementalSearch = True
        Me.GridView2.OptionsBehavior.EditorShowMode = DevExpress.Utils.EditorShowMode.MouseUp
        Me.GridView2.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView2.OptionsPrint.AutoWidth = False
        Me.GridView2.OptionsPrint.PrintDetails = True
        Me.GridView2.OptionsPrint.PrintFilterInfo = True
        Me.GridView2.OptionsSelection.MultiSelect = True
        Me.GridView2.OptionsView.AutoCalcPreviewLineCount = True
        Me.GridView2.OptionsView.ColumnAutoWidth = False
        Me.GridView2.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.SmartTag
        Me.GridView2.OptionsView.ShowAutoFilterRow = True
        Me.GridView2.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView2.OptionsView.ShowFooter = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.PaintStyleName = "Skin"
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Código"
        Me.GridColumn1.FieldName = "codigo_producto"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Descripcion"
        Me.GridColumn2.FieldName = "producto"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "codigo_producto", "Total de registros: {0: #,#0}")})
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 115
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "U.M."
        Me.GridColumn6.FieldName = "unidad_medida"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 2
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "U.M."
        Me.GridColumn4.FieldName = "unidad_medida"
        Me.GridColumn4.Name = "GridColumn4"
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn5.Caption = "Cant."
        Me.GridColumn5.ColumnEdit = Me.txtDec
        Me.GridColumn5.DisplayFormat.FormatString = "n4"
        Me.GridColumn5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn5.FieldName = "cantidad"
        Me.GridColumn5.GroupFormat.FormatString = "n4"
        Me.GridColumn5.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.[Sum], "cantidad", "{0: #,#.0000}")})
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 3
        Me.GridColumn5.Width = 41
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
        Me.txtDec.Mask.UseMaskAsDisplayFormat = True
        Me.txtDec.Name = "txtDec"
        '
        'colPartida
        '
        Me.colPartida.Caption = "Partida"
        Me.colPartida.ColumnEdit = Me.cbPartida
        Me.colPartida.FieldName = "partida"
        Me.colPartida.Name = "colPartida"
        Me.colPartida.Visible = True
        Me.colPartida.VisibleIndex = 4
        Me.colPartida.Width = 53
        '
        'cbPartida
        '
        Me.cbPartida.AutoHeight = False
        Me.cbPartida.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cbPartida.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbPartida.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("partida", "partida"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("partida_nombre", "partida_nombre")})
        Me.cbPartida.DisplayMember = "partida_nombre"
        Me.cbPartida.LookAndFeel.SkinName = "Black"
        Me.cbPartida.LookAndFeel.UseWindowsXPTheme = True
        Me.cbPartida.Name = "cbPartida"
        Me.cbPartida.NullText = ""
        Me.cbPartida.ShowFooter = False
        Me.cbPartida.ShowHeader = False
        Me.cbPartida.ShowLines = False
        Me.cbPartida.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cbPartida.ValueMember = "partida"
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Cod. Compra"
        Me.GridColumn3.FieldName = "codigo_compra"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 5
        Me.GridColumn3.Width = 83
        '
        'colMaquinaria
        '
        Me.colMaquinaria.Caption = "Maquinaria"
        Me.colMaquinaria.ColumnEdit = Me.cboMaquinaria
        Me.colMaquinaria.FieldName = "idmaquinaria"
        Me.colMaquinaria.Name = "colMaquinaria"
        '
        'cboMaquinaria
        '
        Me.cboMaquinaria.AutoHeight = False
        Me.cboMaquinaria.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboMaquinaria.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idmaquinaria", "idmaquinaria"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("maquinaria", "Maquinaria")})
        Me.cboMaquinaria.DisplayMember = "maquinaria"
        Me.cboMaquinaria.Name = "cboMaquinaria"
        Me.cboMaquinaria.NullText = ""
        Me.cboMaquinaria.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.LiveResize
        Me.cboMaquinaria.ShowFooter = False
        Me.cboMaquinaria.ShowHeader = False
        Me.cboMaquinaria.ShowLines = False
        Me.cboMaquinaria.ValueMember = "idmaquinaria"
        '
        'colCantAtendida
        '
        Me.colCantAtendida.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.colCantAtendida.AppearanceCell.Options.UseBackColor = True
        Me.colCantAtendida.Caption = "Cant. Atendida"
        Me.colCantAtendida.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCantAtendida.FieldName = "cantidad_atendida"
        Me.colCantAtendida.Name = "colCantAtendida"
        Me.colCantAtendida.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.[Sum], "cantidad_atendida", "{0:0.##}")})
        '
        'busDocumento
        '
        Me.busDocumento.ActivaLimpiarSinBusqueda = False
        Me.busDocumento.Agregar = False
        Me.busDocumento.CargarTodo = True
        Me.busDocumento.Codigo = Nothing
        Me.busDocumento.Descripcion = Nothing
        Me.busDocumento.Editar = False
        Me.busDocumento.Filtro = Nothing
        Me.busDocumento.Flag_Masivo = False
        Me.busDocumento.Flag_Sede_Central = False
        Me.busDocumento.Fuente = New System.Drawing.Font("Arial", 9.75!)
        Me.busDocumento.Location = New System.Drawing.Point(97, 8)
        Me.busDocumento.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.busDocumento.Modulo = TelviZo.BusinessEntities.General.eModulo.Administracion
        Me.busDocumento.Mostrar_Codigo = False
        Me.busDocumento.Name = "busDocumento"
        Me.busDocumento.Siguiente_Control = True
        Me.busDocumento.Size = New System.Drawing.Size(329, 24)
        Me.busDocumento.TabIndex = 0
        Me.busDocumento.Tabla = Nothing
        Me.busDocumento.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.TipoDocumento
        Me.busDocumento.VerRegistro = False
        '
        'btnReEnviar
        '
        Me.btnReEnviar.Appearance.Font = New System.Drawing.Font("Arial", 13.0!, System.Drawing.FontStyle.Bold)
        Me.btnReEnviar.Appearance.Options.UseFont = True
        Me.btnReEnviar.Location = New System.Drawing.Point(920, 49)
        Me.btnReEnviar.Name = "btnReEnviar"
        Me.btnReEnviar.Size = New System.Drawing.Size(295, 40)
        Me.btnReEnviar.TabIndex = 248
        Me.btnReEnviar.TabStop = False
        Me.btnReEnviar.Text = "Re-Enviar Requerimiento"
        Me.btnReEnviar.Visible = False
        '
        'btnExtornar
        '
        Me.btnExtornar.Appearance.Font = New System.Drawing.Font("Arial", 13.0!, System.Drawing.FontStyle.Bold)
        Me.btnExtornar.Appearance.Options.UseFont = True
        Me.btnExtornar.Location = New System.Drawing.Point(920, 89)
        Me.btnExtornar.Name = "btnExtornar"
        Me.btnExtornar.Size = New System.Drawing.Size(295, 40)
        Me.btnExtornar.TabIndex = 247
        Me.btnExtornar.TabStop = False
        Me.btnExtornar.Text = "Extornar Recepcion"
        Me.btnExtornar.Visible = False
        '
        'btnRechazar
        '
        Me.btnRechazar.Appearance.Font = New System.Drawing.Font("Arial", 13.0!, System.Drawing.FontStyle.Bold)
        Me.btnRechazar.Appearance.Options.UseFont = True
        Me.btnRechazar.Location = New System.Drawing.Point(920, 127)
        Me.btnRechazar.Name = "btnRechazar"
        Me.btnRechazar.Size = New System.Drawing.Size(295, 40)
        Me.btnRechazar.TabIndex = 246
        Me.btnRechazar.TabStop = False
        Me.btnRechazar.Text = "Rechazar Requerimiento"
        Me.btnRechazar.Visible = False
        '
        'btnRecepcionar
        '
        Me.btnRecepcionar.Appearance.Font = New System.Drawing.Font("Arial", 13.0!, System.Drawing.FontStyle.Bold)
        Me.btnRecepcionar.Appearance.Options.UseFont = True
        Me.btnRecepcionar.Location = New System.Drawing.Point(920, 8)
        Me.btnRecepcionar.Name = "btnRecepcionar"
        Me.btnRecepcionar.Size = New System.Drawing.Size(295, 40)
        Me.btnRecepcionar.TabIndex = 245
        Me.btnRecepcionar.TabStop = False
        Me.btnRecepcionar.Text = "Recepcionar Requerimiento"
        Me.btnRecepcionar.Visible = False
        '
        'busCentroCostos
        '
        Me.busCentroCostos.ActivaLimpiarSinBusqueda = False
        Me.busCentroCostos.Agregar = False
        Me.busCentroCostos.CargarTodo = True
        Me.busCentroCostos.Codigo = Nothing
        Me.busCentroCostos.Descripcion = Nothing
        Me.busCentroCostos.Editar = False
        Me.busCentroCostos.Filtro = Nothing
        Me.busCentroCostos.Flag_Masivo = False
        Me.busCentroCostos.Flag_Sede_Central = False
        Me.busCentroCostos.Fuente = New System.Drawing.Font("Arial", 9.75!)
        Me.busCentroCostos.Location = New System.Drawing.Point(623, 34)
        Me.busCentroCostos.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.busCentroCostos.Modulo = TelviZo.BusinessEntities.General.eModulo.Administracion
        Me.busCentroCostos.Mostrar_Codigo = True
        Me.busCentroCostos.Name = "busCentroCostos"
        Me.busCentroCostos.Siguiente_Control = True
        Me.busCentroCostos.Size = New System.Drawing.Size(280, 24)
        Me.busCentroCostos.TabIndex = 5
        Me.busCentroCostos.Tabla = Nothing
        Me.busCentroCostos.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Centro_Costos
        Me.busCentroCostos.VerRegistro = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(527, 37)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(109, 18)
        Me.LabelControl1.TabIndex = 250
        Me.LabelControl1.Text = "Centro Costos :"
        '
        'txtNombreSolicitante
        '
        Me.txtNombreSolicitante.EditValue = ""
        Me.txtNombreSolicitante.EnterMoveNextControl = True
        Me.txtNombreSolicitante.Location = New System.Drawing.Point(97, 89)
        Me.txtNombreSolicitante.Name = "txtNombreSolicitante"
        Me.txtNombreSolicitante.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNombreSolicitante.Properties.Appearance.Options.UseFont = True
        Me.txtNombreSolicitante.Properties.Appearance.Options.UseTextOptions = True
        Me.txtNombreSolicitante.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtNombreSolicitante.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNombreSolicitante.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtNombreSolicitante.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtNombreSolicitante.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtNombreSolicitante.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNombreSolicitante.Properties.LookAndFeel.SkinName = "Black"
        Me.txtNombreSolicitante.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtNombreSolicitante.Properties.MaxLength = 100
        Me.txtNombreSolicitante.Size = New System.Drawing.Size(425, 24)
        Me.txtNombreSolicitante.TabIndex = 8
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Location = New System.Drawing.Point(25, 92)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(81, 18)
        Me.LabelControl9.TabIndex = 253
        Me.LabelControl9.Text = "Solicitante :"
        '
        'busProyecto
        '
        Me.busProyecto.ActivaLimpiarSinBusqueda = False
        Me.busProyecto.Agregar = False
        Me.busProyecto.CargarTodo = True
        Me.busProyecto.Codigo = Nothing
        Me.busProyecto.Descripcion = Nothing
        Me.busProyecto.Editar = False
        Me.busProyecto.Filtro = Nothing
        Me.busProyecto.Flag_Masivo = False
        Me.busProyecto.Flag_Sede_Central = False
        Me.busProyecto.Fuente = New System.Drawing.Font("Arial", 9.75!)
        Me.busProyecto.Location = New System.Drawing.Point(623, 113)
        Me.busProyecto.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.busProyecto.Modulo = TelviZo.BusinessEntities.General.eModulo.Administracion
        Me.busProyecto.Mostrar_Codigo = False
        Me.busProyecto.Name = "busProyecto"
        Me.busProyecto.Siguiente_Control = True
        Me.busProyecto.Size = New System.Drawing.Size(280, 24)
        Me.busProyecto.TabIndex = 7
        Me.busProyecto.Tabla = Nothing
        Me.busProyecto.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Proyecto
        Me.busProyecto.VerRegistro = False
        '
        'lbProyecto
        '
        Me.lbProyecto.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbProyecto.Location = New System.Drawing.Point(558, 117)
        Me.lbProyecto.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lbProyecto.Name = "lbProyecto"
        Me.lbProyecto.Size = New System.Drawing.Size(70, 18)
        Me.lbProyecto.TabIndex = 255
        Me.lbProyecto.Text = "Proyecto :"
        '
        'busAlmacen
        '
        Me.busAlmacen.ActivaLimpiarSinBusqueda = False
        Me.busAlmacen.Agregar = False
        Me.busAlmacen.CargarTodo = True
        Me.busAlmacen.Codigo = Nothing
        Me.busAlmacen.Descripcion = Nothing
        Me.busAlmacen.Editar = False
        Me.busAlmacen.Filtro = Nothing
        Me.busAlmacen.Flag_Masivo = False
        Me.busAlmacen.Flag_Sede_Central = False
        Me.busAlmacen.Fuente = New System.Drawing.Font("Arial", 9.75!)
        Me.busAlmacen.Location = New System.Drawing.Point(97, 117)
        Me.busAlmacen.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.busAlmacen.Modulo = TelviZo.BusinessEntities.General.eModulo.Administracion
        Me.busAlmacen.Mostrar_Codigo = False
        Me.busAlmacen.Name = "busAlmacen"
        Me.busAlmacen.Siguiente_Control = True
        Me.busAlmacen.Size = New System.Drawing.Size(425, 24)
        Me.busAlmacen.TabIndex = 9
        Me.busAlmacen.Tabla = Nothing
        Me.busAlmacen.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Almacenes
        Me.busAlmacen.VerRegistro = False
        '
        'GridSplitContainer1
        '
        Me.GridSplitContainer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridSplitContainer1.Grid = Me.GridControl1
        Me.GridSplitContainer1.Location = New System.Drawing.Point(0, 173)
        Me.GridSplitContainer1.Name = "GridSplitContainer1"
        '
        'GridSplitContainer1.Panel1
        '
        Me.GridSplitContainer1.Panel1.Controls.Add(Me.GridControl1)
        Me.GridSplitContainer1.Size = New System.Drawing.Size(1227, 383)
        Me.GridSplitContainer1.TabIndex = 260
        '
        'cboProveedores
        '
        Me.cboProveedores.ActivaLimpiarSinBusqueda = False
        Me.cboProveedores.Agregar = False
        Me.cboProveedores.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cboProveedores.Appearance.Options.UseFont = True
        Me.cboProveedores.CargarTodo = True
        Me.cboProveedores.Codigo = Nothing
        Me.cboProveedores.Descripcion = Nothing
        Me.cboProveedores.Editar = False
        Me.cboProveedores.Filtro = "a.tipo_persona=2"
        Me.cboProveedores.Flag_Masivo = False
        Me.cboProveedores.Flag_Sede_Central = False
        Me.cboProveedores.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboProveedores.Location = New System.Drawing.Point(623, 63)
        Me.cboProveedores.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.cboProveedores.Modulo = TelviZo.BusinessEntities.General.eModulo.Administracion
        Me.cboProveedores.Mostrar_Codigo = False
        Me.cboProveedores.Name = "cboProveedores"
        Me.cboProveedores.Siguiente_Control = True
        Me.cboProveedores.Size = New System.Drawing.Size(280, 24)
        Me.cboProveedores.TabIndex = 265
        Me.cboProveedores.Tabla = Nothing
        Me.cboProveedores.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Trabajador
        Me.cboProveedores.VerRegistro = False
        '
        'lblProveedor
        '
        Me.lblProveedor.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProveedor.Location = New System.Drawing.Point(540, 64)
        Me.lblProveedor.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblProveedor.Name = "lblProveedor"
        Me.lblProveedor.Size = New System.Drawing.Size(81, 18)
        Me.lblProveedor.TabIndex = 266
        Me.lblProveedor.Text = "Proveedor :"
        '
        'lblTipoTransferencia
        '
        Me.lblTipoTransferencia.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipoTransferencia.Location = New System.Drawing.Point(531, 89)
        Me.lblTipoTransferencia.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblTipoTransferencia.Name = "lblTipoTransferencia"
        Me.lblTipoTransferencia.Size = New System.Drawing.Size(90, 18)
        Me.lblTipoTransferencia.TabIndex = 267
        Me.lblTipoTransferencia.Text = "Tipo Transf, :"
        '
        'rbVenta
        '
        Me.rbVenta.AutoSize = True
        Me.rbVenta.Checked = True
        Me.rbVenta.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbVenta.Location = New System.Drawing.Point(638, 89)
        Me.rbVenta.Name = "rbVenta"
        Me.rbVenta.Size = New System.Drawing.Size(71, 23)
        Me.rbVenta.TabIndex = 268
        Me.rbVenta.TabStop = True
        Me.rbVenta.Text = "Venta"
        Me.rbVenta.UseVisualStyleBackColor = True
        '
        'rbTansf
        '
        Me.rbTansf.AutoSize = True
        Me.rbTansf.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbTansf.Location = New System.Drawing.Point(728, 89)
        Me.rbTansf.Name = "rbTansf"
        Me.rbTansf.Size = New System.Drawing.Size(140, 23)
        Me.rbTansf.TabIndex = 269
        Me.rbTansf.Text = "Transferencia :"
        Me.rbTansf.UseVisualStyleBackColor = True
        '
        'Tran_Requerimiento_Kardex_Edit
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(11.0!, 23.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(1227, 590)
        Me.Controls.Add(Me.deFecha)
        Me.Controls.Add(Me.deFechaEntrega)
        Me.Controls.Add(Me.rbTansf)
        Me.Controls.Add(Me.rbVenta)
        Me.Controls.Add(Me.lblTipoTransferencia)
        Me.Controls.Add(Me.lblProveedor)
        Me.Controls.Add(Me.cboProveedores)
        Me.Controls.Add(Me.busAlmacen)
        Me.Controls.Add(Me.busProyecto)
        Me.Controls.Add(Me.lbProyecto)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.txtNombreSolicitante)
        Me.Controls.Add(Me.GridSplitContainer1)
        Me.Controls.Add(Me.busCentroCostos)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.btnReEnviar)
        Me.Controls.Add(Me.btnExtornar)
        Me.Controls.Add(Me.btnRechazar)
        Me.Controls.Add(Me.btnRecepcionar)
        Me.Controls.Add(Me.busDocumento)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.txtComentario)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.busTrabajador)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.cbSerie)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.busAreaTrabajo)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.SkinName = "Black"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "Tran_Requerimiento_Kardex_Edit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Requerimiento"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComentario.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbSerie.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaEntrega.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaEntrega.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFecha.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFecha.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbPartida, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboMaquinaria, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombreSolicitante.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridSplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GridSplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
