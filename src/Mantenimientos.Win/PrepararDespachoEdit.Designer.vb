<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrepararDespachoEdit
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
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnAgregarVarios = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnEliminar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnImportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnExportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnGuardar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarLargeButtonItem1 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.gcDespachos = New DevExpress.XtraGrid.GridControl()
        Me.gvDespachos = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmpresa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cbEmpresa = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txt = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.deFecha = New DevExpress.XtraEditors.DateEdit()
        Me.txtGlosa = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.cboProducto = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCantidad = New DevExpress.XtraEditors.TextEdit()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.chkReproducir = New DevExpress.XtraEditors.CheckEdit()
        Me.rgTipoReproduccion = New DevExpress.XtraEditors.RadioGroup()
        Me.txtVelocidad = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcDespachos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvDespachos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbEmpresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFecha.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFecha.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGlosa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCantidad.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkReproducir.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgTipoReproduccion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVelocidad.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar3, Me.Bar1})
        Me.BarManager1.Controller = Me.BarAndDockingController1
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnAgregarVarios, Me.btnEliminar, Me.btnImportar, Me.btnExportar, Me.btnSalir, Me.btnGuardar, Me.BarLargeButtonItem1})
        Me.BarManager1.MainMenu = Me.Bar1
        Me.BarManager1.MaxItemId = 8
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
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnAgregarVarios), New DevExpress.XtraBars.LinkPersistInfo(Me.btnEliminar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImportar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnGuardar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnAgregarVarios
        '
        Me.btnAgregarVarios.Caption = "Agregar Varios"
        Me.btnAgregarVarios.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnAgregarVarios.Id = 0
        Me.btnAgregarVarios.LargeGlyph = My.Resources.Resources.add3
        Me.btnAgregarVarios.Name = "btnAgregarVarios"
        '
        'btnEliminar
        '
        Me.btnEliminar.Caption = "Eliminar"
        Me.btnEliminar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnEliminar.Id = 1
        Me.btnEliminar.LargeGlyph = My.Resources.Resources.delete
        Me.btnEliminar.Name = "btnEliminar"
        '
        'btnImportar
        '
        Me.btnImportar.Caption = "Importar"
        Me.btnImportar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnImportar.Id = 2
        Me.btnImportar.LargeGlyph = My.Resources.Resources.download
        Me.btnImportar.Name = "btnImportar"
        '
        'btnExportar
        '
        Me.btnExportar.Caption = "Exportar"
        Me.btnExportar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnExportar.Id = 3
        Me.btnExportar.LargeGlyph = My.Resources.Resources.excel_24
        Me.btnExportar.Name = "btnExportar"
        '
        'btnGuardar
        '
        Me.btnGuardar.Caption = "Guardar"
        Me.btnGuardar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnGuardar.Id = 6
        Me.btnGuardar.LargeGlyph = My.Resources.Resources.accept1
        Me.btnGuardar.Name = "btnGuardar"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnSalir.Caption = "Salir"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnSalir.Id = 5
        Me.btnSalir.LargeGlyph = My.Resources.Resources._next
        Me.btnSalir.Name = "btnSalir"
        '
        'Bar1
        '
        Me.Bar1.BarName = "Custom 3"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarLargeButtonItem1, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.MultiLine = True
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Custom 3"
        '
        'BarLargeButtonItem1
        '
        Me.BarLargeButtonItem1.Appearance.Font = New System.Drawing.Font("Arial", 14.0!)
        Me.BarLargeButtonItem1.Appearance.Options.UseFont = True
        Me.BarLargeButtonItem1.Caption = "Preparar Despacho"
        Me.BarLargeButtonItem1.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.BarLargeButtonItem1.Glyph = My.Resources.Resources.green_button
        Me.BarLargeButtonItem1.Id = 7
        Me.BarLargeButtonItem1.Name = "BarLargeButtonItem1"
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
        Me.barDockControlTop.Size = New System.Drawing.Size(1072, 34)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 523)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1072, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 34)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 489)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1072, 34)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 489)
        '
        'gcDespachos
        '
        Me.gcDespachos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcDespachos.Location = New System.Drawing.Point(0, 94)
        Me.gcDespachos.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcDespachos.MainView = Me.gvDespachos
        Me.gcDespachos.MenuManager = Me.BarManager1
        Me.gcDespachos.Name = "gcDespachos"
        Me.gcDespachos.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cbEmpresa, Me.txt})
        Me.gcDespachos.Size = New System.Drawing.Size(1072, 359)
        Me.gcDespachos.TabIndex = 23543
        Me.gcDespachos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvDespachos})
        '
        'gvDespachos
        '
        Me.gvDespachos.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvDespachos.Appearance.FooterPanel.Options.UseFont = True
        Me.gvDespachos.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvDespachos.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvDespachos.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvDespachos.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvDespachos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.colEmpresa, Me.GridColumn9})
        Me.gvDespachos.GridControl = Me.gcDespachos
        Me.gvDespachos.Name = "gvDespachos"
        Me.gvDespachos.OptionsView.ColumnAutoWidth = False
        Me.gvDespachos.OptionsView.ShowAutoFilterRow = True
        Me.gvDespachos.OptionsView.ShowFooter = True
        Me.gvDespachos.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Tienda"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Código"
        Me.GridColumn2.FieldName = "codigo_producto"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 0
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Descripción"
        Me.GridColumn3.FieldName = "producto"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "producto", "Total de registros: {0: #,#0}")})
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 1
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Cantidad"
        Me.GridColumn4.FieldName = "cantidad"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cantidad", "{0: #,#.####}")})
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 2
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Empaque"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Talla"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 3
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Color"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowEdit = False
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 4
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "SKU"
        Me.GridColumn8.FieldName = "codigo_barras"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowEdit = False
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 5
        '
        'colEmpresa
        '
        Me.colEmpresa.Caption = "Empresa"
        Me.colEmpresa.ColumnEdit = Me.cbEmpresa
        Me.colEmpresa.FieldName = "idempresa"
        Me.colEmpresa.Name = "colEmpresa"
        '
        'cbEmpresa
        '
        Me.cbEmpresa.AutoHeight = False
        Me.cbEmpresa.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbEmpresa.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idempresa", "idempresa", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("empresa", "empresa")})
        Me.cbEmpresa.DisplayMember = "empresa"
        Me.cbEmpresa.Name = "cbEmpresa"
        Me.cbEmpresa.NullText = ""
        Me.cbEmpresa.ShowFooter = False
        Me.cbEmpresa.ShowHeader = False
        Me.cbEmpresa.ShowLines = False
        Me.cbEmpresa.ValueMember = "idempresa"
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Observación"
        Me.GridColumn9.ColumnEdit = Me.txt
        Me.GridColumn9.FieldName = "glosa_detalle"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 6
        '
        'txt
        '
        Me.txt.AutoHeight = False
        Me.txt.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt.MaxLength = 250
        Me.txt.Name = "txt"
        '
        'deFecha
        '
        Me.deFecha.EditValue = Nothing
        Me.deFecha.Location = New System.Drawing.Point(65, 42)
        Me.deFecha.MenuManager = Me.BarManager1
        Me.deFecha.Name = "deFecha"
        Me.deFecha.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFecha.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFecha.Size = New System.Drawing.Size(117, 20)
        Me.deFecha.TabIndex = 2
        '
        'txtGlosa
        '
        Me.txtGlosa.Location = New System.Drawing.Point(65, 66)
        Me.txtGlosa.MenuManager = Me.BarManager1
        Me.txtGlosa.Name = "txtGlosa"
        Me.txtGlosa.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.txtGlosa.Properties.Appearance.Options.UseFont = True
        Me.txtGlosa.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtGlosa.Properties.MaxLength = 50
        Me.txtGlosa.Size = New System.Drawing.Size(565, 22)
        Me.txtGlosa.TabIndex = 1
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl1.Location = New System.Drawing.Point(13, 67)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(42, 16)
        Me.LabelControl1.TabIndex = 8
        Me.LabelControl1.Text = "Glosa :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl2.Location = New System.Drawing.Point(9, 43)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(44, 16)
        Me.LabelControl2.TabIndex = 9
        Me.LabelControl2.Text = "Fecha :"
        '
        'cboProducto
        '
        Me.cboProducto.Agregar = False
        Me.cboProducto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboProducto.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cboProducto.Appearance.Options.UseFont = True
        Me.cboProducto.CargarTodo = False
        Me.cboProducto.Codigo = Nothing
        Me.cboProducto.Descripcion = Nothing
        Me.cboProducto.Editar = False
        Me.cboProducto.Filtro = Nothing
        Me.cboProducto.Flag_Masivo = False
        Me.cboProducto.Flag_Sede_Central = False
        Me.cboProducto.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboProducto.Location = New System.Drawing.Point(87, 490)
        Me.cboProducto.Modulo = TelviZo.BusinessEntities.General.eModulo.Ninguno
        Me.cboProducto.Mostrar_Codigo = False
        Me.cboProducto.Name = "cboProducto"
        Me.cboProducto.Siguiente_Control = False
        Me.cboProducto.Size = New System.Drawing.Size(562, 22)
        Me.cboProducto.TabIndex = 0
        Me.cboProducto.Tabla = Nothing
        Me.cboProducto.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.SoloProductosInventario
        Me.cboProducto.VerRegistro = False
        '
        'LabelControl3
        '
        Me.LabelControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl3.Location = New System.Drawing.Point(27, 493)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(48, 16)
        Me.LabelControl3.TabIndex = 11
        Me.LabelControl3.Text = "Código :"
        '
        'LabelControl4
        '
        Me.LabelControl4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl4.Location = New System.Drawing.Point(14, 466)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(59, 16)
        Me.LabelControl4.TabIndex = 12
        Me.LabelControl4.Text = "Cantidad :"
        '
        'txtCantidad
        '
        Me.txtCantidad.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtCantidad.EditValue = "1"
        Me.txtCantidad.Location = New System.Drawing.Point(87, 462)
        Me.txtCantidad.MenuManager = Me.BarManager1
        Me.txtCantidad.Name = "txtCantidad"
        Me.txtCantidad.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.txtCantidad.Properties.Appearance.Options.UseFont = True
        Me.txtCantidad.Properties.Appearance.Options.UseTextOptions = True
        Me.txtCantidad.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtCantidad.Properties.Mask.EditMask = "n4"
        Me.txtCantidad.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtCantidad.Size = New System.Drawing.Size(44, 22)
        Me.txtCantidad.TabIndex = 3
        '
        'AlertControl1
        '
        '
        'chkReproducir
        '
        Me.chkReproducir.Location = New System.Drawing.Point(639, 41)
        Me.chkReproducir.MenuManager = Me.BarManager1
        Me.chkReproducir.Name = "chkReproducir"
        Me.chkReproducir.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkReproducir.Properties.Appearance.Options.UseFont = True
        Me.chkReproducir.Properties.Caption = "Reproducir Códigos"
        Me.chkReproducir.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkReproducir.Size = New System.Drawing.Size(161, 22)
        Me.chkReproducir.TabIndex = 23548
        '
        'rgTipoReproduccion
        '
        Me.rgTipoReproduccion.EditValue = CType(1, Long)
        Me.rgTipoReproduccion.Enabled = False
        Me.rgTipoReproduccion.Location = New System.Drawing.Point(801, 41)
        Me.rgTipoReproduccion.MenuManager = Me.BarManager1
        Me.rgTipoReproduccion.Name = "rgTipoReproduccion"
        Me.rgTipoReproduccion.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgTipoReproduccion.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.rgTipoReproduccion.Properties.Appearance.Options.UseBackColor = True
        Me.rgTipoReproduccion.Properties.Appearance.Options.UseFont = True
        Me.rgTipoReproduccion.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgTipoReproduccion.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Long), "Por Caracter"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Long), "Por Interpretación")})
        Me.rgTipoReproduccion.Properties.LookAndFeel.SkinName = "Black"
        Me.rgTipoReproduccion.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.rgTipoReproduccion.Size = New System.Drawing.Size(244, 21)
        Me.rgTipoReproduccion.TabIndex = 23553
        '
        'txtVelocidad
        '
        Me.txtVelocidad.EditValue = New Decimal(New Integer() {3, 0, 0, 0})
        Me.txtVelocidad.Enabled = False
        Me.txtVelocidad.Location = New System.Drawing.Point(801, 67)
        Me.txtVelocidad.MenuManager = Me.BarManager1
        Me.txtVelocidad.Name = "txtVelocidad"
        Me.txtVelocidad.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtVelocidad.Properties.MaxValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.txtVelocidad.Properties.MinValue = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.txtVelocidad.Size = New System.Drawing.Size(46, 20)
        Me.txtVelocidad.TabIndex = 23554
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl5.Location = New System.Drawing.Point(641, 70)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(156, 14)
        Me.LabelControl5.TabIndex = 23555
        Me.LabelControl5.Text = "Velocidad de Reproducción :"
        '
        'PrepararDespachoEdit
        '
        Me.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1072, 557)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.txtVelocidad)
        Me.Controls.Add(Me.rgTipoReproduccion)
        Me.Controls.Add(Me.chkReproducir)
        Me.Controls.Add(Me.txtCantidad)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.cboProducto)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.txtGlosa)
        Me.Controls.Add(Me.deFecha)
        Me.Controls.Add(Me.gcDespachos)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.SkinName = "Black"
        Me.Name = "PrepararDespachoEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Guías Automaticas "
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcDespachos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvDespachos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbEmpresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFecha.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFecha.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGlosa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCantidad.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkReproducir.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgTipoReproduccion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVelocidad.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents btnAgregarVarios As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnEliminar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnImportar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnExportar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents txtCantidad As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboProducto As UC_Buscador_Nuevo
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtGlosa As DevExpress.XtraEditors.TextEdit
    Friend WithEvents deFecha As DevExpress.XtraEditors.DateEdit
    Friend WithEvents gcDespachos As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvDespachos As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnGuardar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarLargeButtonItem1 As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents chkReproducir As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtVelocidad As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents rgTipoReproduccion As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents colEmpresa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cbEmpresa As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txt As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
End Class
