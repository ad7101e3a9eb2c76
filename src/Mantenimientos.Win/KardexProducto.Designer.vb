<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KardexProducto
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(KardexProducto))
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnVerDocumento = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnReclacular = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnCostos = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnExportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnActualizar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemMarqueeProgressBar2 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.lbFPV = New DevExpress.XtraBars.BarStaticItem()
        Me.BarLargeButtonItem1 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.RepositoryItemRichTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.DigitalBackgroundLayerComponent1 = New DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent()
        Me.cmdSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.cbMoneda = New DevExpress.XtraEditors.LookUpEdit()
        Me.deFechaFin = New DevExpress.XtraEditors.DateEdit()
        Me.deFechaInicio = New DevExpress.XtraEditors.DateEdit()
        Me.cbAlmacen = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.btnBuscar = New DevExpress.XtraEditors.SimpleButton()
        Me.busProducto = New UC_Buscador_Nuevo()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.gcKardex = New DevExpress.XtraGrid.GridControl()
        Me.gvKardex = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIngreso = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSalida = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSaldo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColCostoCompraUnitario = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrecioPromedio = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostoTotalIngreso = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColCostoTotalSalida = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColSaldoCostoTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCajasIngreso = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBotellasIngreso = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCajasSalida = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBotellasSalida = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColCajasSaldo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColBotellasSaldo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVendedor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorker2 = New System.ComponentModel.BackgroundWorker()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbMoneda.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaFin.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaFin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaInicio.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbAlmacen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.gcKardex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvKardex, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.lbFPV, Me.btnSalir, Me.btnActualizar, Me.btnReclacular, Me.BarEditItem1, Me.btnExportar, Me.btnVerDocumento, Me.BarLargeButtonItem1, Me.btnCostos})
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
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnVerDocumento), New DevExpress.XtraBars.LinkPersistInfo(Me.btnReclacular, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnCostos, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnActualizar, True), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Width, Me.BarEditItem1, "", False, True, True, 371), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnVerDocumento
        '
        Me.btnVerDocumento.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnVerDocumento.Appearance.Options.UseFont = True
        Me.btnVerDocumento.Caption = "Ver Doc. de Almacén"
        Me.btnVerDocumento.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnVerDocumento.Id = 53
        Me.btnVerDocumento.LargeGlyph = Global.Mantenimientos.Win.My.Resources.Resources.edit
        Me.btnVerDocumento.Name = "btnVerDocumento"
        '
        'btnReclacular
        '
        Me.btnReclacular.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReclacular.Appearance.Options.UseFont = True
        Me.btnReclacular.Caption = "Recalcular [F2]"
        Me.btnReclacular.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnReclacular.Id = 50
        Me.btnReclacular.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F2)
        Me.btnReclacular.LargeGlyph = CType(resources.GetObject("btnReclacular.LargeGlyph"), System.Drawing.Image)
        Me.btnReclacular.Name = "btnReclacular"
        '
        'btnCostos
        '
        Me.btnCostos.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnCostos.Appearance.Options.UseFont = True
        Me.btnCostos.Caption = "Costos"
        Me.btnCostos.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnCostos.Id = 55
        Me.btnCostos.LargeGlyph = Global.Mantenimientos.Win.My.Resources.Resources.money
        Me.btnCostos.Name = "btnCostos"
        '
        'btnExportar
        '
        Me.btnExportar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnExportar.Appearance.Options.UseFont = True
        Me.btnExportar.Caption = "Exportar [F4]"
        Me.btnExportar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnExportar.Id = 52
        Me.btnExportar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F4)
        Me.btnExportar.LargeGlyph = CType(resources.GetObject("btnExportar.LargeGlyph"), System.Drawing.Image)
        Me.btnExportar.Name = "btnExportar"
        '
        'btnActualizar
        '
        Me.btnActualizar.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Left
        Me.btnActualizar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnActualizar.Appearance.Options.UseFont = True
        Me.btnActualizar.Caption = "Actualizar [F5]"
        Me.btnActualizar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnActualizar.Id = 47
        Me.btnActualizar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.btnActualizar.LargeGlyph = CType(resources.GetObject("btnActualizar.LargeGlyph"), System.Drawing.Image)
        Me.btnActualizar.Name = "btnActualizar"
        '
        'BarEditItem1
        '
        Me.BarEditItem1.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarEditItem1.Caption = "BarEditItem1"
        Me.BarEditItem1.Edit = Me.RepositoryItemMarqueeProgressBar2
        Me.BarEditItem1.Id = 51
        Me.BarEditItem1.Name = "BarEditItem1"
        Me.BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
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
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnSalir.Id = 44
        Me.btnSalir.LargeGlyph = CType(resources.GetObject("btnSalir.LargeGlyph"), System.Drawing.Image)
        Me.btnSalir.Name = "btnSalir"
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
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlTop.Size = New System.Drawing.Size(1202, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 556)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1202, 34)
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
        Me.barDockControlRight.Location = New System.Drawing.Point(1202, 0)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 556)
        '
        'lbFPV
        '
        Me.lbFPV.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Left
        Me.lbFPV.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbFPV.Appearance.Options.UseFont = True
        Me.lbFPV.Border = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lbFPV.Caption = "Kardex por Producto Valorizado"
        Me.lbFPV.Glyph = CType(resources.GetObject("lbFPV.Glyph"), System.Drawing.Image)
        Me.lbFPV.Id = 19
        Me.lbFPV.Name = "lbFPV"
        Me.lbFPV.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'BarLargeButtonItem1
        '
        Me.BarLargeButtonItem1.Caption = "Costos"
        Me.BarLargeButtonItem1.Id = 54
        Me.BarLargeButtonItem1.Name = "BarLargeButtonItem1"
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
        Me.DigitalBackgroundLayerComponent1.ShapeType = CType(7, DevExpress.XtraGauges.Core.Model.DigitalBackgroundShapeSetType)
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
        Me.AlertControl1.LookAndFeel.SkinName = "Blue"
        Me.AlertControl1.LookAndFeel.UseDefaultLookAndFeel = False
        '
        'DxValidationProvider1
        '
        Me.DxValidationProvider1.ValidationMode = DevExpress.XtraEditors.DXErrorProvider.ValidationMode.Manual
        '
        'cbMoneda
        '
        Me.cbMoneda.EnterMoveNextControl = True
        Me.cbMoneda.Location = New System.Drawing.Point(73, 27)
        Me.cbMoneda.Name = "cbMoneda"
        Me.cbMoneda.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbMoneda.Properties.Appearance.Options.UseFont = True
        Me.cbMoneda.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.cbMoneda.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbMoneda.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.cbMoneda.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbMoneda.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbMoneda.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_moneda", "codigo_moneda", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("moneda", "moneda")})
        Me.cbMoneda.Properties.DisplayMember = "moneda"
        Me.cbMoneda.Properties.LookAndFeel.SkinName = "Black"
        Me.cbMoneda.Properties.NullText = ""
        Me.cbMoneda.Properties.ShowFooter = False
        Me.cbMoneda.Properties.ShowHeader = False
        Me.cbMoneda.Properties.ValueMember = "codigo_moneda"
        Me.cbMoneda.Size = New System.Drawing.Size(200, 22)
        Me.cbMoneda.TabIndex = 1
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "Selecione la moneda"
        Me.DxValidationProvider1.SetValidationRule(Me.cbMoneda, ConditionValidationRule1)
        '
        'deFechaFin
        '
        Me.deFechaFin.EditValue = Nothing
        Me.deFechaFin.EnterMoveNextControl = True
        Me.deFechaFin.Location = New System.Drawing.Point(751, 5)
        Me.deFechaFin.Margin = New System.Windows.Forms.Padding(2)
        Me.deFechaFin.Name = "deFechaFin"
        Me.deFechaFin.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deFechaFin.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.deFechaFin.Properties.Appearance.Options.UseFont = True
        Me.deFechaFin.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.deFechaFin.Properties.AppearanceDisabled.Options.UseFont = True
        Me.deFechaFin.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.deFechaFin.Properties.AppearanceDropDown.Options.UseFont = True
        Me.deFechaFin.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.deFechaFin.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.deFechaFin.Properties.AppearanceDropDownHeaderHighlight.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.deFechaFin.Properties.AppearanceDropDownHeaderHighlight.Options.UseFont = True
        Me.deFechaFin.Properties.AppearanceDropDownHighlight.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.deFechaFin.Properties.AppearanceDropDownHighlight.Options.UseFont = True
        Me.deFechaFin.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.deFechaFin.Properties.AppearanceFocused.Options.UseFont = True
        Me.deFechaFin.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.deFechaFin.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.deFechaFin.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaFin.Properties.LookAndFeel.SkinName = "Blue"
        Me.deFechaFin.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deFechaFin.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.deFechaFin.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.deFechaFin.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFechaFin.Size = New System.Drawing.Size(90, 20)
        Me.deFechaFin.TabIndex = 3
        '
        'deFechaInicio
        '
        Me.deFechaInicio.EditValue = Nothing
        Me.deFechaInicio.EnterMoveNextControl = True
        Me.deFechaInicio.Location = New System.Drawing.Point(634, 5)
        Me.deFechaInicio.Margin = New System.Windows.Forms.Padding(2)
        Me.deFechaInicio.Name = "deFechaInicio"
        Me.deFechaInicio.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deFechaInicio.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.deFechaInicio.Properties.Appearance.Options.UseFont = True
        Me.deFechaInicio.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.deFechaInicio.Properties.AppearanceDisabled.Options.UseFont = True
        Me.deFechaInicio.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.deFechaInicio.Properties.AppearanceDropDown.Options.UseFont = True
        Me.deFechaInicio.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.deFechaInicio.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.deFechaInicio.Properties.AppearanceDropDownHeaderHighlight.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.deFechaInicio.Properties.AppearanceDropDownHeaderHighlight.Options.UseFont = True
        Me.deFechaInicio.Properties.AppearanceDropDownHighlight.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.deFechaInicio.Properties.AppearanceDropDownHighlight.Options.UseFont = True
        Me.deFechaInicio.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.deFechaInicio.Properties.AppearanceFocused.Options.UseFont = True
        Me.deFechaInicio.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.deFechaInicio.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.deFechaInicio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaInicio.Properties.LookAndFeel.SkinName = "Blue"
        Me.deFechaInicio.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deFechaInicio.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.deFechaInicio.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.deFechaInicio.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFechaInicio.Size = New System.Drawing.Size(90, 22)
        Me.deFechaInicio.TabIndex = 2
        '
        'cbAlmacen
        '
        Me.cbAlmacen.EnterMoveNextControl = True
        Me.cbAlmacen.Location = New System.Drawing.Point(379, 27)
        Me.cbAlmacen.Name = "cbAlmacen"
        Me.cbAlmacen.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbAlmacen.Properties.Appearance.Options.UseFont = True
        Me.cbAlmacen.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.cbAlmacen.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbAlmacen.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.cbAlmacen.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbAlmacen.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbAlmacen.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_almacen", "codigo_almacen", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("almacen", "almacen")})
        Me.cbAlmacen.Properties.DisplayMember = "almacen"
        Me.cbAlmacen.Properties.LookAndFeel.SkinName = "Black"
        Me.cbAlmacen.Properties.NullText = ""
        Me.cbAlmacen.Properties.ShowFooter = False
        Me.cbAlmacen.Properties.ShowHeader = False
        Me.cbAlmacen.Properties.ValueMember = "idalmacen"
        Me.cbAlmacen.Size = New System.Drawing.Size(200, 22)
        Me.cbAlmacen.TabIndex = 224
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl1.Location = New System.Drawing.Point(18, 30)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(54, 16)
        Me.LabelControl1.TabIndex = 123
        Me.LabelControl1.Text = "Moneda :"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl6.Location = New System.Drawing.Point(730, 8)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(20, 16)
        Me.LabelControl6.TabIndex = 221
        Me.LabelControl6.Text = "Al :"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl5.Location = New System.Drawing.Point(605, 8)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(27, 16)
        Me.LabelControl5.TabIndex = 220
        Me.LabelControl5.Text = "Del :"
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl1.Controls.Add(Me.btnBuscar)
        Me.GroupControl1.Controls.Add(Me.busProducto)
        Me.GroupControl1.Controls.Add(Me.cbAlmacen)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.cbMoneda)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.deFechaInicio)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.deFechaFin)
        Me.GroupControl1.Location = New System.Drawing.Point(5, 5)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(1192, 51)
        Me.GroupControl1.TabIndex = 222
        Me.GroupControl1.Text = "GroupControl1"
        '
        'btnBuscar
        '
        Me.btnBuscar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnBuscar.Appearance.Options.UseFont = True
        Me.btnBuscar.Image = CType(resources.GetObject("btnBuscar.Image"), System.Drawing.Image)
        Me.btnBuscar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnBuscar.Location = New System.Drawing.Point(864, 3)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(33, 33)
        Me.btnBuscar.TabIndex = 228
        '
        'busProducto
        '
        Me.busProducto.Agregar = False
        Me.busProducto.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.busProducto.Appearance.Options.UseFont = True
        Me.busProducto.CargarTodo = True
        Me.busProducto.Codigo = Nothing
        Me.busProducto.Descripcion = Nothing
        Me.busProducto.Editar = False
        Me.busProducto.Filtro = Nothing
        Me.busProducto.Flag_Masivo = False
        Me.busProducto.Flag_Sede_Central = False
        Me.busProducto.Fuente = New System.Drawing.Font("Arial", 8.25!)
        Me.busProducto.Location = New System.Drawing.Point(73, 3)
        Me.busProducto.Modulo = TelviZo.BusinessEntities.General.eModulo.Almacen
        Me.busProducto.Mostrar_Codigo = True
        Me.busProducto.Name = "busProducto"
        Me.busProducto.Siguiente_Control = True
        Me.busProducto.Size = New System.Drawing.Size(506, 22)
        Me.busProducto.TabIndex = 227
        Me.busProducto.Tabla = Nothing
        Me.busProducto.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.DOCUMENTO_PRODUCTO_PROVEEDOR
        Me.busProducto.VerRegistro = False
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl7.Location = New System.Drawing.Point(319, 30)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(59, 16)
        Me.LabelControl7.TabIndex = 223
        Me.LabelControl7.Text = "Almacén :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl2.Location = New System.Drawing.Point(12, 6)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl2.TabIndex = 222
        Me.LabelControl2.Text = "Producto :"
        '
        'gcKardex
        '
        Me.gcKardex.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcKardex.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gcKardex.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.gcKardex.Location = New System.Drawing.Point(0, 62)
        Me.gcKardex.LookAndFeel.SkinName = "The Asphalt World"
        Me.gcKardex.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcKardex.MainView = Me.gvKardex
        Me.gcKardex.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.gcKardex.Name = "gcKardex"
        Me.gcKardex.Size = New System.Drawing.Size(1202, 494)
        Me.gcKardex.TabIndex = 223
        Me.gcKardex.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvKardex})
        '
        'gvKardex
        '
        Me.gvKardex.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.gvKardex.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.gvKardex.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Black
        Me.gvKardex.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.gvKardex.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.gvKardex.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.gvKardex.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.gvKardex.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.gvKardex.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Black
        Me.gvKardex.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.gvKardex.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.gvKardex.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.gvKardex.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.gvKardex.Appearance.Empty.BackColor2 = System.Drawing.Color.White
        Me.gvKardex.Appearance.Empty.Options.UseBackColor = True
        Me.gvKardex.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.gvKardex.Appearance.EvenRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.gvKardex.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.gvKardex.Appearance.EvenRow.Options.UseBackColor = True
        Me.gvKardex.Appearance.EvenRow.Options.UseBorderColor = True
        Me.gvKardex.Appearance.EvenRow.Options.UseForeColor = True
        Me.gvKardex.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.gvKardex.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.gvKardex.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.gvKardex.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.gvKardex.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.gvKardex.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.gvKardex.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.gvKardex.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.White
        Me.gvKardex.Appearance.FilterPanel.ForeColor = System.Drawing.Color.Black
        Me.gvKardex.Appearance.FilterPanel.Options.UseBackColor = True
        Me.gvKardex.Appearance.FilterPanel.Options.UseForeColor = True
        Me.gvKardex.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(117, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.gvKardex.Appearance.FixedLine.Options.UseBackColor = True
        Me.gvKardex.Appearance.FocusedCell.BackColor = System.Drawing.Color.White
        Me.gvKardex.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.gvKardex.Appearance.FocusedCell.Options.UseBackColor = True
        Me.gvKardex.Appearance.FocusedCell.Options.UseForeColor = True
        Me.gvKardex.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.gvKardex.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvKardex.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.gvKardex.Appearance.FocusedRow.Options.UseBackColor = True
        Me.gvKardex.Appearance.FocusedRow.Options.UseFont = True
        Me.gvKardex.Appearance.FocusedRow.Options.UseForeColor = True
        Me.gvKardex.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.gvKardex.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.gvKardex.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvKardex.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.gvKardex.Appearance.FooterPanel.Options.UseBackColor = True
        Me.gvKardex.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.gvKardex.Appearance.FooterPanel.Options.UseFont = True
        Me.gvKardex.Appearance.FooterPanel.Options.UseForeColor = True
        Me.gvKardex.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.gvKardex.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.gvKardex.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.gvKardex.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.gvKardex.Appearance.GroupButton.Options.UseBackColor = True
        Me.gvKardex.Appearance.GroupButton.Options.UseBorderColor = True
        Me.gvKardex.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.gvKardex.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.gvKardex.Appearance.GroupFooter.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvKardex.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.gvKardex.Appearance.GroupFooter.Options.UseBackColor = True
        Me.gvKardex.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.gvKardex.Appearance.GroupFooter.Options.UseFont = True
        Me.gvKardex.Appearance.GroupFooter.Options.UseForeColor = True
        Me.gvKardex.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.gvKardex.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.gvKardex.Appearance.GroupPanel.ForeColor = System.Drawing.Color.Black
        Me.gvKardex.Appearance.GroupPanel.Options.UseBackColor = True
        Me.gvKardex.Appearance.GroupPanel.Options.UseForeColor = True
        Me.gvKardex.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.gvKardex.Appearance.GroupRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.gvKardex.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.gvKardex.Appearance.GroupRow.Options.UseBackColor = True
        Me.gvKardex.Appearance.GroupRow.Options.UseBorderColor = True
        Me.gvKardex.Appearance.GroupRow.Options.UseForeColor = True
        Me.gvKardex.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.gvKardex.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.gvKardex.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvKardex.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.gvKardex.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.gvKardex.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.gvKardex.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvKardex.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.gvKardex.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvKardex.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvKardex.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.gvKardex.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.gvKardex.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.gvKardex.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.gvKardex.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.gvKardex.Appearance.HorzLine.BorderColor = System.Drawing.Color.FromArgb(CType(CType(117, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.gvKardex.Appearance.HorzLine.Options.UseBackColor = True
        Me.gvKardex.Appearance.HorzLine.Options.UseBorderColor = True
        Me.gvKardex.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.gvKardex.Appearance.OddRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.gvKardex.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.gvKardex.Appearance.OddRow.Options.UseBackColor = True
        Me.gvKardex.Appearance.OddRow.Options.UseBorderColor = True
        Me.gvKardex.Appearance.OddRow.Options.UseForeColor = True
        Me.gvKardex.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.gvKardex.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.gvKardex.Appearance.Preview.Options.UseBackColor = True
        Me.gvKardex.Appearance.Preview.Options.UseForeColor = True
        Me.gvKardex.Appearance.Row.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.gvKardex.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.gvKardex.Appearance.Row.Options.UseBackColor = True
        Me.gvKardex.Appearance.Row.Options.UseForeColor = True
        Me.gvKardex.Appearance.RowSeparator.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.gvKardex.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.White
        Me.gvKardex.Appearance.RowSeparator.Options.UseBackColor = True
        Me.gvKardex.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(159, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.gvKardex.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvKardex.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.gvKardex.Appearance.SelectedRow.Options.UseBackColor = True
        Me.gvKardex.Appearance.SelectedRow.Options.UseFont = True
        Me.gvKardex.Appearance.SelectedRow.Options.UseForeColor = True
        Me.gvKardex.Appearance.TopNewRow.BackColor = System.Drawing.Color.White
        Me.gvKardex.Appearance.TopNewRow.Options.UseBackColor = True
        Me.gvKardex.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.gvKardex.Appearance.VertLine.BorderColor = System.Drawing.Color.FromArgb(CType(CType(117, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.gvKardex.Appearance.VertLine.Options.UseBackColor = True
        Me.gvKardex.Appearance.VertLine.Options.UseBorderColor = True
        Me.gvKardex.Appearance.ViewCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvKardex.Appearance.ViewCaption.Options.UseFont = True
        Me.gvKardex.Appearance.ViewCaption.Options.UseTextOptions = True
        Me.gvKardex.Appearance.ViewCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvKardex.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.colIngreso, Me.colSalida, Me.colSaldo, Me.ColCostoCompraUnitario, Me.colPrecioPromedio, Me.colCostoTotalIngreso, Me.ColCostoTotalSalida, Me.ColSaldoCostoTotal, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn19, Me.GridColumn20, Me.GridColumn21, Me.GridColumn22, Me.GridColumn23, Me.GridColumn24, Me.GridColumn25, Me.GridColumn26, Me.GridColumn27, Me.GridColumn28, Me.GridColumn29, Me.colCajasIngreso, Me.colBotellasIngreso, Me.colCajasSalida, Me.colBotellasSalida, Me.ColCajasSaldo, Me.ColBotellasSaldo, Me.colOD, Me.colVendedor})
        Me.gvKardex.DetailTabHeaderLocation = CType(3, DevExpress.XtraTab.TabHeaderLocation)
        Me.gvKardex.FixedLineWidth = 1
        Me.gvKardex.FocusRectStyle = CType(1, DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle)
        Me.gvKardex.GridControl = Me.gcKardex
        Me.gvKardex.GroupFormat = "{2}  {1}"
        Me.gvKardex.GroupPanelText = "Arrastre aqui las columnas que desea agrupar"
        Me.gvKardex.Name = "gvKardex"
        Me.gvKardex.OptionsBehavior.AllowIncrementalSearch = True
        Me.gvKardex.OptionsBehavior.Editable = False
        Me.gvKardex.OptionsPrint.AutoWidth = False
        Me.gvKardex.OptionsPrint.PrintDetails = True
        Me.gvKardex.OptionsPrint.PrintFilterInfo = True
        Me.gvKardex.OptionsSelection.MultiSelect = True
        Me.gvKardex.OptionsView.AutoCalcPreviewLineCount = True
        Me.gvKardex.OptionsView.ColumnAutoWidth = False
        Me.gvKardex.OptionsView.EnableAppearanceEvenRow = True
        Me.gvKardex.OptionsView.EnableAppearanceOddRow = True
        Me.gvKardex.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.SmartTag
        Me.gvKardex.OptionsView.ShowAutoFilterRow = True
        Me.gvKardex.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.gvKardex.OptionsView.ShowFooter = True
        Me.gvKardex.OptionsView.ShowGroupPanel = False
        Me.gvKardex.PaintStyleName = "Web"
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Fecha"
        Me.GridColumn1.FieldName = "fecha"
        Me.GridColumn1.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Mov. Almacen"
        Me.GridColumn2.FieldName = "movimiento_almacen"
        Me.GridColumn2.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'colIngreso
        '
        Me.colIngreso.Caption = "U. Ing."
        Me.colIngreso.DisplayFormat.FormatString = "#,0.00##"
        Me.colIngreso.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colIngreso.FieldName = "Ingresos"
        Me.colIngreso.GroupFormat.FormatString = "#,0.00##"
        Me.colIngreso.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colIngreso.Name = "colIngreso"
        Me.colIngreso.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Ingresos", "(I) {0: #,#0.00}")})
        Me.colIngreso.Visible = True
        Me.colIngreso.VisibleIndex = 2
        '
        'colSalida
        '
        Me.colSalida.Caption = "U. Sal."
        Me.colSalida.DisplayFormat.FormatString = "#,0.00##"
        Me.colSalida.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSalida.FieldName = "Salidas"
        Me.colSalida.GroupFormat.FormatString = "#,0.00##"
        Me.colSalida.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSalida.Name = "colSalida"
        Me.colSalida.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Salidas", "(S) {0: #,#0.00}")})
        Me.colSalida.Visible = True
        Me.colSalida.VisibleIndex = 3
        '
        'colSaldo
        '
        Me.colSaldo.Caption = "Saldo U."
        Me.colSaldo.DisplayFormat.FormatString = "#,0.00##"
        Me.colSaldo.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSaldo.FieldName = "saldo"
        Me.colSaldo.GroupFormat.FormatString = "#,0.00##"
        Me.colSaldo.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSaldo.Name = "colSaldo"
        Me.colSaldo.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "campo_calculado", "(I-S) {0: #,#0.00}")})
        Me.colSaldo.Visible = True
        Me.colSaldo.VisibleIndex = 4
        '
        'ColCostoCompraUnitario
        '
        Me.ColCostoCompraUnitario.Caption = "Costo Unit. Compra"
        Me.ColCostoCompraUnitario.DisplayFormat.FormatString = "#,0.00######"
        Me.ColCostoCompraUnitario.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColCostoCompraUnitario.FieldName = "COSTO_COMPRA_UNITARIO"
        Me.ColCostoCompraUnitario.GroupFormat.FormatString = "#,0.00######"
        Me.ColCostoCompraUnitario.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColCostoCompraUnitario.Name = "ColCostoCompraUnitario"
        Me.ColCostoCompraUnitario.Visible = True
        Me.ColCostoCompraUnitario.VisibleIndex = 5
        '
        'colPrecioPromedio
        '
        Me.colPrecioPromedio.Caption = "Costo Unit. Prom."
        Me.colPrecioPromedio.DisplayFormat.FormatString = "#,0.00######"
        Me.colPrecioPromedio.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrecioPromedio.FieldName = "precio_promedio"
        Me.colPrecioPromedio.GroupFormat.FormatString = "#,0.00######"
        Me.colPrecioPromedio.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrecioPromedio.Name = "colPrecioPromedio"
        Me.colPrecioPromedio.Visible = True
        Me.colPrecioPromedio.VisibleIndex = 6
        '
        'colCostoTotalIngreso
        '
        Me.colCostoTotalIngreso.Caption = "Costo Total Ing."
        Me.colCostoTotalIngreso.DisplayFormat.FormatString = "#,0.00######"
        Me.colCostoTotalIngreso.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCostoTotalIngreso.FieldName = "cIngresos"
        Me.colCostoTotalIngreso.GroupFormat.FormatString = "#,0.00######"
        Me.colCostoTotalIngreso.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCostoTotalIngreso.Name = "colCostoTotalIngreso"
        Me.colCostoTotalIngreso.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cIngresos", "{0:#,0.00}")})
        Me.colCostoTotalIngreso.Visible = True
        Me.colCostoTotalIngreso.VisibleIndex = 7
        '
        'ColCostoTotalSalida
        '
        Me.ColCostoTotalSalida.Caption = "Costo Total Sal."
        Me.ColCostoTotalSalida.DisplayFormat.FormatString = "#,0.00######"
        Me.ColCostoTotalSalida.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColCostoTotalSalida.FieldName = "cSalidas"
        Me.ColCostoTotalSalida.GroupFormat.FormatString = "#,0.00######"
        Me.ColCostoTotalSalida.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColCostoTotalSalida.Name = "ColCostoTotalSalida"
        Me.ColCostoTotalSalida.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cSalidas", "{0:#,0.00}")})
        Me.ColCostoTotalSalida.Visible = True
        Me.ColCostoTotalSalida.VisibleIndex = 8
        '
        'ColSaldoCostoTotal
        '
        Me.ColSaldoCostoTotal.Caption = "Saldo Costo Total"
        Me.ColSaldoCostoTotal.DisplayFormat.FormatString = "#,0.00######"
        Me.ColSaldoCostoTotal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColSaldoCostoTotal.FieldName = "Costo"
        Me.ColSaldoCostoTotal.GroupFormat.FormatString = "#,0.00######"
        Me.ColSaldoCostoTotal.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColSaldoCostoTotal.Name = "ColSaldoCostoTotal"
        Me.ColSaldoCostoTotal.Visible = True
        Me.ColSaldoCostoTotal.VisibleIndex = 9
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Doc. Almacén"
        Me.GridColumn11.FieldName = "guia"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 10
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Código"
        Me.GridColumn12.FieldName = "Codigo"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 11
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Descripción"
        Me.GridColumn13.FieldName = "Producto"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 12
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Almacén"
        Me.GridColumn14.FieldName = "almacen"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 13
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Nro OC"
        Me.GridColumn15.FieldName = "OC"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 14
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "OT Producción"
        Me.GridColumn16.FieldName = "OT"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 15
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Nº Pedido"
        Me.GridColumn17.FieldName = "pedido"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 16
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Doc. Venta"
        Me.GridColumn18.FieldName = "DocVenta"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 17
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "Orden Compra"
        Me.GridColumn19.FieldName = "dococ"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 18
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "Nº Importacion"
        Me.GridColumn20.FieldName = "impo"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 19
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "Doc. Ing."
        Me.GridColumn21.FieldName = "docentrada"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 20
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "Cambio Código"
        Me.GridColumn22.FieldName = "Conversion"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 21
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "Transferencia"
        Me.GridColumn23.FieldName = "AlmTrans"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 22
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "Alm. Origen"
        Me.GridColumn24.FieldName = "AlmOrigen"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 23
        '
        'GridColumn25
        '
        Me.GridColumn25.Caption = "Doc. Origen"
        Me.GridColumn25.FieldName = "DocOrigen"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.Visible = True
        Me.GridColumn25.VisibleIndex = 24
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "Razon Social"
        Me.GridColumn26.FieldName = "razon_social"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.Visible = True
        Me.GridColumn26.VisibleIndex = 25
        '
        'GridColumn27
        '
        Me.GridColumn27.Caption = "Glosa"
        Me.GridColumn27.FieldName = "glosa"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.Visible = True
        Me.GridColumn27.VisibleIndex = 26
        '
        'GridColumn28
        '
        Me.GridColumn28.Caption = "Doc. Referencia"
        Me.GridColumn28.FieldName = "DocTributo"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.Visible = True
        Me.GridColumn28.VisibleIndex = 27
        '
        'GridColumn29
        '
        Me.GridColumn29.Caption = "campo_calculado"
        Me.GridColumn29.DisplayFormat.FormatString = "n"
        Me.GridColumn29.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn29.FieldName = "campo_calculado"
        Me.GridColumn29.GroupFormat.FormatString = "n"
        Me.GridColumn29.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn29.Name = "GridColumn29"
        '
        'colCajasIngreso
        '
        Me.colCajasIngreso.Caption = "Cajas Ing."
        Me.colCajasIngreso.FieldName = "cajas_ingreso"
        Me.colCajasIngreso.Name = "colCajasIngreso"
        '
        'colBotellasIngreso
        '
        Me.colBotellasIngreso.Caption = "Botellas Ing."
        Me.colBotellasIngreso.FieldName = "botellas_ingreso"
        Me.colBotellasIngreso.Name = "colBotellasIngreso"
        '
        'colCajasSalida
        '
        Me.colCajasSalida.Caption = "Cajas Sal."
        Me.colCajasSalida.FieldName = "cajas_salida"
        Me.colCajasSalida.Name = "colCajasSalida"
        '
        'colBotellasSalida
        '
        Me.colBotellasSalida.Caption = "Botellas Sal."
        Me.colBotellasSalida.FieldName = "botellas_salida"
        Me.colBotellasSalida.Name = "colBotellasSalida"
        '
        'ColCajasSaldo
        '
        Me.ColCajasSaldo.Caption = "Saldo Cajas"
        Me.ColCajasSaldo.FieldName = "cajas_saldo"
        Me.ColCajasSaldo.Name = "ColCajasSaldo"
        '
        'ColBotellasSaldo
        '
        Me.ColBotellasSaldo.Caption = "Saldo Botellas"
        Me.ColBotellasSaldo.FieldName = "botellas_saldo"
        Me.ColBotellasSaldo.Name = "ColBotellasSaldo"
        '
        'colOD
        '
        Me.colOD.Caption = "OD"
        Me.colOD.FieldName = "iddistribucion"
        Me.colOD.Name = "colOD"
        '
        'colVendedor
        '
        Me.colVendedor.Caption = "Vendedor"
        Me.colVendedor.FieldName = "vendedor"
        Me.colVendedor.Name = "colVendedor"
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'BackgroundWorker2
        '
        Me.BackgroundWorker2.WorkerSupportsCancellation = True
        '
        'KardexProducto
        '
        Me.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(1202, 590)
        Me.Controls.Add(Me.gcKardex)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.SkinName = "Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "KardexProducto"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kardex por Producto"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbMoneda.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaFin.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaFin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaInicio.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbAlmacen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.gcKardex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvKardex, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents RepositoryItemRichTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit
    Friend WithEvents lbFPV As DevExpress.XtraBars.BarStaticItem
    Private WithEvents DigitalBackgroundLayerComponent1 As DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents cmdSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnActualizar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents cbMoneda As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deFechaFin As DevExpress.XtraEditors.DateEdit
    Friend WithEvents deFechaInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gcKardex As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvKardex As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIngreso As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSalida As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSaldo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColCostoCompraUnitario As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrecioPromedio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostoTotalIngreso As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColCostoTotalSalida As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColSaldoCostoTotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnReclacular As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents cbAlmacen As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BackgroundWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemMarqueeProgressBar2 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents btnExportar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents busProducto As UC_Buscador_Nuevo
    Friend WithEvents GridColumn29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCajasIngreso As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBotellasIngreso As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCajasSalida As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBotellasSalida As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColCajasSaldo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColBotellasSaldo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnBuscar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnVerDocumento As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents colOD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVendedor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarLargeButtonItem1 As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnCostos As DevExpress.XtraBars.BarLargeButtonItem
End Class
