<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PedidosTortevexProceso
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
        Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Me.colCodigo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnImportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnProcesar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnExpotar2 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.beProgress = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarLargeButtonItem1 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btnExportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.gcVentas = New DevExpress.XtraGrid.GridControl()
        Me.gvVentas = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboMarcas = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.txtObs = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.deFechaInicio = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.lblErrores = New DevExpress.XtraEditors.LabelControl()
        Me.Proveedor = New DevExpress.XtraEditors.LabelControl()
        Me.cboAuxiliar = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.cbFormaPago = New DevExpress.XtraEditors.LookUpEdit()
        Me.cbAlmacen = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblAlmacen = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtOrdenCliente = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.deFechaFin = New DevExpress.XtraEditors.DateEdit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcVentas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvVentas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboMarcas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObs.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaInicio.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbFormaPago.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbAlmacen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOrdenCliente.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaFin.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaFin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colCodigo
        '
        Me.colCodigo.Caption = "Código"
        Me.colCodigo.FieldName = "codigo_producto"
        Me.colCodigo.Name = "colCodigo"
        Me.colCodigo.Visible = True
        Me.colCodigo.VisibleIndex = 2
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnImportar, Me.btnSalir, Me.btnExportar, Me.btnExpotar2, Me.beProgress, Me.btnProcesar, Me.BarLargeButtonItem1})
        Me.BarManager1.MainMenu = Me.Bar1
        Me.BarManager1.MaxItemId = 11
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemProgressBar1, Me.RepositoryItemMarqueeProgressBar1})
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar3
        '
        Me.Bar3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.Bar3.Appearance.Options.UseFont = True
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnImportar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnProcesar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExpotar2, True), New DevExpress.XtraBars.LinkPersistInfo(Me.beProgress), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnImportar
        '
        Me.btnImportar.Caption = "Importar"
        Me.btnImportar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnImportar.Id = 0
        Me.btnImportar.LargeGlyph = Global.Mantenimientos.Win.My.Resources.Resources.download
        Me.btnImportar.Name = "btnImportar"
        '
        'btnProcesar
        '
        Me.btnProcesar.Caption = "Procesar Pedido"
        Me.btnProcesar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnProcesar.Id = 9
        Me.btnProcesar.LargeGlyph = Global.Mantenimientos.Win.My.Resources.Resources.process
        Me.btnProcesar.Name = "btnProcesar"
        '
        'btnExpotar2
        '
        Me.btnExpotar2.Caption = "Exportar"
        Me.btnExpotar2.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnExpotar2.Id = 6
        Me.btnExpotar2.LargeGlyph = Global.Mantenimientos.Win.My.Resources.Resources.excel_24
        Me.btnExpotar2.Name = "btnExpotar2"
        '
        'beProgress
        '
        Me.beProgress.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Far
        Me.beProgress.Edit = Me.RepositoryItemMarqueeProgressBar1
        Me.beProgress.Id = 8
        Me.beProgress.Name = "beProgress"
        Me.beProgress.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.beProgress.Width = 100
        '
        'RepositoryItemMarqueeProgressBar1
        '
        Me.RepositoryItemMarqueeProgressBar1.Name = "RepositoryItemMarqueeProgressBar1"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Far
        Me.btnSalir.Caption = "Salir"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnSalir.Id = 3
        Me.btnSalir.LargeGlyph = Global.Mantenimientos.Win.My.Resources.Resources._next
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
        Me.Bar1.OptionsBar.RotateWhenVertical = False
        Me.Bar1.Text = "Custom 3"
        '
        'BarLargeButtonItem1
        '
        Me.BarLargeButtonItem1.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.BarLargeButtonItem1.Appearance.Options.UseFont = True
        Me.BarLargeButtonItem1.Caption = "Importar Pedidos Tortevex"
        Me.BarLargeButtonItem1.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.BarLargeButtonItem1.Glyph = Global.Mantenimientos.Win.My.Resources.Resources.green_button
        Me.BarLargeButtonItem1.Id = 10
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
        Me.barDockControlTop.Size = New System.Drawing.Size(1020, 34)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 499)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1020, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 34)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 465)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1020, 34)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 465)
        '
        'btnExportar
        '
        Me.btnExportar.Caption = "Exportar"
        Me.btnExportar.Id = 5
        Me.btnExportar.Name = "btnExportar"
        '
        'RepositoryItemProgressBar1
        '
        Me.RepositoryItemProgressBar1.Name = "RepositoryItemProgressBar1"
        '
        'gcVentas
        '
        Me.gcVentas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gcVentas.Location = New System.Drawing.Point(6, 189)
        Me.gcVentas.MainView = Me.gvVentas
        Me.gcVentas.MenuManager = Me.BarManager1
        Me.gcVentas.Name = "gcVentas"
        Me.gcVentas.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cboMarcas})
        Me.gcVentas.Size = New System.Drawing.Size(1008, 301)
        Me.gcVentas.TabIndex = 4
        Me.gcVentas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvVentas})
        '
        'gvVentas
        '
        Me.gvVentas.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvVentas.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvVentas.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvVentas.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvVentas.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn10, Me.GridColumn9, Me.colCodigo, Me.GridColumn15, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5})
        StyleFormatCondition1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        StyleFormatCondition1.Appearance.Options.UseBackColor = True
        StyleFormatCondition1.ApplyToRow = True
        StyleFormatCondition1.Column = Me.colCodigo
        Me.gvVentas.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition1})
        Me.gvVentas.GridControl = Me.gcVentas
        Me.gvVentas.Name = "gvVentas"
        Me.gvVentas.OptionsBehavior.Editable = False
        Me.gvVentas.OptionsView.ColumnAutoWidth = False
        Me.gvVentas.OptionsView.ShowAutoFilterRow = True
        Me.gvVentas.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Sucursal Tortevex"
        Me.GridColumn1.FieldName = "sucursal_tortevex"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Sku"
        Me.GridColumn2.FieldName = "sku"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Descripción Tortevex"
        Me.GridColumn10.FieldName = "descripcion"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 3
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Cantidad"
        Me.GridColumn9.FieldName = "cantidad"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cantidad", "{0:#,#0.00#######}")})
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 4
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "GridColumn15"
        Me.GridColumn15.FieldName = "idsucursal"
        Me.GridColumn15.Name = "GridColumn15"
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Precio Unitario"
        Me.GridColumn3.FieldName = "precio_unitario"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 5
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Importe"
        Me.GridColumn4.FieldName = "importe"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 7
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Precio Publico"
        Me.GridColumn5.FieldName = "precio_publico"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 6
        '
        'cboMarcas
        '
        Me.cboMarcas.AutoHeight = False
        Me.cboMarcas.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboMarcas.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_marca", "codigo_marca", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("marca", "marca")})
        Me.cboMarcas.DisplayMember = "marca"
        Me.cboMarcas.Name = "cboMarcas"
        Me.cboMarcas.NullText = ""
        Me.cboMarcas.ShowFooter = False
        Me.cboMarcas.ShowHeader = False
        Me.cboMarcas.ShowLines = False
        Me.cboMarcas.ValueMember = "codigo_marca"
        '
        'AlertControl1
        '
        '
        'BackgroundWorker1
        '
        '
        'txtObs
        '
        Me.txtObs.EditValue = ""
        Me.txtObs.EnterMoveNextControl = True
        Me.txtObs.Location = New System.Drawing.Point(140, 141)
        Me.txtObs.Name = "txtObs"
        Me.txtObs.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObs.Properties.Appearance.Options.UseFont = True
        Me.txtObs.Properties.Appearance.Options.UseTextOptions = True
        Me.txtObs.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtObs.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtObs.Properties.LookAndFeel.SkinName = "Black"
        Me.txtObs.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtObs.Properties.MaxLength = 100
        Me.txtObs.Size = New System.Drawing.Size(667, 21)
        Me.txtObs.TabIndex = 309
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Location = New System.Drawing.Point(60, 142)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(79, 16)
        Me.LabelControl5.TabIndex = 310
        Me.LabelControl5.Text = "Observación :"
        '
        'deFechaInicio
        '
        Me.deFechaInicio.EditValue = Nothing
        Me.deFechaInicio.Location = New System.Drawing.Point(356, 42)
        Me.deFechaInicio.MenuManager = Me.BarManager1
        Me.deFechaInicio.Name = "deFechaInicio"
        Me.deFechaInicio.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deFechaInicio.Properties.Appearance.Options.UseFont = True
        Me.deFechaInicio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaInicio.Properties.LookAndFeel.SkinName = "Black"
        Me.deFechaInicio.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deFechaInicio.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFechaInicio.Size = New System.Drawing.Size(105, 21)
        Me.deFechaInicio.TabIndex = 2239
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(280, 45)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(72, 14)
        Me.LabelControl1.TabIndex = 2240
        Me.LabelControl1.Text = "Fecha Inicio :"
        '
        'lblErrores
        '
        Me.lblErrores.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.lblErrores.Location = New System.Drawing.Point(140, 170)
        Me.lblErrores.Name = "lblErrores"
        Me.lblErrores.Size = New System.Drawing.Size(295, 14)
        Me.lblErrores.TabIndex = 2247
        Me.lblErrores.Text = "SE ENCONTRARON 0 CÓDIGOS CON PROBLEMAS."
        '
        'Proveedor
        '
        Me.Proveedor.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Proveedor.Location = New System.Drawing.Point(74, 68)
        Me.Proveedor.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.Proveedor.Name = "Proveedor"
        Me.Proveedor.Size = New System.Drawing.Size(65, 16)
        Me.Proveedor.TabIndex = 2253
        Me.Proveedor.Text = "Proveedor :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'cboAuxiliar
        '
        Me.cboAuxiliar.Agregar = False
        Me.cboAuxiliar.CargarTodo = True
        Me.cboAuxiliar.Codigo = Nothing
        Me.cboAuxiliar.Descripcion = Nothing
        Me.cboAuxiliar.Editar = False
        Me.cboAuxiliar.Filtro = "a.tipo_persona=1"
        Me.cboAuxiliar.Flag_Masivo = False
        Me.cboAuxiliar.Flag_Sede_Central = False
        Me.cboAuxiliar.Fuente = New System.Drawing.Font("Arial", 9.75!)
        Me.cboAuxiliar.Location = New System.Drawing.Point(140, 65)
        Me.cboAuxiliar.Modulo = TelviZo.BusinessEntities.General.eModulo.Desconocido
        Me.cboAuxiliar.Mostrar_Codigo = False
        Me.cboAuxiliar.Name = "cboAuxiliar"
        Me.cboAuxiliar.Siguiente_Control = True
        Me.cboAuxiliar.Size = New System.Drawing.Size(435, 22)
        Me.cboAuxiliar.TabIndex = 2252
        Me.cboAuxiliar.Tabla = Nothing
        Me.cboAuxiliar.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.ninguno
        Me.cboAuxiliar.VerRegistro = False
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Location = New System.Drawing.Point(60, 93)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(79, 16)
        Me.LabelControl10.TabIndex = 2259
        Me.LabelControl10.Text = "Forma Pago :"
        '
        'cbFormaPago
        '
        Me.cbFormaPago.EnterMoveNextControl = True
        Me.cbFormaPago.Location = New System.Drawing.Point(140, 90)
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
        Me.cbFormaPago.TabIndex = 2258
        '
        'cbAlmacen
        '
        Me.cbAlmacen.EnterMoveNextControl = True
        Me.cbAlmacen.Location = New System.Drawing.Point(140, 115)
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
        Me.cbAlmacen.Size = New System.Drawing.Size(321, 21)
        Me.cbAlmacen.TabIndex = 2282
        '
        'lblAlmacen
        '
        Me.lblAlmacen.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlmacen.Location = New System.Drawing.Point(80, 118)
        Me.lblAlmacen.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.lblAlmacen.Name = "lblAlmacen"
        Me.lblAlmacen.Size = New System.Drawing.Size(59, 16)
        Me.lblAlmacen.TabIndex = 2281
        Me.lblAlmacen.Text = "Almacén :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Location = New System.Drawing.Point(28, 44)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(111, 16)
        Me.LabelControl2.TabIndex = 2287
        Me.LabelControl2.Text = "Nro Orden Cliente :"
        '
        'txtOrdenCliente
        '
        Me.txtOrdenCliente.Location = New System.Drawing.Point(140, 42)
        Me.txtOrdenCliente.MenuManager = Me.BarManager1
        Me.txtOrdenCliente.Name = "txtOrdenCliente"
        Me.txtOrdenCliente.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.txtOrdenCliente.Properties.Appearance.Options.UseFont = True
        Me.txtOrdenCliente.Properties.Mask.EditMask = "f0"
        Me.txtOrdenCliente.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtOrdenCliente.Size = New System.Drawing.Size(134, 21)
        Me.txtOrdenCliente.TabIndex = 2289
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Location = New System.Drawing.Point(474, 45)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(112, 14)
        Me.LabelControl3.TabIndex = 2295
        Me.LabelControl3.Text = "Fecha Vencimiento :"
        '
        'deFechaFin
        '
        Me.deFechaFin.EditValue = Nothing
        Me.deFechaFin.Location = New System.Drawing.Point(589, 42)
        Me.deFechaFin.MenuManager = Me.BarManager1
        Me.deFechaFin.Name = "deFechaFin"
        Me.deFechaFin.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deFechaFin.Properties.Appearance.Options.UseFont = True
        Me.deFechaFin.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaFin.Properties.LookAndFeel.SkinName = "Black"
        Me.deFechaFin.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deFechaFin.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFechaFin.Size = New System.Drawing.Size(105, 21)
        Me.deFechaFin.TabIndex = 2294
        '
        'PedidosTortevexProceso
        '
        Me.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1020, 533)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.deFechaFin)
        Me.Controls.Add(Me.txtOrdenCliente)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.cbAlmacen)
        Me.Controls.Add(Me.lblAlmacen)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.cbFormaPago)
        Me.Controls.Add(Me.Proveedor)
        Me.Controls.Add(Me.cboAuxiliar)
        Me.Controls.Add(Me.lblErrores)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.deFechaInicio)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.txtObs)
        Me.Controls.Add(Me.gcVentas)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "PedidosTortevexProceso"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Importar Pedido Tortevex"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcVentas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvVentas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboMarcas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaInicio.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbFormaPago.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbAlmacen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOrdenCliente.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaFin.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaFin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents btnImportar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents gcVentas As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvVentas As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCodigo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents cboMarcas As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents btnExpotar2 As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnExportar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents beProgress As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deFechaInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtObs As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnProcesar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarLargeButtonItem1 As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents lblErrores As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Proveedor As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboAuxiliar As UC_Buscador_Nuevo
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbFormaPago As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cbAlmacen As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblAlmacen As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOrdenCliente As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deFechaFin As DevExpress.XtraEditors.DateEdit

End Class
