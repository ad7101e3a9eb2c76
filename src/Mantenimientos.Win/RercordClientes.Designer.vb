<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RercordClientes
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RercordClientes))
        Me.cboVendedor = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnActualizar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnExportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnImprimir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarLargeButtonItem1 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.rgTipoReporte = New DevExpress.XtraEditors.RadioGroup()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.deHasta = New DevExpress.XtraEditors.DateEdit()
        Me.deDesde = New DevExpress.XtraEditors.DateEdit()
        Me.btnBuscar = New DevExpress.XtraEditors.SimpleButton()
        Me.gvComisiones = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colComision = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFactor = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImporteContado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colUnidadesContado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colCajasCredito = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBotellasCredito = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImporteCredito = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colUnidadesCredito = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colPromoCajas = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPromoBotellas = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImportePromocion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colUnidadesPromocion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand5 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colTotalCajas = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTotalBotellas = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImporteTotal = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPorcVenta = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTotalUnidades = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gcComisiones = New DevExpress.XtraGrid.GridControl()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.rgTipoReporte.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deHasta.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deHasta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDesde.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDesde.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvComisiones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcComisiones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cboVendedor
        '
        Me.cboVendedor.Agregar = False
        Me.cboVendedor.CargarTodo = True
        Me.cboVendedor.Codigo = Nothing
        Me.cboVendedor.Descripcion = Nothing
        Me.cboVendedor.Editar = False
        Me.cboVendedor.Filtro = "tipo_persona=1"
        Me.cboVendedor.Flag_Masivo = False
        Me.cboVendedor.Flag_Sede_Central = False
        Me.cboVendedor.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboVendedor.Location = New System.Drawing.Point(383, 7)
        Me.cboVendedor.Modulo = TelviZo.BusinessEntities.General.eModulo.Principal
        Me.cboVendedor.Mostrar_Codigo = False
        Me.cboVendedor.Name = "cboVendedor"
        Me.cboVendedor.Siguiente_Control = True
        Me.cboVendedor.Size = New System.Drawing.Size(300, 23)
        Me.cboVendedor.TabIndex = 0
        Me.cboVendedor.Tabla = Nothing
        Me.cboVendedor.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Vendedor
        Me.cboVendedor.VerRegistro = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl1.Location = New System.Drawing.Point(313, 10)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(67, 16)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Vendedor : "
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnActualizar, Me.btnSalir, Me.btnExportar, Me.BarLargeButtonItem1, Me.btnImprimir})
        Me.BarManager1.MaxItemId = 7
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar3
        '
        Me.Bar3.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Bar3.Appearance.Options.UseFont = True
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnActualizar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImprimir, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnActualizar
        '
        Me.btnActualizar.Caption = "Actualizar [F5]"
        Me.btnActualizar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnActualizar.Id = 0
        Me.btnActualizar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.btnActualizar.LargeGlyph = My.Resources.Resources.refresh
        Me.btnActualizar.Name = "btnActualizar"
        '
        'btnExportar
        '
        Me.btnExportar.Caption = "Exportar"
        Me.btnExportar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnExportar.Id = 3
        Me.btnExportar.LargeGlyph = My.Resources.Resources.excel_24
        Me.btnExportar.Name = "btnExportar"
        '
        'btnImprimir
        '
        Me.btnImprimir.Caption = "Imprimir"
        Me.btnImprimir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnImprimir.Id = 6
        Me.btnImprimir.LargeGlyph = My.Resources.Resources.printer
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Far
        Me.btnSalir.Caption = "Salir"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnSalir.Id = 2
        Me.btnSalir.LargeGlyph = My.Resources.Resources._next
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
        Me.barDockControlTop.Size = New System.Drawing.Size(1370, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 386)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1370, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 386)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1370, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 386)
        '
        'BarLargeButtonItem1
        '
        Me.BarLargeButtonItem1.Caption = "Imprimir"
        Me.BarLargeButtonItem1.Id = 5
        Me.BarLargeButtonItem1.Name = "BarLargeButtonItem1"
        '
        'BackgroundWorker1
        '
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl1.Controls.Add(Me.rgTipoReporte)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.deHasta)
        Me.GroupControl1.Controls.Add(Me.deDesde)
        Me.GroupControl1.Controls.Add(Me.btnBuscar)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.cboVendedor)
        Me.GroupControl1.Location = New System.Drawing.Point(0, 1)
        Me.GroupControl1.LookAndFeel.SkinName = "Blue"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(1370, 33)
        Me.GroupControl1.TabIndex = 234
        Me.GroupControl1.Text = "GroupControl1"
        '
        'rgTipoReporte
        '
        Me.rgTipoReporte.EditValue = "1"
        Me.rgTipoReporte.Location = New System.Drawing.Point(750, 5)
        Me.rgTipoReporte.MenuManager = Me.BarManager1
        Me.rgTipoReporte.Name = "rgTipoReporte"
        Me.rgTipoReporte.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgTipoReporte.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.rgTipoReporte.Properties.Appearance.Options.UseBackColor = True
        Me.rgTipoReporte.Properties.Appearance.Options.UseFont = True
        Me.rgTipoReporte.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgTipoReporte.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("1", "Por Importe"), New DevExpress.XtraEditors.Controls.RadioGroupItem("2", "Por Unidades")})
        Me.rgTipoReporte.Size = New System.Drawing.Size(225, 25)
        Me.rgTipoReporte.TabIndex = 230
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Location = New System.Drawing.Point(166, 11)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(39, 15)
        Me.LabelControl2.TabIndex = 229
        Me.LabelControl2.Text = "Hasta :"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Location = New System.Drawing.Point(17, 11)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(43, 15)
        Me.LabelControl3.TabIndex = 228
        Me.LabelControl3.Text = "Desde :"
        '
        'deHasta
        '
        Me.deHasta.EditValue = Nothing
        Me.deHasta.EnterMoveNextControl = True
        Me.deHasta.Location = New System.Drawing.Point(209, 8)
        Me.deHasta.Margin = New System.Windows.Forms.Padding(2)
        Me.deHasta.Name = "deHasta"
        Me.deHasta.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deHasta.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deHasta.Properties.Appearance.Options.UseFont = True
        Me.deHasta.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deHasta.Properties.AppearanceDisabled.Options.UseFont = True
        Me.deHasta.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deHasta.Properties.AppearanceDropDown.Options.UseFont = True
        Me.deHasta.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deHasta.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.deHasta.Properties.AppearanceDropDownHeaderHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deHasta.Properties.AppearanceDropDownHeaderHighlight.Options.UseFont = True
        Me.deHasta.Properties.AppearanceDropDownHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deHasta.Properties.AppearanceDropDownHighlight.Options.UseFont = True
        Me.deHasta.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deHasta.Properties.AppearanceFocused.Options.UseFont = True
        Me.deHasta.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deHasta.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.deHasta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deHasta.Properties.LookAndFeel.SkinName = "Blue"
        Me.deHasta.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deHasta.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        Me.deHasta.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.deHasta.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deHasta.Size = New System.Drawing.Size(90, 21)
        Me.deHasta.TabIndex = 2
        '
        'deDesde
        '
        Me.deDesde.EditValue = Nothing
        Me.deDesde.EnterMoveNextControl = True
        Me.deDesde.Location = New System.Drawing.Point(64, 8)
        Me.deDesde.Margin = New System.Windows.Forms.Padding(2)
        Me.deDesde.Name = "deDesde"
        Me.deDesde.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deDesde.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deDesde.Properties.Appearance.Options.UseFont = True
        Me.deDesde.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deDesde.Properties.AppearanceDisabled.Options.UseFont = True
        Me.deDesde.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deDesde.Properties.AppearanceDropDown.Options.UseFont = True
        Me.deDesde.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deDesde.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.deDesde.Properties.AppearanceDropDownHeaderHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deDesde.Properties.AppearanceDropDownHeaderHighlight.Options.UseFont = True
        Me.deDesde.Properties.AppearanceDropDownHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deDesde.Properties.AppearanceDropDownHighlight.Options.UseFont = True
        Me.deDesde.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deDesde.Properties.AppearanceFocused.Options.UseFont = True
        Me.deDesde.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deDesde.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.deDesde.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDesde.Properties.LookAndFeel.SkinName = "Blue"
        Me.deDesde.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deDesde.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        Me.deDesde.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.deDesde.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDesde.Size = New System.Drawing.Size(90, 21)
        Me.deDesde.TabIndex = 1
        '
        'btnBuscar
        '
        Me.btnBuscar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnBuscar.Appearance.Options.UseFont = True
        Me.btnBuscar.Image = CType(resources.GetObject("btnBuscar.Image"), System.Drawing.Image)
        Me.btnBuscar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnBuscar.Location = New System.Drawing.Point(692, 0)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(33, 33)
        Me.btnBuscar.TabIndex = 3
        '
        'gvComisiones
        '
        Me.gvComisiones.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvComisiones.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvComisiones.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvComisiones.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvComisiones.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand1, Me.GridBand2, Me.GridBand3, Me.GridBand4, Me.GridBand5})
        Me.gvComisiones.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn4, Me.GridColumn5, Me.GridColumn7, Me.colPromoCajas, Me.colPromoBotellas, Me.colTotalCajas, Me.colTotalBotellas, Me.colCajasCredito, Me.colBotellasCredito, Me.colImporteContado, Me.colImportePromocion, Me.colImporteCredito, Me.colImporteTotal, Me.colComision, Me.colFactor, Me.colUnidadesContado, Me.colUnidadesCredito, Me.colUnidadesPromocion, Me.colTotalUnidades, Me.colPorcVenta})
        Me.gvComisiones.GridControl = Me.gcComisiones
        Me.gvComisiones.Name = "gvComisiones"
        Me.gvComisiones.OptionsBehavior.Editable = False
        Me.gvComisiones.OptionsView.ColumnAutoWidth = False
        Me.gvComisiones.OptionsView.ShowFooter = True
        Me.gvComisiones.OptionsView.ShowGroupPanel = False
        '
        'GridBand1
        '
        Me.GridBand1.Columns.Add(Me.GridColumn1)
        Me.GridBand1.Columns.Add(Me.GridColumn2)
        Me.GridBand1.Columns.Add(Me.GridColumn7)
        Me.GridBand1.Columns.Add(Me.colComision)
        Me.GridBand1.Columns.Add(Me.colFactor)
        Me.GridBand1.Name = "GridBand1"
        Me.GridBand1.Width = 300
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Código"
        Me.GridColumn1.FieldName = "codigo_producto"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Producto"
        Me.GridColumn2.FieldName = "producto"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "U.M."
        Me.GridColumn7.FieldName = "unidad_medida"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        '
        'colComision
        '
        Me.colComision.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.colComision.AppearanceCell.Options.UseBackColor = True
        Me.colComision.Caption = "Valor Comisión"
        Me.colComision.FieldName = "comision"
        Me.colComision.Name = "colComision"
        Me.colComision.Visible = True
        '
        'colFactor
        '
        Me.colFactor.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.colFactor.AppearanceCell.Options.UseBackColor = True
        Me.colFactor.Caption = "Factor"
        Me.colFactor.FieldName = "factor"
        Me.colFactor.Name = "colFactor"
        '
        'GridBand2
        '
        Me.GridBand2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridBand2.AppearanceHeader.Options.UseFont = True
        Me.GridBand2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBand2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridBand2.Caption = "CONTADO"
        Me.GridBand2.Columns.Add(Me.GridColumn4)
        Me.GridBand2.Columns.Add(Me.GridColumn5)
        Me.GridBand2.Columns.Add(Me.colImporteContado)
        Me.GridBand2.Columns.Add(Me.colUnidadesContado)
        Me.GridBand2.Name = "GridBand2"
        Me.GridBand2.Width = 225
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Cajas"
        Me.GridColumn4.FieldName = "contado_cajas"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "contado_cajas", " {0: ####}")})
        Me.GridColumn4.Visible = True
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Botellas"
        Me.GridColumn5.FieldName = "contado_botellas"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "contado_botellas", " {0: ####}")})
        Me.GridColumn5.Visible = True
        '
        'colImporteContado
        '
        Me.colImporteContado.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.colImporteContado.AppearanceCell.Options.UseBackColor = True
        Me.colImporteContado.Caption = "Importe"
        Me.colImporteContado.DisplayFormat.FormatString = "n2"
        Me.colImporteContado.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colImporteContado.FieldName = "importe_contado"
        Me.colImporteContado.Name = "colImporteContado"
        Me.colImporteContado.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_contado", " {0: #,#.00}")})
        Me.colImporteContado.Visible = True
        '
        'colUnidadesContado
        '
        Me.colUnidadesContado.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.colUnidadesContado.AppearanceCell.Options.UseBackColor = True
        Me.colUnidadesContado.Caption = "Unid. Conver."
        Me.colUnidadesContado.DisplayFormat.FormatString = "n"
        Me.colUnidadesContado.FieldName = "unidades_contado"
        Me.colUnidadesContado.Name = "colUnidadesContado"
        Me.colUnidadesContado.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "unidades_contado", " {0: 0,0.00}")})
        '
        'GridBand3
        '
        Me.GridBand3.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridBand3.AppearanceHeader.Options.UseFont = True
        Me.GridBand3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBand3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridBand3.Caption = "CREDITO"
        Me.GridBand3.Columns.Add(Me.colCajasCredito)
        Me.GridBand3.Columns.Add(Me.colBotellasCredito)
        Me.GridBand3.Columns.Add(Me.colImporteCredito)
        Me.GridBand3.Columns.Add(Me.colUnidadesCredito)
        Me.GridBand3.Name = "GridBand3"
        Me.GridBand3.Width = 231
        '
        'colCajasCredito
        '
        Me.colCajasCredito.Caption = "Cajas"
        Me.colCajasCredito.FieldName = "credito_cajas"
        Me.colCajasCredito.Name = "colCajasCredito"
        Me.colCajasCredito.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "credito_cajas", " {0: ####}")})
        Me.colCajasCredito.Visible = True
        Me.colCajasCredito.Width = 58
        '
        'colBotellasCredito
        '
        Me.colBotellasCredito.Caption = "Botellas"
        Me.colBotellasCredito.FieldName = "credito_botellas"
        Me.colBotellasCredito.Name = "colBotellasCredito"
        Me.colBotellasCredito.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "credito_botellas", " {0: ####}")})
        Me.colBotellasCredito.Visible = True
        Me.colBotellasCredito.Width = 98
        '
        'colImporteCredito
        '
        Me.colImporteCredito.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.colImporteCredito.AppearanceCell.Options.UseBackColor = True
        Me.colImporteCredito.Caption = "Importe"
        Me.colImporteCredito.DisplayFormat.FormatString = "n2"
        Me.colImporteCredito.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colImporteCredito.FieldName = "importe_credito"
        Me.colImporteCredito.Name = "colImporteCredito"
        Me.colImporteCredito.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_credito", " {0: #,#.00}")})
        Me.colImporteCredito.Visible = True
        '
        'colUnidadesCredito
        '
        Me.colUnidadesCredito.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.colUnidadesCredito.AppearanceCell.Options.UseBackColor = True
        Me.colUnidadesCredito.Caption = "Unid. Conver."
        Me.colUnidadesCredito.DisplayFormat.FormatString = "n"
        Me.colUnidadesCredito.FieldName = "unidades_credito"
        Me.colUnidadesCredito.Name = "colUnidadesCredito"
        Me.colUnidadesCredito.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "unidades_credito", " {0: 0,0.00}")})
        '
        'GridBand4
        '
        Me.GridBand4.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridBand4.AppearanceHeader.Options.UseFont = True
        Me.GridBand4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBand4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridBand4.Caption = "PROMO"
        Me.GridBand4.Columns.Add(Me.colPromoCajas)
        Me.GridBand4.Columns.Add(Me.colPromoBotellas)
        Me.GridBand4.Columns.Add(Me.colImportePromocion)
        Me.GridBand4.Columns.Add(Me.colUnidadesPromocion)
        Me.GridBand4.Name = "GridBand4"
        Me.GridBand4.Width = 264
        '
        'colPromoCajas
        '
        Me.colPromoCajas.Caption = "Cajas"
        Me.colPromoCajas.FieldName = "promocion_cajas"
        Me.colPromoCajas.Name = "colPromoCajas"
        Me.colPromoCajas.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "promocion_cajas", " {0: ####}")})
        Me.colPromoCajas.Visible = True
        Me.colPromoCajas.Width = 96
        '
        'colPromoBotellas
        '
        Me.colPromoBotellas.Caption = "Botellas"
        Me.colPromoBotellas.FieldName = "promocion_botellas"
        Me.colPromoBotellas.Name = "colPromoBotellas"
        Me.colPromoBotellas.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "promocion_botellas", " {0: ####}")})
        Me.colPromoBotellas.Visible = True
        Me.colPromoBotellas.Width = 93
        '
        'colImportePromocion
        '
        Me.colImportePromocion.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.colImportePromocion.AppearanceCell.Options.UseBackColor = True
        Me.colImportePromocion.Caption = "Importe"
        Me.colImportePromocion.DisplayFormat.FormatString = "n2"
        Me.colImportePromocion.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colImportePromocion.FieldName = "importe_promocion"
        Me.colImportePromocion.Name = "colImportePromocion"
        Me.colImportePromocion.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_promocion", " {0: #,#.00}")})
        Me.colImportePromocion.Visible = True
        '
        'colUnidadesPromocion
        '
        Me.colUnidadesPromocion.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.colUnidadesPromocion.AppearanceCell.Options.UseBackColor = True
        Me.colUnidadesPromocion.Caption = "Unid. Conver."
        Me.colUnidadesPromocion.DisplayFormat.FormatString = "n"
        Me.colUnidadesPromocion.FieldName = "unidades_promocion"
        Me.colUnidadesPromocion.Name = "colUnidadesPromocion"
        Me.colUnidadesPromocion.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "unidades_promocion", " {0: 0,0.00}")})
        '
        'GridBand5
        '
        Me.GridBand5.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridBand5.AppearanceHeader.Options.UseFont = True
        Me.GridBand5.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBand5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridBand5.Caption = "TOTAL"
        Me.GridBand5.Columns.Add(Me.colTotalCajas)
        Me.GridBand5.Columns.Add(Me.colTotalBotellas)
        Me.GridBand5.Columns.Add(Me.colImporteTotal)
        Me.GridBand5.Columns.Add(Me.colPorcVenta)
        Me.GridBand5.Columns.Add(Me.colTotalUnidades)
        Me.GridBand5.Name = "GridBand5"
        Me.GridBand5.Width = 225
        '
        'colTotalCajas
        '
        Me.colTotalCajas.Caption = "Cajas"
        Me.colTotalCajas.FieldName = "total_cajas"
        Me.colTotalCajas.Name = "colTotalCajas"
        Me.colTotalCajas.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "total_cajas", " {0: ####}")})
        Me.colTotalCajas.Visible = True
        '
        'colTotalBotellas
        '
        Me.colTotalBotellas.Caption = "Botellas"
        Me.colTotalBotellas.FieldName = "total_botellas"
        Me.colTotalBotellas.Name = "colTotalBotellas"
        Me.colTotalBotellas.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "total_botellas", " {0: ####}")})
        Me.colTotalBotellas.Visible = True
        '
        'colImporteTotal
        '
        Me.colImporteTotal.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.colImporteTotal.AppearanceCell.Options.UseBackColor = True
        Me.colImporteTotal.Caption = "Importe"
        Me.colImporteTotal.DisplayFormat.FormatString = "n2"
        Me.colImporteTotal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colImporteTotal.FieldName = "importe_total"
        Me.colImporteTotal.Name = "colImporteTotal"
        Me.colImporteTotal.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_total", " {0: #,#.00}")})
        Me.colImporteTotal.Visible = True
        '
        'colPorcVenta
        '
        Me.colPorcVenta.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.colPorcVenta.AppearanceCell.Options.UseBackColor = True
        Me.colPorcVenta.Caption = "% de Venta"
        Me.colPorcVenta.DisplayFormat.FormatString = "n"
        Me.colPorcVenta.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPorcVenta.FieldName = "porc_venta"
        Me.colPorcVenta.Name = "colPorcVenta"
        Me.colPorcVenta.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "porc_venta", " {0: 0,0.00}")})
        '
        'colTotalUnidades
        '
        Me.colTotalUnidades.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.colTotalUnidades.AppearanceCell.Options.UseBackColor = True
        Me.colTotalUnidades.Caption = "Total Unid. Conver."
        Me.colTotalUnidades.DisplayFormat.FormatString = "n"
        Me.colTotalUnidades.FieldName = "unidades_total"
        Me.colTotalUnidades.Name = "colTotalUnidades"
        Me.colTotalUnidades.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "unidades_total", " {0: 0,0.00}")})
        '
        'gcComisiones
        '
        Me.gcComisiones.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gcComisiones.Location = New System.Drawing.Point(0, 35)
        Me.gcComisiones.LookAndFeel.SkinName = "Blue"
        Me.gcComisiones.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcComisiones.MainView = Me.gvComisiones
        Me.gcComisiones.Name = "gcComisiones"
        Me.gcComisiones.Size = New System.Drawing.Size(1370, 352)
        Me.gcComisiones.TabIndex = 2
        Me.gcComisiones.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvComisiones})
        '
        'RercordClientes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1370, 420)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.gcComisiones)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "RercordClientes"
        Me.Text = "Record de Cliente"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.rgTipoReporte.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deHasta.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deHasta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDesde.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDesde.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvComisiones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcComisiones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cboVendedor As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents btnActualizar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deHasta As DevExpress.XtraEditors.DateEdit
    Friend WithEvents deDesde As DevExpress.XtraEditors.DateEdit
    Friend WithEvents btnBuscar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExportar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents gcComisiones As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvComisiones As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImporteContado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCajasCredito As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBotellasCredito As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImporteCredito As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPromoCajas As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPromoBotellas As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImportePromocion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTotalCajas As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTotalBotellas As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImporteTotal As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colComision As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents btnImprimir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarLargeButtonItem1 As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents rgTipoReporte As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents colFactor As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colUnidadesContado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colUnidadesCredito As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colUnidadesPromocion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTotalUnidades As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPorcVenta As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand5 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
End Class
