Imports Utilitarios
Partial Class PedidosEdit
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Me.colCodigo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkInafecto = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.cbEmpresas = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.cboOferta = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnAgregar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnEliminar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnExportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnGuardar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnLiquidar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnCobranza = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnImprimir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.txtOrdenCliente = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.cbAlmacen = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblAlmacen = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.cbFormaPago = New DevExpress.XtraEditors.LookUpEdit()
        Me.Proveedor = New DevExpress.XtraEditors.LabelControl()
        Me.cboAuxiliar = New UC_Buscador_Nuevo()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.deFechaInicio = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtObs = New DevExpress.XtraEditors.TextEdit()
        Me.gcPedido = New DevExpress.XtraGrid.GridControl()
        Me.gvPedido = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmpresa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStock = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.cboLocalCliente = New DevExpress.XtraEditors.LookUpEdit()
        Me.txtImporteNeto = New DevExpress.XtraEditors.TextEdit()
        Me.txtImporteImpuesto = New DevExpress.XtraEditors.TextEdit()
        Me.txtImporteDescuento = New DevExpress.XtraEditors.TextEdit()
        Me.txtImporteTotal = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.deFechaFin = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDescuentoGlobal = New DevExpress.XtraEditors.TextEdit()
        Me.cbMoneda = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.btnCliente = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.cboVendedor = New UC_Buscador_Nuevo()
        Me.chIncluyeIGV = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.cboCajero = New UC_Buscador_Nuevo()
        Me.txtTipoCambio = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.cboUbigeo = New UC_Buscador_Nuevo()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDirEntrega = New DevExpress.XtraEditors.TextEdit()
        Me.cboAgencia = New UC_Buscador_Nuevo()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.cbPedidoTipo = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.cboTRF = New DevExpress.XtraEditors.LookUpEdit()
        Me.chCanjeLetras = New DevExpress.XtraEditors.CheckEdit()
        Me.cboAgencia2 = New UC_Buscador_Nuevo()
        Me.GridSplitContainer1 = New DevExpress.XtraGrid.GridSplitContainer()
        Me.cboAgencia3 = New DevExpress.XtraEditors.LookUpEdit()
        Me.rgCliente = New DevExpress.XtraEditors.RadioGroup()
        Me.rgComprador = New DevExpress.XtraEditors.RadioGroup()
        Dim TextEdit1 As DevExpress.XtraEditors.TextEdit = New DevExpress.XtraEditors.TextEdit()
        CType(TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkInafecto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbEmpresas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOferta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOrdenCliente.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbAlmacen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbFormaPago.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObs.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcPedido, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvPedido, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboLocalCliente.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImporteNeto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImporteImpuesto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImporteDescuento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImporteTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaFin.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaFin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescuentoGlobal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbMoneda.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chIncluyeIGV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTipoCambio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDirEntrega.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbPedidoTipo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTRF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chCanjeLetras.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridSplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GridSplitContainer1.SuspendLayout()
        CType(Me.cboAgencia3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgCliente.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgComprador.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'TextEdit1
        TextEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        TextEdit1.EditValue = ""
        TextEdit1.Location = New System.Drawing.Point(249, 461)
        TextEdit1.Name = "txtInafecto"
        TextEdit1.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextEdit1.Properties.Appearance.Options.UseBackColor = True
        TextEdit1.Properties.Appearance.Options.UseFont = True
        TextEdit1.Properties.Appearance.Options.UseTextOptions = True
        TextEdit1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        TextEdit1.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TextEdit1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextEdit1.Properties.AppearanceReadOnly.Options.UseBackColor = True
        TextEdit1.Properties.AppearanceReadOnly.Options.UseFont = True
        TextEdit1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        TextEdit1.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        TextEdit1.Properties.CharacterCasing = CharacterCasing.Upper
        TextEdit1.Properties.DisplayFormat.FormatString = "n"
        TextEdit1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        TextEdit1.Properties.EditFormat.FormatString = "n"
        TextEdit1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        TextEdit1.Properties.LookAndFeel.SkinName = "Black"
        TextEdit1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        TextEdit1.Properties.Mask.EditMask = "n"
        TextEdit1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        TextEdit1.Properties.Mask.UseMaskAsDisplayFormat = True
        TextEdit1.Properties.MaxLength = 20
        TextEdit1.Size = New System.Drawing.Size(100, 22)
        TextEdit1.TabIndex = 2357
        TextEdit1.TabStop = False
        'colCodigo
        Me.colCodigo.AppearanceCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.colCodigo.AppearanceCell.Options.UseBackColor = True
        Me.colCodigo.Caption = "Código"
        Me.colCodigo.FieldName = "codigo_producto"
        Me.colCodigo.Name = "colCodigo"
        Me.colCodigo.OptionsColumn.AllowEdit = False
        Me.colCodigo.Visible = True
        Me.colCodigo.VisibleIndex = 0
        'chkInafecto
        Me.chkInafecto.AutoHeight = False
        Me.chkInafecto.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkInafecto.Name = "chkInafecto"
        Me.chkInafecto.ValueChecked = "S"
        Me.chkInafecto.ValueUnchecked = "N"
        'cbEmpresas
        Me.cbEmpresas.AutoHeight = False
        Me.cbEmpresas.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbEmpresas.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idempresa", "idempresa", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("empresa", "empresa")})
        Me.cbEmpresas.DisplayMember = "empresa"
        Me.cbEmpresas.Name = "cbEmpresas"
        Me.cbEmpresas.ShowFooter = False
        Me.cbEmpresas.ShowHeader = False
        Me.cbEmpresas.ShowLines = False
        Me.cbEmpresas.ValueMember = "idempresa"
        'cboOferta
        Me.cboOferta.AutoHeight = False
        Me.cboOferta.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOferta.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idoferta", "idoferta", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("oferta", "oferta")})
        Me.cboOferta.DisplayMember = "oferta"
        Me.cboOferta.Name = "cboOferta"
        Me.cboOferta.ShowFooter = False
        Me.cboOferta.ShowHeader = False
        Me.cboOferta.ShowLines = False
        Me.cboOferta.ValueMember = "idoferta"
        'BarManager1
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar3})
        Me.BarManager1.Controller = Me.BarAndDockingController1
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnAgregar, Me.btnEliminar, Me.btnGuardar, Me.btnSalir, Me.btnLiquidar, Me.btnCobranza, Me.btnImprimir, Me.btnExportar})
        Me.BarManager1.MaxItemId = 9
        Me.BarManager1.StatusBar = Me.Bar3
        'Bar3
        Me.Bar3.BarAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.Bar3.BarAppearance.Normal.Options.UseFont = True
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnAgregar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnEliminar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnGuardar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnLiquidar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnCobranza, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImprimir, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        'btnAgregar
        Me.btnAgregar.Caption = "Agregar [F1]"
        Me.btnAgregar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnAgregar.Id = 0
        Me.btnAgregar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F1)
        Me.btnAgregar.LargeGlyph = My.Resources.Resources.add3
        Me.btnAgregar.Name = "btnAgregar"
        'btnEliminar
        Me.btnEliminar.Caption = "Eliminar [F2]"
        Me.btnEliminar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnEliminar.Id = 1
        Me.btnEliminar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F2)
        Me.btnEliminar.LargeGlyph = My.Resources.Resources.block2
        Me.btnEliminar.Name = "btnEliminar"
        'btnExportar
        Me.btnExportar.Caption = "Exportar [F4]"
        Me.btnExportar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnExportar.Id = 8
        Me.btnExportar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F4)
        Me.btnExportar.LargeGlyph = My.Resources.Resources.excel_24
        Me.btnExportar.Name = "btnExportar"
        'btnGuardar
        Me.btnGuardar.Caption = "Guardar [F5]"
        Me.btnGuardar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnGuardar.Id = 2
        Me.btnGuardar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.btnGuardar.LargeGlyph = My.Resources.Resources.accept1
        Me.btnGuardar.Name = "btnGuardar"
        'btnLiquidar
        Me.btnLiquidar.Caption = "Liquidar"
        Me.btnLiquidar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnLiquidar.Id = 4
        Me.btnLiquidar.LargeGlyph = My.Resources.Resources.accept_page2
        Me.btnLiquidar.Name = "btnLiquidar"
        'btnCobranza
        Me.btnCobranza.Caption = "Cobranza"
        Me.btnCobranza.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnCobranza.Id = 6
        Me.btnCobranza.LargeGlyph = My.Resources.Resources.dollar_currency_sign
        Me.btnCobranza.Name = "btnCobranza"
        'btnImprimir
        Me.btnImprimir.Caption = "Imprimir [F6]"
        Me.btnImprimir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnImprimir.Id = 7
        Me.btnImprimir.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F6)
        Me.btnImprimir.LargeGlyph = My.Resources.Resources.printer
        Me.btnImprimir.Name = "btnImprimir"
        'btnSalir
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnSalir.Caption = "Salir"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnSalir.Id = 3
        Me.btnSalir.LargeGlyph = My.Resources.Resources._next
        Me.btnSalir.Name = "btnSalir"
        'BarAndDockingController1
        Me.BarAndDockingController1.LookAndFeel.SkinName = "Black"
        Me.BarAndDockingController1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BarAndDockingController1.PropertiesBar.AllowLinkLighting = False
        Me.BarAndDockingController1.PropertiesBar.DefaultGlyphSize = New System.Drawing.Size(16, 16)
        Me.BarAndDockingController1.PropertiesBar.DefaultLargeGlyphSize = New System.Drawing.Size(32, 32)
        'barDockControlTop
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(1454, 0)
        'barDockControlBottom
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 486)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1454, 34)
        'barDockControlLeft
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 486)
        'barDockControlRight
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1454, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 486)
        'txtOrdenCliente
        Me.txtOrdenCliente.Location = New System.Drawing.Point(1048, 83)
        Me.txtOrdenCliente.MenuManager = Me.BarManager1
        Me.txtOrdenCliente.Name = "txtOrdenCliente"
        Me.txtOrdenCliente.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.txtOrdenCliente.Properties.Appearance.Options.UseFont = True
        Me.txtOrdenCliente.Properties.Mask.EditMask = "f0"
        Me.txtOrdenCliente.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtOrdenCliente.Size = New System.Drawing.Size(130, 20)
        Me.txtOrdenCliente.TabIndex = 2303
        Me.txtOrdenCliente.Visible = False
        'LabelControl2
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Location = New System.Drawing.Point(935, 85)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(111, 16)
        Me.LabelControl2.TabIndex = 2302
        Me.LabelControl2.Text = "Nro Orden Cliente :"
        Me.LabelControl2.Visible = False
        'cbAlmacen
        Me.cbAlmacen.Enabled = False
        Me.cbAlmacen.EnterMoveNextControl = True
        Me.cbAlmacen.Location = New System.Drawing.Point(871, 107)
        Me.cbAlmacen.Name = "cbAlmacen"
        Me.cbAlmacen.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cbAlmacen.Properties.Appearance.Options.UseFont = True
        Me.cbAlmacen.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cbAlmacen.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbAlmacen.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cbAlmacen.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbAlmacen.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cbAlmacen.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.cbAlmacen.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbAlmacen.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idalmacen", "idalmacen", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("almacen", "almacen")})
        Me.cbAlmacen.Properties.DisplayMember = "almacen"
        Me.cbAlmacen.Properties.LookAndFeel.SkinName = "Black"
        Me.cbAlmacen.Properties.NullText = ""
        Me.cbAlmacen.Properties.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.LiveResize
        Me.cbAlmacen.Properties.ShowFooter = False
        Me.cbAlmacen.Properties.ShowHeader = False
        Me.cbAlmacen.Properties.ValidateOnEnterKey = True
        Me.cbAlmacen.Properties.ValueMember = "idalmacen"
        Me.cbAlmacen.Size = New System.Drawing.Size(257, 22)
        Me.cbAlmacen.TabIndex = 2301
        'lblAlmacen
        Me.lblAlmacen.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlmacen.Location = New System.Drawing.Point(809, 110)
        Me.lblAlmacen.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.lblAlmacen.Name = "lblAlmacen"
        Me.lblAlmacen.Size = New System.Drawing.Size(59, 16)
        Me.lblAlmacen.TabIndex = 2300
        Me.lblAlmacen.Text = "Almacén :"
        'LabelControl10
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Location = New System.Drawing.Point(14, 62)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(79, 16)
        Me.LabelControl10.TabIndex = 2299
        Me.LabelControl10.Text = "Forma Pago :"
        'cbFormaPago
        Me.cbFormaPago.EnterMoveNextControl = True
        Me.cbFormaPago.Location = New System.Drawing.Point(95, 59)
        Me.cbFormaPago.Name = "cbFormaPago"
        Me.cbFormaPago.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbFormaPago.Properties.Appearance.Options.UseFont = True
        Me.cbFormaPago.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbFormaPago.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbFormaPago.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbFormaPago.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbFormaPago.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbFormaPago.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.cbFormaPago.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbFormaPago.Properties.AppearanceFocused.Options.UseFont = True
        Me.cbFormaPago.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbFormaPago.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cbFormaPago.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cbFormaPago.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.cbFormaPago.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbFormaPago.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_forpag", "codigo_forpag", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("forma_pago", "forma_pago")})
        Me.cbFormaPago.Properties.DisplayMember = "forma_pago"
        Me.cbFormaPago.Properties.LookAndFeel.SkinName = "Black"
        Me.cbFormaPago.Properties.NullText = ""
        Me.cbFormaPago.Properties.ShowFooter = False
        Me.cbFormaPago.Properties.ShowHeader = False
        Me.cbFormaPago.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cbFormaPago.Properties.ValueMember = "codigo_forpag"
        Me.cbFormaPago.Size = New System.Drawing.Size(321, 22)
        Me.cbFormaPago.TabIndex = 2298
        'Proveedor
        Me.Proveedor.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Proveedor.Location = New System.Drawing.Point(7, 34)
        Me.Proveedor.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.Proveedor.Name = "Proveedor"
        Me.Proveedor.Size = New System.Drawing.Size(85, 16)
        Me.Proveedor.TabIndex = 2297
        Me.Proveedor.Text = "Razón Social :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        'cboAuxiliar
        Me.cboAuxiliar.ActivaLimpiarSinBusqueda = False
        Me.cboAuxiliar.Agregar = False
        Me.cboAuxiliar.CargarTodo = True
        Me.cboAuxiliar.Codigo = Nothing
        Me.cboAuxiliar.Descripcion = Nothing
        Me.cboAuxiliar.Editar = False
        Me.cboAuxiliar.Filtro = ""
        Me.cboAuxiliar.Flag_Masivo = False
        Me.cboAuxiliar.Flag_Sede_Central = False
        Me.cboAuxiliar.Fuente = New System.Drawing.Font("Arial", 9.75!)
        Me.cboAuxiliar.Location = New System.Drawing.Point(95, 32)
        Me.cboAuxiliar.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboAuxiliar.Modulo = TelviZo.BusinessEntities.General.eModulo.Administracion
        Me.cboAuxiliar.Mostrar_Codigo = False
        Me.cboAuxiliar.Name = "cboAuxiliar"
        Me.cboAuxiliar.Siguiente_Control = True
        Me.cboAuxiliar.Size = New System.Drawing.Size(321, 22)
        Me.cboAuxiliar.TabIndex = 2296
        Me.cboAuxiliar.Tabla = Nothing
        Me.cboAuxiliar.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Persona_Empresa
        Me.cboAuxiliar.VerRegistro = False
        'LabelControl1
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(20, 10)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(72, 14)
        Me.LabelControl1.TabIndex = 2294
        Me.LabelControl1.Text = "Fecha Inicio :"
        'deFechaInicio
        Me.deFechaInicio.EditValue = Nothing
        Me.deFechaInicio.Location = New System.Drawing.Point(95, 7)
        Me.deFechaInicio.MenuManager = Me.BarManager1
        Me.deFechaInicio.Name = "deFechaInicio"
        Me.deFechaInicio.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deFechaInicio.Properties.Appearance.Options.UseFont = True
        Me.deFechaInicio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaInicio.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFechaInicio.Properties.LookAndFeel.SkinName = "Black"
        Me.deFechaInicio.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deFechaInicio.Size = New System.Drawing.Size(110, 20)
        Me.deFechaInicio.TabIndex = 2293
        'LabelControl5
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Location = New System.Drawing.Point(14, 109)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(79, 16)
        Me.LabelControl5.TabIndex = 2292
        Me.LabelControl5.Text = "Observación :"
        'txtObs
        Me.txtObs.EditValue = ""
        Me.txtObs.EnterMoveNextControl = True
        Me.txtObs.Location = New System.Drawing.Point(95, 108)
        Me.txtObs.Name = "txtObs"
        Me.txtObs.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObs.Properties.Appearance.Options.UseFont = True
        Me.txtObs.Properties.Appearance.Options.UseTextOptions = True
        Me.txtObs.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtObs.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtObs.Properties.LookAndFeel.SkinName = "Black"
        Me.txtObs.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtObs.Properties.MaxLength = 100
        Me.txtObs.Size = New System.Drawing.Size(702, 20)
        Me.txtObs.TabIndex = 2291
        'gcPedido
        Me.gcPedido.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcPedido.Location = New System.Drawing.Point(0, 0)
        Me.gcPedido.MainView = Me.gvPedido
        Me.gcPedido.MenuManager = Me.BarManager1
        Me.gcPedido.Name = "gcPedido"
        Me.gcPedido.Size = New System.Drawing.Size(1448, 302)
        Me.gcPedido.TabIndex = 2290
        Me.gcPedido.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvPedido})
        'gvPedido
        Me.gvPedido.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvPedido.Appearance.FooterPanel.Options.UseFont = True
        Me.gvPedido.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvPedido.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvPedido.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvPedido.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvPedido.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn2, Me.GridColumn10, Me.GridColumn9, Me.colCodigo, Me.GridColumn15, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn1, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.colEmpresa, Me.GridColumn11, Me.GridColumn13, Me.GridColumn12, Me.GridColumn14, Me.GridColumn16, Me.GridColumn17, Me.colStock, Me.GridColumn18, Me.GridColumn19})
        StyleFormatCondition1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        StyleFormatCondition1.Appearance.Options.UseBackColor = True
        StyleFormatCondition1.ApplyToRow = True
        StyleFormatCondition1.Column = Me.colCodigo
        Me.gvPedido.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition1})
        Me.gvPedido.GridControl = Me.gcPedido
        Me.gvPedido.Name = "gvPedido"
        Me.gvPedido.OptionsView.ColumnAutoWidth = False
        Me.gvPedido.OptionsView.ShowAutoFilterRow = True
        Me.gvPedido.OptionsView.ShowFooter = True
        Me.gvPedido.OptionsView.ShowGroupPanel = False
        'GridColumn2
        Me.GridColumn2.AppearanceCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridColumn2.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn2.Caption = "Sku"
        Me.GridColumn2.FieldName = "sku_cliente"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        'GridColumn10
        Me.GridColumn10.AppearanceCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridColumn10.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn10.Caption = "Descripción"
        Me.GridColumn10.FieldName = "producto"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.AllowEdit = False
        Me.GridColumn10.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "producto", "Total registros: {0:#,##}")})
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 1
        Me.GridColumn10.Width = 98
        'GridColumn9
        Me.GridColumn9.Caption = "Cantidad"
        Me.GridColumn9.DisplayFormat.FormatString = "#,0.00"
        Me.GridColumn9.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn9.FieldName = "cantidad"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.AllowEdit = False
        Me.GridColumn9.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cantidad", "{0:#,#0.00}")})
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 2
        'GridColumn15
        Me.GridColumn15.Caption = "GridColumn15"
        Me.GridColumn15.FieldName = "idsucursal"
        Me.GridColumn15.Name = "GridColumn15"
        'GridColumn3
        Me.GridColumn3.AppearanceCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridColumn3.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn3.Caption = "Precio Unitario"
        Me.GridColumn3.DisplayFormat.FormatString = "#,0.00"
        Me.GridColumn3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn3.FieldName = "precio_unitario"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 3
        Me.GridColumn3.Width = 93
        'GridColumn4
        Me.GridColumn4.AppearanceCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridColumn4.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn4.Caption = "Importe"
        Me.GridColumn4.DisplayFormat.FormatString = "#,0.00"
        Me.GridColumn4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn4.FieldName = "importes"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 7
        'GridColumn5
        Me.GridColumn5.Caption = "Precio Publico"
        Me.GridColumn5.DisplayFormat.FormatString = "#,0.00"
        Me.GridColumn5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn5.FieldName = "precio_publico"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        Me.GridColumn5.Width = 88
        'GridColumn1
        Me.GridColumn1.AppearanceCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridColumn1.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn1.Caption = "Atendido Venta"
        Me.GridColumn1.FieldName = "cantidad_atendida"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cantidad_atendida", "{0:#,#0.00#######}")})
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 12
        Me.GridColumn1.Width = 97
        'GridColumn6
        Me.GridColumn6.Caption = "% Dscto"
        Me.GridColumn6.FieldName = "porcentaje_descuento"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 5
        'GridColumn7
        Me.GridColumn7.Caption = "Descuento"
        Me.GridColumn7.DisplayFormat.FormatString = "#,0.00"
        Me.GridColumn7.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn7.FieldName = "descuento"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 6
        'GridColumn8
        Me.GridColumn8.Caption = "Inafecto"
        Me.GridColumn8.ColumnEdit = Me.chkInafecto
        Me.GridColumn8.FieldName = "flag_inafecto"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 14
        'colEmpresa
        Me.colEmpresa.Caption = "Empresa"
        Me.colEmpresa.ColumnEdit = Me.cbEmpresas
        Me.colEmpresa.FieldName = "idempresa"
        Me.colEmpresa.Name = "colEmpresa"
        'GridColumn11
        Me.GridColumn11.AppearanceCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridColumn11.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn11.Caption = "Atendido Almacén"
        Me.GridColumn11.FieldName = "atendido_almacen"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 13
        Me.GridColumn11.Width = 113
        'GridColumn13
        Me.GridColumn13.Caption = "Oferta"
        Me.GridColumn13.ColumnEdit = Me.cboOferta
        Me.GridColumn13.FieldName = "idoferta"
        Me.GridColumn13.Name = "GridColumn13"
        'GridColumn12
        Me.GridColumn12.Caption = "Título Gratuito"
        Me.GridColumn12.ColumnEdit = Me.chkInafecto
        Me.GridColumn12.FieldName = "flag_titulo"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 10
        Me.GridColumn12.Width = 92
        'GridColumn14
        Me.GridColumn14.Caption = "Obs"
        Me.GridColumn14.FieldName = "obs"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 11
        'GridColumn16
        Me.GridColumn16.Caption = "precio_titulo"
        Me.GridColumn16.FieldName = "precio_titulo"
        Me.GridColumn16.Name = "GridColumn16"
        'GridColumn17
        Me.GridColumn17.Caption = "TRF"
        Me.GridColumn17.FieldName = "trf"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 15
        'colStock
        Me.colStock.Caption = "Stock"
        Me.colStock.FieldName = "StockDisponible"
        Me.colStock.Name = "colStock"
        Me.colStock.Visible = True
        Me.colStock.VisibleIndex = 16
        'GridColumn18
        Me.GridColumn18.Caption = "IGV"
        Me.GridColumn18.DisplayFormat.FormatString = "#,0.00"
        Me.GridColumn18.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn18.FieldName = "IMPORTE_IMPUESTO"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 8
        'GridColumn19
        Me.GridColumn19.Caption = "Total"
        Me.GridColumn19.DisplayFormat.FormatString = "#,0.00"
        Me.GridColumn19.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn19.FieldName = "IMPORTE_TOTAL"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "IMPORTE_TOTAL", "{0:#,0.00}")})
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 9
        'LabelControl3
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Location = New System.Drawing.Point(835, 110)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(83, 16)
        Me.LabelControl3.TabIndex = 2309
        Me.LabelControl3.Text = "Local Cliente :"
        Me.LabelControl3.Visible = False
        'cboLocalCliente
        Me.cboLocalCliente.EnterMoveNextControl = True
        Me.cboLocalCliente.Location = New System.Drawing.Point(920, 106)
        Me.cboLocalCliente.Name = "cboLocalCliente"
        Me.cboLocalCliente.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cboLocalCliente.Properties.Appearance.Options.UseFont = True
        Me.cboLocalCliente.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cboLocalCliente.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cboLocalCliente.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cboLocalCliente.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboLocalCliente.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cboLocalCliente.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.cboLocalCliente.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cboLocalCliente.Properties.AppearanceFocused.Options.UseFont = True
        Me.cboLocalCliente.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cboLocalCliente.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cboLocalCliente.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboLocalCliente.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.cboLocalCliente.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboLocalCliente.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_foridlocalpag", "idlocal", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("nombre_local", "nombre_local")})
        Me.cboLocalCliente.Properties.DisplayMember = "nombre_local"
        Me.cboLocalCliente.Properties.LookAndFeel.SkinName = "Black"
        Me.cboLocalCliente.Properties.NullText = ""
        Me.cboLocalCliente.Properties.ShowFooter = False
        Me.cboLocalCliente.Properties.ShowHeader = False
        Me.cboLocalCliente.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cboLocalCliente.Properties.ValueMember = "idlocal"
        Me.cboLocalCliente.Size = New System.Drawing.Size(257, 22)
        Me.cboLocalCliente.TabIndex = 2308
        Me.cboLocalCliente.Visible = False
        'txtImporteNeto
        Me.txtImporteNeto.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtImporteNeto.EditValue = "0.00"
        Me.txtImporteNeto.Location = New System.Drawing.Point(128, 461)
        Me.txtImporteNeto.MenuManager = Me.BarManager1
        Me.txtImporteNeto.Name = "txtImporteNeto"
        Me.txtImporteNeto.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtImporteNeto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.txtImporteNeto.Properties.Appearance.Options.UseBackColor = True
        Me.txtImporteNeto.Properties.Appearance.Options.UseFont = True
        Me.txtImporteNeto.Properties.Appearance.Options.UseTextOptions = True
        Me.txtImporteNeto.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtImporteNeto.Properties.DisplayFormat.FormatString = "n"
        Me.txtImporteNeto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtImporteNeto.Properties.Mask.EditMask = "n"
        Me.txtImporteNeto.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtImporteNeto.Properties.ReadOnly = True
        Me.txtImporteNeto.Size = New System.Drawing.Size(110, 20)
        Me.txtImporteNeto.TabIndex = 2314
        'txtImporteImpuesto
        Me.txtImporteImpuesto.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtImporteImpuesto.EditValue = "0.00"
        Me.txtImporteImpuesto.Location = New System.Drawing.Point(476, 461)
        Me.txtImporteImpuesto.MenuManager = Me.BarManager1
        Me.txtImporteImpuesto.Name = "txtImporteImpuesto"
        Me.txtImporteImpuesto.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtImporteImpuesto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.txtImporteImpuesto.Properties.Appearance.Options.UseBackColor = True
        Me.txtImporteImpuesto.Properties.Appearance.Options.UseFont = True
        Me.txtImporteImpuesto.Properties.Appearance.Options.UseTextOptions = True
        Me.txtImporteImpuesto.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtImporteImpuesto.Properties.DisplayFormat.FormatString = "n"
        Me.txtImporteImpuesto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtImporteImpuesto.Properties.Mask.EditMask = "n"
        Me.txtImporteImpuesto.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtImporteImpuesto.Properties.ReadOnly = True
        Me.txtImporteImpuesto.Size = New System.Drawing.Size(110, 20)
        Me.txtImporteImpuesto.TabIndex = 2315
        'txtImporteDescuento
        Me.txtImporteDescuento.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtImporteDescuento.EditValue = "0.00"
        Me.txtImporteDescuento.Location = New System.Drawing.Point(358, 461)
        Me.txtImporteDescuento.MenuManager = Me.BarManager1
        Me.txtImporteDescuento.Name = "txtImporteDescuento"
        Me.txtImporteDescuento.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtImporteDescuento.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.txtImporteDescuento.Properties.Appearance.Options.UseBackColor = True
        Me.txtImporteDescuento.Properties.Appearance.Options.UseFont = True
        Me.txtImporteDescuento.Properties.Appearance.Options.UseTextOptions = True
        Me.txtImporteDescuento.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtImporteDescuento.Properties.DisplayFormat.FormatString = "n"
        Me.txtImporteDescuento.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtImporteDescuento.Properties.Mask.EditMask = "n"
        Me.txtImporteDescuento.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtImporteDescuento.Properties.ReadOnly = True
        Me.txtImporteDescuento.Size = New System.Drawing.Size(110, 20)
        Me.txtImporteDescuento.TabIndex = 2316
        Me.txtImporteDescuento.Tag = "0.0"
        'txtImporteTotal
        Me.txtImporteTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtImporteTotal.EditValue = "0.00"
        Me.txtImporteTotal.Location = New System.Drawing.Point(596, 461)
        Me.txtImporteTotal.MenuManager = Me.BarManager1
        Me.txtImporteTotal.Name = "txtImporteTotal"
        Me.txtImporteTotal.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtImporteTotal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.txtImporteTotal.Properties.Appearance.Options.UseBackColor = True
        Me.txtImporteTotal.Properties.Appearance.Options.UseFont = True
        Me.txtImporteTotal.Properties.Appearance.Options.UseTextOptions = True
        Me.txtImporteTotal.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtImporteTotal.Properties.DisplayFormat.FormatString = "n"
        Me.txtImporteTotal.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtImporteTotal.Properties.Mask.EditMask = "n"
        Me.txtImporteTotal.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtImporteTotal.Properties.ReadOnly = True
        Me.txtImporteTotal.Size = New System.Drawing.Size(110, 20)
        Me.txtImporteTotal.TabIndex = 2317
        Me.txtImporteTotal.Tag = "0.0"
        'LabelControl4
        Me.LabelControl4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl4.Location = New System.Drawing.Point(144, 444)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(83, 14)
        Me.LabelControl4.TabIndex = 2318
        Me.LabelControl4.Text = "Importe Neto"
        'LabelControl6
        Me.LabelControl6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl6.Location = New System.Drawing.Point(476, 443)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(113, 14)
        Me.LabelControl6.TabIndex = 2319
        Me.LabelControl6.Text = "Importe Impuesto"
        'LabelControl7
        Me.LabelControl7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl7.Location = New System.Drawing.Point(606, 444)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(85, 14)
        Me.LabelControl7.TabIndex = 2320
        Me.LabelControl7.Text = "Importe Total"
        'LabelControl8
        Me.LabelControl8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl8.Location = New System.Drawing.Point(370, 444)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(89, 14)
        Me.LabelControl8.TabIndex = 2321
        Me.LabelControl8.Text = "Importe Dscto"
        'LabelControl9
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Location = New System.Drawing.Point(213, 10)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(90, 14)
        Me.LabelControl9.TabIndex = 2327
        Me.LabelControl9.Text = "F. Vencimiento :"
        'deFechaFin
        Me.deFechaFin.EditValue = Nothing
        Me.deFechaFin.Location = New System.Drawing.Point(306, 7)
        Me.deFechaFin.MenuManager = Me.BarManager1
        Me.deFechaFin.Name = "deFechaFin"
        Me.deFechaFin.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deFechaFin.Properties.Appearance.Options.UseFont = True
        Me.deFechaFin.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaFin.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFechaFin.Properties.LookAndFeel.SkinName = "Black"
        Me.deFechaFin.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deFechaFin.Size = New System.Drawing.Size(110, 20)
        Me.deFechaFin.TabIndex = 2326
        'LabelControl11
        Me.LabelControl11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Location = New System.Drawing.Point(26, 442)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(86, 16)
        Me.LabelControl11.TabIndex = 2333
        Me.LabelControl11.Text = "Dsctos Global"
        'txtDescuentoGlobal
        Me.txtDescuentoGlobal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtDescuentoGlobal.EditValue = "0.00"
        Me.txtDescuentoGlobal.Location = New System.Drawing.Point(20, 460)
        Me.txtDescuentoGlobal.Name = "txtDescuentoGlobal"
        Me.txtDescuentoGlobal.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.txtDescuentoGlobal.Properties.Appearance.Options.UseFont = True
        Me.txtDescuentoGlobal.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDescuentoGlobal.Properties.DisplayFormat.FormatString = "n"
        Me.txtDescuentoGlobal.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDescuentoGlobal.Properties.EditFormat.FormatString = "n"
        Me.txtDescuentoGlobal.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDescuentoGlobal.Properties.Mask.EditMask = "n"
        Me.txtDescuentoGlobal.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtDescuentoGlobal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtDescuentoGlobal.Size = New System.Drawing.Size(100, 22)
        Me.txtDescuentoGlobal.TabIndex = 2332
        'cbMoneda
        Me.cbMoneda.EnterMoveNextControl = True
        Me.cbMoneda.Location = New System.Drawing.Point(668, 7)
        Me.cbMoneda.Name = "cbMoneda"
        Me.cbMoneda.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbMoneda.Properties.Appearance.Options.UseFont = True
        Me.cbMoneda.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbMoneda.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbMoneda.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbMoneda.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbMoneda.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbMoneda.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.cbMoneda.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbMoneda.Properties.AppearanceFocused.Options.UseFont = True
        Me.cbMoneda.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbMoneda.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cbMoneda.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cbMoneda.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbMoneda.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_moneda", "codigo_moneda", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("moneda", "moneda")})
        Me.cbMoneda.Properties.DisplayMember = "moneda"
        Me.cbMoneda.Properties.LookAndFeel.SkinName = "Blue"
        Me.cbMoneda.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbMoneda.Properties.NullText = ""
        Me.cbMoneda.Properties.ShowFooter = False
        Me.cbMoneda.Properties.ShowHeader = False
        Me.cbMoneda.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cbMoneda.Properties.ValueMember = "codigo_moneda"
        Me.cbMoneda.Size = New System.Drawing.Size(255, 22)
        Me.cbMoneda.TabIndex = 2342
        'LabelControl13
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Location = New System.Drawing.Point(610, 11)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(54, 16)
        Me.LabelControl13.TabIndex = 2343
        Me.LabelControl13.Text = "Moneda :"
        'btnCliente
        Me.btnCliente.Image = My.Resources.Resources.user
        Me.btnCliente.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.btnCliente.Location = New System.Drawing.Point(388, 32)
        Me.btnCliente.LookAndFeel.SkinName = "Blue"
        Me.btnCliente.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnCliente.Name = "btnCliente"
        Me.btnCliente.Size = New System.Drawing.Size(28, 21)
        Me.btnCliente.TabIndex = 2344
        Me.btnCliente.TabStop = False
        Me.btnCliente.Visible = False
        'LabelControl12
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl12.Location = New System.Drawing.Point(39, 87)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(53, 16)
        Me.LabelControl12.TabIndex = 2350
        Me.LabelControl12.Text = "Nombre :"
        'cboVendedor
        Me.cboVendedor.ActivaLimpiarSinBusqueda = False
        Me.cboVendedor.Agregar = False
        Me.cboVendedor.CargarTodo = True
        Me.cboVendedor.Codigo = Nothing
        Me.cboVendedor.Descripcion = Nothing
        Me.cboVendedor.Editar = False
        Me.cboVendedor.Filtro = Nothing
        Me.cboVendedor.Flag_Masivo = False
        Me.cboVendedor.Flag_Sede_Central = False
        Me.cboVendedor.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboVendedor.Location = New System.Drawing.Point(95, 84)
        Me.cboVendedor.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboVendedor.Modulo = TelviZo.BusinessEntities.General.eModulo.Administracion
        Me.cboVendedor.Mostrar_Codigo = False
        Me.cboVendedor.Name = "cboVendedor"
        Me.cboVendedor.Siguiente_Control = True
        Me.cboVendedor.Size = New System.Drawing.Size(321, 22)
        Me.cboVendedor.TabIndex = 2349
        Me.cboVendedor.Tabla = Nothing
        Me.cboVendedor.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Vendedor
        Me.cboVendedor.VerRegistro = False
        'chIncluyeIGV
        Me.chIncluyeIGV.EditValue = "S"
        Me.chIncluyeIGV.Location = New System.Drawing.Point(931, 6)
        Me.chIncluyeIGV.Name = "chIncluyeIGV"
        Me.chIncluyeIGV.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chIncluyeIGV.Properties.Appearance.Options.UseFont = True
        Me.chIncluyeIGV.Properties.Caption = "Precios incl. IGV"
        Me.chIncluyeIGV.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chIncluyeIGV.Properties.LookAndFeel.SkinName = "Black"
        Me.chIncluyeIGV.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chIncluyeIGV.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chIncluyeIGV.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.chIncluyeIGV.Properties.ValueChecked = "N"
        Me.chIncluyeIGV.Properties.ValueUnchecked = "S"
        Me.chIncluyeIGV.Size = New System.Drawing.Size(131, 22)
        Me.chIncluyeIGV.TabIndex = 2355
        Me.chIncluyeIGV.TabStop = False
        'LabelControl16
        Me.LabelControl16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Location = New System.Drawing.Point(275, 444)
        Me.LabelControl16.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(51, 16)
        Me.LabelControl16.TabIndex = 2356
        Me.LabelControl16.Text = "Inafecto"
        'LabelControl14
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl14.Location = New System.Drawing.Point(1192, 84)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(45, 16)
        Me.LabelControl14.TabIndex = 2363
        Me.LabelControl14.Text = "Cajero :"
        Me.LabelControl14.Visible = False
        'cboCajero
        Me.cboCajero.ActivaLimpiarSinBusqueda = False
        Me.cboCajero.Agregar = False
        Me.cboCajero.CargarTodo = True
        Me.cboCajero.Codigo = Nothing
        Me.cboCajero.Descripcion = Nothing
        Me.cboCajero.Editar = False
        Me.cboCajero.Filtro = "a.tipo_persona=3"
        Me.cboCajero.Flag_Masivo = False
        Me.cboCajero.Flag_Sede_Central = False
        Me.cboCajero.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboCajero.Location = New System.Drawing.Point(1112, 81)
        Me.cboCajero.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboCajero.Modulo = TelviZo.BusinessEntities.General.eModulo.Administracion
        Me.cboCajero.Mostrar_Codigo = False
        Me.cboCajero.Name = "cboCajero"
        Me.cboCajero.Siguiente_Control = True
        Me.cboCajero.Size = New System.Drawing.Size(197, 22)
        Me.cboCajero.TabIndex = 2362
        Me.cboCajero.Tabla = Nothing
        Me.cboCajero.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Cajero
        Me.cboCajero.VerRegistro = False
        Me.cboCajero.Visible = False
        'txtTipoCambio
        Me.txtTipoCambio.EditValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtTipoCambio.Enabled = False
        Me.txtTipoCambio.EnterMoveNextControl = True
        Me.txtTipoCambio.Location = New System.Drawing.Point(1107, 6)
        Me.txtTipoCambio.Name = "txtTipoCambio"
        Me.txtTipoCambio.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTipoCambio.Properties.Appearance.Options.UseFont = True
        Me.txtTipoCambio.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTipoCambio.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTipoCambio.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtTipoCambio.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTipoCambio.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtTipoCambio.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtTipoCambio.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtTipoCambio.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTipoCambio.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtTipoCambio.Properties.DisplayFormat.FormatString = "n4"
        Me.txtTipoCambio.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTipoCambio.Properties.EditFormat.FormatString = "n4"
        Me.txtTipoCambio.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTipoCambio.Properties.LookAndFeel.SkinName = "Black"
        Me.txtTipoCambio.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtTipoCambio.Properties.Mask.EditMask = "n4"
        Me.txtTipoCambio.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtTipoCambio.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtTipoCambio.Properties.MaxLength = 20
        Me.txtTipoCambio.Size = New System.Drawing.Size(71, 22)
        Me.txtTipoCambio.TabIndex = 2368
        'LabelControl15
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Location = New System.Drawing.Point(1072, 9)
        Me.LabelControl15.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(32, 16)
        Me.LabelControl15.TabIndex = 2369
        Me.LabelControl15.Text = "T.C. :"
        'LabelControl17
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl17.Location = New System.Drawing.Point(948, 62)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(48, 16)
        Me.LabelControl17.TabIndex = 2374
        Me.LabelControl17.Text = "Ubigeo :"
        'cboUbigeo
        Me.cboUbigeo.ActivaLimpiarSinBusqueda = False
        Me.cboUbigeo.Agregar = False
        Me.cboUbigeo.CargarTodo = True
        Me.cboUbigeo.Codigo = Nothing
        Me.cboUbigeo.Descripcion = Nothing
        Me.cboUbigeo.Editar = False
        Me.cboUbigeo.Filtro = Nothing
        Me.cboUbigeo.Flag_Masivo = False
        Me.cboUbigeo.Flag_Sede_Central = False
        Me.cboUbigeo.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboUbigeo.Location = New System.Drawing.Point(1000, 59)
        Me.cboUbigeo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboUbigeo.Modulo = TelviZo.BusinessEntities.General.eModulo.Administracion
        Me.cboUbigeo.Mostrar_Codigo = False
        Me.cboUbigeo.Name = "cboUbigeo"
        Me.cboUbigeo.Siguiente_Control = True
        Me.cboUbigeo.Size = New System.Drawing.Size(255, 22)
        Me.cboUbigeo.TabIndex = 2375
        Me.cboUbigeo.Tabla = Nothing
        Me.cboUbigeo.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Ubigeo
        Me.cboUbigeo.VerRegistro = False
        'LabelControl18
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Location = New System.Drawing.Point(588, 34)
        Me.LabelControl18.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(77, 16)
        Me.LabelControl18.TabIndex = 2376
        Me.LabelControl18.Text = "Dir. Entrega :"
        'txtDirEntrega
        Me.txtDirEntrega.Enabled = False
        Me.txtDirEntrega.Location = New System.Drawing.Point(669, 33)
        Me.txtDirEntrega.MenuManager = Me.BarManager1
        Me.txtDirEntrega.Name = "txtDirEntrega"
        Me.txtDirEntrega.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.txtDirEntrega.Properties.Appearance.Options.UseFont = True
        Me.txtDirEntrega.Properties.Mask.EditMask = "f0"
        Me.txtDirEntrega.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtDirEntrega.Size = New System.Drawing.Size(569, 20)
        Me.txtDirEntrega.TabIndex = 2377
        Me.txtDirEntrega.Visible = False
        'cboAgencia
        Me.cboAgencia.ActivaLimpiarSinBusqueda = False
        Me.cboAgencia.Agregar = False
        Me.cboAgencia.CargarTodo = True
        Me.cboAgencia.Codigo = Nothing
        Me.cboAgencia.Descripcion = Nothing
        Me.cboAgencia.Editar = False
        Me.cboAgencia.Filtro = Nothing
        Me.cboAgencia.Flag_Masivo = False
        Me.cboAgencia.Flag_Sede_Central = False
        Me.cboAgencia.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboAgencia.Location = New System.Drawing.Point(669, 59)
        Me.cboAgencia.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboAgencia.Modulo = TelviZo.BusinessEntities.General.eModulo.Administracion
        Me.cboAgencia.Mostrar_Codigo = False
        Me.cboAgencia.Name = "cboAgencia"
        Me.cboAgencia.Siguiente_Control = True
        Me.cboAgencia.Size = New System.Drawing.Size(257, 22)
        Me.cboAgencia.TabIndex = 2387
        Me.cboAgencia.Tabla = Nothing
        Me.cboAgencia.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Agencia_Transporte
        Me.cboAgencia.VerRegistro = False
        'LabelControl19
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl19.Location = New System.Drawing.Point(611, 61)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl19.TabIndex = 2388
        Me.LabelControl19.Text = "Agencia :"
        'cbPedidoTipo
        Me.cbPedidoTipo.EnterMoveNextControl = True
        Me.cbPedidoTipo.Location = New System.Drawing.Point(670, 84)
        Me.cbPedidoTipo.Name = "cbPedidoTipo"
        Me.cbPedidoTipo.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbPedidoTipo.Properties.Appearance.Options.UseFont = True
        Me.cbPedidoTipo.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbPedidoTipo.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbPedidoTipo.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbPedidoTipo.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbPedidoTipo.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbPedidoTipo.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.cbPedidoTipo.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbPedidoTipo.Properties.AppearanceFocused.Options.UseFont = True
        Me.cbPedidoTipo.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbPedidoTipo.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cbPedidoTipo.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cbPedidoTipo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.cbPedidoTipo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbPedidoTipo.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idpedido_tipo", "idpedido_tipo", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("tipo", "tipo"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("flag_txd", "flag_txd")})
        Me.cbPedidoTipo.Properties.DisplayMember = "tipo"
        Me.cbPedidoTipo.Properties.LookAndFeel.SkinName = "Black"
        Me.cbPedidoTipo.Properties.NullText = ""
        Me.cbPedidoTipo.Properties.ShowFooter = False
        Me.cbPedidoTipo.Properties.ShowHeader = False
        Me.cbPedidoTipo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cbPedidoTipo.Properties.ValueMember = "idpedido_tipo"
        Me.cbPedidoTipo.Size = New System.Drawing.Size(255, 22)
        Me.cbPedidoTipo.TabIndex = 2393
        'LabelControl20
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Location = New System.Drawing.Point(636, 87)
        Me.LabelControl20.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(32, 16)
        Me.LabelControl20.TabIndex = 2394
        Me.LabelControl20.Text = "Tipo :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        'LabelControl21
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Location = New System.Drawing.Point(946, 85)
        Me.LabelControl21.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(50, 16)
        Me.LabelControl21.TabIndex = 2400
        Me.LabelControl21.Text = "TRF de :"
        'cboTRF
        Me.cboTRF.EnterMoveNextControl = True
        Me.cboTRF.Location = New System.Drawing.Point(999, 84)
        Me.cboTRF.Name = "cboTRF"
        Me.cboTRF.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cboTRF.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTRF.Properties.Appearance.Options.UseBackColor = True
        Me.cboTRF.Properties.Appearance.Options.UseFont = True
        Me.cboTRF.Properties.Appearance.Options.UseTextOptions = True
        Me.cboTRF.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cboTRF.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTRF.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboTRF.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.cboTRF.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cboTRF.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboTRF.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idinterfaces", "idinterfaces", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("interface", "interface")})
        Me.cboTRF.Properties.DisplayMember = "interface"
        Me.cboTRF.Properties.LookAndFeel.SkinName = "Black"
        Me.cboTRF.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cboTRF.Properties.NullText = ""
        Me.cboTRF.Properties.ShowFooter = False
        Me.cboTRF.Properties.ShowHeader = False
        Me.cboTRF.Properties.ValueMember = "idinterfaces"
        Me.cboTRF.Size = New System.Drawing.Size(159, 20)
        Me.cboTRF.TabIndex = 2399
        'chCanjeLetras
        Me.chCanjeLetras.EditValue = "N"
        Me.chCanjeLetras.Location = New System.Drawing.Point(1193, 7)
        Me.chCanjeLetras.Name = "chCanjeLetras"
        Me.chCanjeLetras.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chCanjeLetras.Properties.Appearance.Options.UseFont = True
        Me.chCanjeLetras.Properties.Caption = "Canje de Letras"
        Me.chCanjeLetras.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chCanjeLetras.Properties.LookAndFeel.SkinName = "Black"
        Me.chCanjeLetras.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chCanjeLetras.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chCanjeLetras.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.chCanjeLetras.Properties.ValueChecked = "S"
        Me.chCanjeLetras.Properties.ValueUnchecked = "N"
        Me.chCanjeLetras.Size = New System.Drawing.Size(131, 22)
        Me.chCanjeLetras.TabIndex = 2405
        Me.chCanjeLetras.TabStop = False
        'cboAgencia2
        Me.cboAgencia2.ActivaLimpiarSinBusqueda = False
        Me.cboAgencia2.Agregar = False
        Me.cboAgencia2.CargarTodo = True
        Me.cboAgencia2.Codigo = Nothing
        Me.cboAgencia2.Descripcion = Nothing
        Me.cboAgencia2.Editar = False
        Me.cboAgencia2.Filtro = ""
        Me.cboAgencia2.Flag_Masivo = False
        Me.cboAgencia2.Flag_Sede_Central = False
        Me.cboAgencia2.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboAgencia2.Location = New System.Drawing.Point(669, 34)
        Me.cboAgencia2.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.cboAgencia2.Modulo = TelviZo.BusinessEntities.General.eModulo.Administracion
        Me.cboAgencia2.Mostrar_Codigo = False
        Me.cboAgencia2.Name = "cboAgencia2"
        Me.cboAgencia2.Siguiente_Control = True
        Me.cboAgencia2.Size = New System.Drawing.Size(555, 22)
        Me.cboAgencia2.TabIndex = 2415
        Me.cboAgencia2.Tabla = Nothing
        Me.cboAgencia2.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Agencia_Transporte_S
        Me.cboAgencia2.VerRegistro = False
        Me.cboAgencia2.Visible = False
        'GridSplitContainer1
        Me.GridSplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridSplitContainer1.Grid = Me.gcPedido
        Me.GridSplitContainer1.Location = New System.Drawing.Point(4, 135)
        Me.GridSplitContainer1.Name = "GridSplitContainer1"
        Me.GridSplitContainer1.Panel1.Controls.Add(Me.gcPedido)
        Me.GridSplitContainer1.Size = New System.Drawing.Size(1448, 302)
        Me.GridSplitContainer1.TabIndex = 2420
        'cboAgencia3
        Me.cboAgencia3.EnterMoveNextControl = True
        Me.cboAgencia3.Location = New System.Drawing.Point(670, 34)
        Me.cboAgencia3.Name = "cboAgencia3"
        Me.cboAgencia3.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cboAgencia3.Properties.Appearance.Options.UseFont = True
        Me.cboAgencia3.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cboAgencia3.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cboAgencia3.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cboAgencia3.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboAgencia3.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cboAgencia3.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.cboAgencia3.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cboAgencia3.Properties.AppearanceFocused.Options.UseFont = True
        Me.cboAgencia3.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cboAgencia3.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cboAgencia3.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboAgencia3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.cboAgencia3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboAgencia3.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("SECUENCIA", "SECUENCIA", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DIRECCION", "DIRECCION")})
        Me.cboAgencia3.Properties.DisplayMember = "DIRECCION"
        Me.cboAgencia3.Properties.LookAndFeel.SkinName = "Black"
        Me.cboAgencia3.Properties.NullText = ""
        Me.cboAgencia3.Properties.ShowFooter = False
        Me.cboAgencia3.Properties.ShowHeader = False
        Me.cboAgencia3.Properties.ValueMember = "SECUENCIA"
        Me.cboAgencia3.Size = New System.Drawing.Size(535, 22)
        Me.cboAgencia3.TabIndex = 2425
        'rgCliente
        Me.rgCliente.Location = New System.Drawing.Point(422, 29)
        Me.rgCliente.MenuManager = Me.BarManager1
        Me.rgCliente.Name = "rgCliente"
        Me.rgCliente.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgCliente.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rgCliente.Properties.Appearance.Options.UseBackColor = True
        Me.rgCliente.Properties.Appearance.Options.UseFont = True
        Me.rgCliente.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgCliente.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Cliente"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Proveedor")})
        Me.rgCliente.Properties.LookAndFeel.SkinName = "Black"
        Me.rgCliente.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.rgCliente.Size = New System.Drawing.Size(166, 28)
        Me.rgCliente.TabIndex = 2430
        'rgComprador
        Me.rgComprador.Location = New System.Drawing.Point(422, 79)
        Me.rgComprador.MenuManager = Me.BarManager1
        Me.rgComprador.Name = "rgComprador"
        Me.rgComprador.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgComprador.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rgComprador.Properties.Appearance.Options.UseBackColor = True
        Me.rgComprador.Properties.Appearance.Options.UseFont = True
        Me.rgComprador.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgComprador.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Vendedor"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Comprador")})
        Me.rgComprador.Properties.LookAndFeel.SkinName = "Black"
        Me.rgComprador.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.rgComprador.Size = New System.Drawing.Size(179, 28)
        Me.rgComprador.TabIndex = 2435
        'PedidosEdit
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1454, 520)
        Me.AutoScroll = True
        Me.Controls.Add(Me.rgComprador)
        Me.Controls.Add(Me.rgCliente)
        Me.Controls.Add(Me.cboAgencia3)
        Me.Controls.Add(Me.cboAgencia2)
        Me.Controls.Add(Me.chCanjeLetras)
        Me.Controls.Add(Me.LabelControl21)
        Me.Controls.Add(Me.cboTRF)
        Me.Controls.Add(Me.LabelControl20)
        Me.Controls.Add(Me.cbPedidoTipo)
        Me.Controls.Add(Me.LabelControl19)
        Me.Controls.Add(Me.cboAgencia)
        Me.Controls.Add(Me.txtDirEntrega)
        Me.Controls.Add(Me.LabelControl18)
        Me.Controls.Add(Me.cboUbigeo)
        Me.Controls.Add(Me.LabelControl17)
        Me.Controls.Add(Me.txtTipoCambio)
        Me.Controls.Add(Me.LabelControl15)
        Me.Controls.Add(Me.LabelControl14)
        Me.Controls.Add(Me.cboCajero)
        Me.Controls.Add(TextEdit1)
        Me.Controls.Add(Me.LabelControl16)
        Me.Controls.Add(Me.chIncluyeIGV)
        Me.Controls.Add(Me.LabelControl12)
        Me.Controls.Add(Me.cboVendedor)
        Me.Controls.Add(Me.btnCliente)
        Me.Controls.Add(Me.cbMoneda)
        Me.Controls.Add(Me.LabelControl13)
        Me.Controls.Add(Me.LabelControl11)
        Me.Controls.Add(Me.txtDescuentoGlobal)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.deFechaFin)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.txtImporteTotal)
        Me.Controls.Add(Me.txtImporteDescuento)
        Me.Controls.Add(Me.txtImporteImpuesto)
        Me.Controls.Add(Me.txtImporteNeto)
        Me.Controls.Add(Me.txtOrdenCliente)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.cbAlmacen)
        Me.Controls.Add(Me.lblAlmacen)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.cbFormaPago)
        Me.Controls.Add(Me.Proveedor)
        Me.Controls.Add(Me.cboAuxiliar)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.deFechaInicio)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.txtObs)
        Me.Controls.Add(Me.GridSplitContainer1)
        Me.Controls.Add(Me.cboLocalCliente)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.LookAndFeel.SkinName = "Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "PedidosEdit"
        Me.Text = "Pedido"
        CType(TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkInafecto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbEmpresas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOferta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOrdenCliente.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbAlmacen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbFormaPago.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcPedido, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvPedido, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboLocalCliente.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImporteNeto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImporteImpuesto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImporteDescuento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImporteTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaFin.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaFin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescuentoGlobal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbMoneda.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chIncluyeIGV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTipoCambio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDirEntrega.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbPedidoTipo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTRF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chCanjeLetras.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridSplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GridSplitContainer1.ResumeLayout(False)
        CType(Me.cboAgencia3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgCliente.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgComprador.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
