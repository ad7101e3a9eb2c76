<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VentaRapidaNuevaNCLocalIgualPadre
    Inherits DevExpress.XtraEditors.XtraForm

    'Form invalida a Dispose para limpiar la lista de componentes.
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
		Me.btnLimpiar = New DevExpress.XtraBars.BarLargeButtonItem()
		Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
		Me.Bar1 = New DevExpress.XtraBars.Bar()
		Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
		Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
		Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
		Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
		Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
		Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
		Me.btnGuardar = New DevExpress.XtraBars.BarLargeButtonItem()
		Me.BarLargeButtonItem1 = New DevExpress.XtraBars.BarLargeButtonItem()
		Me.btnImprimir = New DevExpress.XtraBars.BarLargeButtonItem()
		Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
		Me.gcPrincipal = New DevExpress.XtraGrid.GridControl()
		Me.gvPrincipal = New DevExpress.XtraGrid.Views.Grid.GridView()
		Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.chkActive = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
		Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
		Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
		Me.chkActivo = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
		Me.cboCodigo = New Mantenimientos.Win.UC_Buscador_Nuevo()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.lblcomenntario = New System.Windows.Forms.Label()
		CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.gcPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.gvPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkActive, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkActivo, System.ComponentModel.ISupportInitialize).BeginInit()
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
		Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnGuardar, Me.btnSalir, Me.BarStaticItem1, Me.BarLargeButtonItem1, Me.btnImprimir, Me.btnLimpiar})
		Me.BarManager1.MainMenu = Me.Bar1
		Me.BarManager1.MaxItemId = 8
		Me.BarManager1.StatusBar = Me.Bar3
		'
		'Bar3
		'
		Me.Bar3.BarAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.25!)
		Me.Bar3.BarAppearance.Normal.Options.UseFont = True
		Me.Bar3.BarName = "Status bar"
		Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
		Me.Bar3.DockCol = 0
		Me.Bar3.DockRow = 0
		Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
		Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnLimpiar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
		Me.Bar3.OptionsBar.AllowQuickCustomization = False
		Me.Bar3.OptionsBar.DisableClose = True
		Me.Bar3.OptionsBar.DisableCustomization = True
		Me.Bar3.OptionsBar.DrawDragBorder = False
		Me.Bar3.OptionsBar.UseWholeRow = True
		Me.Bar3.Text = "Status bar"
		'
		'btnLimpiar
		'
		Me.btnLimpiar.Caption = "Limpiar Código"
		Me.btnLimpiar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
		Me.btnLimpiar.Id = 7
		Me.btnLimpiar.LargeGlyph = My.Resources.Resources.trash_can
		Me.btnLimpiar.Name = "btnLimpiar"
		'
		'btnSalir
		'
		Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
		Me.btnSalir.Caption = "Terminar"
		Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
		Me.btnSalir.Id = 3
		Me.btnSalir.LargeGlyph = My.Resources.Resources._next
		Me.btnSalir.Name = "btnSalir"
		'
		'Bar1
		'
		Me.Bar1.BarName = "Custom 3"
		Me.Bar1.DockCol = 0
		Me.Bar1.DockRow = 0
		Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
		Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarStaticItem1, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
		Me.Bar1.OptionsBar.AllowQuickCustomization = False
		Me.Bar1.OptionsBar.DrawDragBorder = False
		Me.Bar1.OptionsBar.RotateWhenVertical = False
		Me.Bar1.Text = "Custom 3"
		'
		'BarStaticItem1
		'
		Me.BarStaticItem1.Caption = "Verificar Padre"
		Me.BarStaticItem1.Glyph = My.Resources.Resources.green_button
		Me.BarStaticItem1.Id = 4
		Me.BarStaticItem1.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 14.0!)
		Me.BarStaticItem1.ItemAppearance.Normal.Options.UseFont = True
		Me.BarStaticItem1.Name = "BarStaticItem1"
		Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
		'
		'BarAndDockingController1
		'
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
		Me.barDockControlTop.Size = New System.Drawing.Size(750, 30)
		'
		'barDockControlBottom
		'
		Me.barDockControlBottom.CausesValidation = False
		Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
		Me.barDockControlBottom.Location = New System.Drawing.Point(0, 403)
		Me.barDockControlBottom.Size = New System.Drawing.Size(750, 34)
		'
		'barDockControlLeft
		'
		Me.barDockControlLeft.CausesValidation = False
		Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
		Me.barDockControlLeft.Location = New System.Drawing.Point(0, 30)
		Me.barDockControlLeft.Size = New System.Drawing.Size(0, 373)
		'
		'barDockControlRight
		'
		Me.barDockControlRight.CausesValidation = False
		Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
		Me.barDockControlRight.Location = New System.Drawing.Point(750, 30)
		Me.barDockControlRight.Size = New System.Drawing.Size(0, 373)
		'
		'btnGuardar
		'
		Me.btnGuardar.Caption = "Generar Ingreso [F5]"
		Me.btnGuardar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
		Me.btnGuardar.Id = 2
		Me.btnGuardar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
		Me.btnGuardar.LargeGlyph = My.Resources.Resources.accept1
		Me.btnGuardar.Name = "btnGuardar"
		'
		'BarLargeButtonItem1
		'
		Me.BarLargeButtonItem1.Caption = "Agregar"
		Me.BarLargeButtonItem1.Id = 5
		Me.BarLargeButtonItem1.Name = "BarLargeButtonItem1"
		'
		'btnImprimir
		'
		Me.btnImprimir.Caption = "Checklist [F1]"
		Me.btnImprimir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
		Me.btnImprimir.Id = 6
		Me.btnImprimir.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F1)
		Me.btnImprimir.LargeGlyph = My.Resources.Resources.printer_accept
		Me.btnImprimir.Name = "btnImprimir"
		Me.btnImprimir.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
		'
		'gcPrincipal
		'
		Me.gcPrincipal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
					Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.gcPrincipal.Location = New System.Drawing.Point(0, 65)
		Me.gcPrincipal.MainView = Me.gvPrincipal
		Me.gcPrincipal.MenuManager = Me.BarManager1
		Me.gcPrincipal.Name = "gcPrincipal"
		Me.gcPrincipal.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1, Me.RepositoryItemButtonEdit1, Me.chkActivo, Me.chkActive})
		Me.gcPrincipal.Size = New System.Drawing.Size(750, 337)
		Me.gcPrincipal.TabIndex = 52
		Me.gcPrincipal.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvPrincipal})
		'
		'gvPrincipal
		'
		Me.gvPrincipal.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
		Me.gvPrincipal.Appearance.FooterPanel.Options.UseFont = True
		Me.gvPrincipal.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
		Me.gvPrincipal.Appearance.HeaderPanel.Options.UseFont = True
		Me.gvPrincipal.Appearance.HeaderPanel.Options.UseTextOptions = True
		Me.gvPrincipal.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.gvPrincipal.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn12, Me.GridColumn11, Me.GridColumn1, Me.GridColumn13, Me.GridColumn2, Me.GridColumn3, Me.GridColumn8, Me.GridColumn10, Me.GridColumn9, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7})
		Me.gvPrincipal.GridControl = Me.gcPrincipal
		Me.gvPrincipal.Name = "gvPrincipal"
		Me.gvPrincipal.OptionsBehavior.AllowIncrementalSearch = True
		Me.gvPrincipal.OptionsCustomization.AllowColumnMoving = False
		Me.gvPrincipal.OptionsCustomization.AllowFilter = False
		Me.gvPrincipal.OptionsPrint.PrintDetails = True
		Me.gvPrincipal.OptionsPrint.PrintFilterInfo = True
		Me.gvPrincipal.OptionsSelection.InvertSelection = True
		Me.gvPrincipal.OptionsSelection.MultiSelect = True
		Me.gvPrincipal.OptionsView.AutoCalcPreviewLineCount = True
		Me.gvPrincipal.OptionsView.ColumnAutoWidth = False
		Me.gvPrincipal.OptionsView.EnableAppearanceEvenRow = True
		Me.gvPrincipal.OptionsView.EnableAppearanceOddRow = True
		Me.gvPrincipal.OptionsView.ShowAutoFilterRow = True
		Me.gvPrincipal.OptionsView.ShowFooter = True
		Me.gvPrincipal.OptionsView.ShowGroupPanel = False
		'
		'GridColumn12
		'
		Me.GridColumn12.Caption = "Item"
		Me.GridColumn12.ColumnEdit = Me.chkActive
		Me.GridColumn12.FieldName = "chkActivo"
		Me.GridColumn12.Name = "GridColumn12"
		Me.GridColumn12.Visible = True
		Me.GridColumn12.VisibleIndex = 0
		'
		'chkActive
		'
		Me.chkActive.AutoHeight = False
		Me.chkActive.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
		Me.chkActive.Name = "chkActive"
		Me.chkActive.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
		'
		'GridColumn11
		'
		Me.GridColumn11.Caption = "Código Padre"
		Me.GridColumn11.FieldName = "codigo_padre"
		Me.GridColumn11.Name = "GridColumn11"
		Me.GridColumn11.OptionsColumn.AllowEdit = False
		Me.GridColumn11.Visible = True
		Me.GridColumn11.VisibleIndex = 1
		'
		'GridColumn1
		'
		Me.GridColumn1.Caption = "Código"
		Me.GridColumn1.FieldName = "codigo_producto"
		Me.GridColumn1.Name = "GridColumn1"
		Me.GridColumn1.OptionsColumn.AllowEdit = False
		Me.GridColumn1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "codigo_producto", "N° Registros {0}")})
		Me.GridColumn1.Visible = True
		Me.GridColumn1.VisibleIndex = 2
		'
		'GridColumn13
		'
		Me.GridColumn13.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.GridColumn13.AppearanceCell.Options.UseBackColor = True
		Me.GridColumn13.Caption = "Código Nuevo"
		Me.GridColumn13.FieldName = "codigo_producto_new"
		Me.GridColumn13.Name = "GridColumn13"
		Me.GridColumn13.OptionsColumn.AllowEdit = False
		Me.GridColumn13.Visible = True
		Me.GridColumn13.VisibleIndex = 3
		'
		'GridColumn2
		'
		Me.GridColumn2.Caption = "Descripción"
		Me.GridColumn2.FieldName = "producto"
		Me.GridColumn2.Name = "GridColumn2"
		Me.GridColumn2.OptionsColumn.AllowEdit = False
		Me.GridColumn2.Visible = True
		Me.GridColumn2.VisibleIndex = 4
		'
		'GridColumn3
		'
		Me.GridColumn3.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.GridColumn3.AppearanceCell.Options.UseBackColor = True
		Me.GridColumn3.AppearanceCell.Options.UseFont = True
		Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
		Me.GridColumn3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.GridColumn3.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
		Me.GridColumn3.AppearanceHeader.Options.UseFont = True
		Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
		Me.GridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.GridColumn3.Caption = "Cant Nueva"
		Me.GridColumn3.DisplayFormat.FormatString = "n"
		Me.GridColumn3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.GridColumn3.FieldName = "cantidad_new"
		Me.GridColumn3.GroupFormat.FormatString = "n"
		Me.GridColumn3.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.GridColumn3.Name = "GridColumn3"
		Me.GridColumn3.OptionsColumn.AllowEdit = False
		Me.GridColumn3.Visible = True
		Me.GridColumn3.VisibleIndex = 6
		'
		'GridColumn8
		'
		Me.GridColumn8.AppearanceCell.Options.UseFont = True
		Me.GridColumn8.AppearanceCell.Options.UseTextOptions = True
		Me.GridColumn8.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.GridColumn8.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
		Me.GridColumn8.AppearanceHeader.Options.UseFont = True
		Me.GridColumn8.AppearanceHeader.Options.UseTextOptions = True
		Me.GridColumn8.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.GridColumn8.Caption = "Saldo"
		Me.GridColumn8.DisplayFormat.FormatString = "n"
		Me.GridColumn8.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.GridColumn8.FieldName = "saldo"
		Me.GridColumn8.GroupFormat.FormatString = "n"
		Me.GridColumn8.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.GridColumn8.Name = "GridColumn8"
		Me.GridColumn8.OptionsColumn.AllowEdit = False
		Me.GridColumn8.Visible = True
		Me.GridColumn8.VisibleIndex = 7
		'
		'GridColumn10
		'
		Me.GridColumn10.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.GridColumn10.AppearanceCell.Options.UseBackColor = True
		Me.GridColumn10.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.GridColumn10.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
		Me.GridColumn10.AppearanceHeader.Options.UseFont = True
		Me.GridColumn10.AppearanceHeader.Options.UseTextOptions = True
		Me.GridColumn10.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.GridColumn10.Caption = "Es Padre"
		Me.GridColumn10.FieldName = "cant_devolver"
		Me.GridColumn10.Name = "GridColumn10"
		Me.GridColumn10.OptionsColumn.AllowEdit = False
		Me.GridColumn10.Visible = True
		Me.GridColumn10.VisibleIndex = 5
		'
		'GridColumn9
		'
		Me.GridColumn9.Caption = "Stock"
		Me.GridColumn9.FieldName = "stock_fecha"
		Me.GridColumn9.Name = "GridColumn9"
		Me.GridColumn9.OptionsColumn.AllowEdit = False
		'
		'GridColumn4
		'
		Me.GridColumn4.Caption = "P.Unit"
		Me.GridColumn4.FieldName = "precio_unitario"
		Me.GridColumn4.Name = "GridColumn4"
		Me.GridColumn4.OptionsColumn.AllowEdit = False
		'
		'GridColumn5
		'
		Me.GridColumn5.Caption = "% Desc."
		Me.GridColumn5.FieldName = "porc_descuento"
		Me.GridColumn5.Name = "GridColumn5"
		Me.GridColumn5.OptionsColumn.AllowEdit = False
		'
		'GridColumn6
		'
		Me.GridColumn6.Caption = "Impuesto"
		Me.GridColumn6.FieldName = "importe_impuesto"
		Me.GridColumn6.Name = "GridColumn6"
		Me.GridColumn6.OptionsColumn.AllowEdit = False
		'
		'GridColumn7
		'
		Me.GridColumn7.Caption = "Total"
		Me.GridColumn7.FieldName = "importe_total"
		Me.GridColumn7.Name = "GridColumn7"
		Me.GridColumn7.OptionsColumn.AllowEdit = False
		'
		'RepositoryItemTextEdit1
		'
		Me.RepositoryItemTextEdit1.AutoHeight = False
		Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
		'
		'RepositoryItemButtonEdit1
		'
		Me.RepositoryItemButtonEdit1.AutoHeight = False
		Me.RepositoryItemButtonEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
		Me.RepositoryItemButtonEdit1.Name = "RepositoryItemButtonEdit1"
		'
		'chkActivo
		'
		Me.chkActivo.AutoHeight = False
		Me.chkActivo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.chkActivo.Name = "chkActivo"
		'
		'cboCodigo
		'
		Me.cboCodigo.ActivaLimpiarSinBusqueda = False
		Me.cboCodigo.Agregar = False
		Me.cboCodigo.CargarTodo = False
		Me.cboCodigo.Codigo = Nothing
		Me.cboCodigo.Descripcion = Nothing
		Me.cboCodigo.Editar = False
		Me.cboCodigo.Filtro = Nothing
		Me.cboCodigo.Flag_Masivo = False
		Me.cboCodigo.Flag_Sede_Central = False
		Me.cboCodigo.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
		Me.cboCodigo.Location = New System.Drawing.Point(60, 36)
		Me.cboCodigo.Modulo = TelviZo.BusinessEntities.General.eModulo.Ventas
		Me.cboCodigo.Mostrar_Codigo = False
		Me.cboCodigo.Name = "cboCodigo"
		Me.cboCodigo.Siguiente_Control = False
		Me.cboCodigo.Size = New System.Drawing.Size(286, 22)
		Me.cboCodigo.TabIndex = 0
		Me.cboCodigo.Tabla = Nothing
		Me.cboCodigo.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Inventario_FacturasReposicion
		Me.cboCodigo.VerRegistro = False
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!)
		Me.Label1.Location = New System.Drawing.Point(12, 40)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(47, 13)
		Me.Label1.TabIndex = 55
		Me.Label1.Text = "Código :"
		'
		'lblcomenntario
		'
		Me.lblcomenntario.AutoSize = True
		Me.lblcomenntario.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.lblcomenntario.Font = New System.Drawing.Font("Tahoma", 10.0!)
		Me.lblcomenntario.Location = New System.Drawing.Point(352, 38)
		Me.lblcomenntario.Name = "lblcomenntario"
		Me.lblcomenntario.Size = New System.Drawing.Size(0, 17)
		Me.lblcomenntario.TabIndex = 54
		'
		'VentaRapidaNuevaNCLocalIgualPadre
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(750, 437)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.lblcomenntario)
		Me.Controls.Add(Me.cboCodigo)
		Me.Controls.Add(Me.gcPrincipal)
		Me.Controls.Add(Me.barDockControlLeft)
		Me.Controls.Add(Me.barDockControlRight)
		Me.Controls.Add(Me.barDockControlBottom)
		Me.Controls.Add(Me.barDockControlTop)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Name = "VentaRapidaNuevaNCLocalIgualPadre"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.gcPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.gvPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.chkActive, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.chkActivo, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents btnGuardar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarLargeButtonItem1 As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboCodigo As UC_Buscador_Nuevo
    Friend WithEvents gcPrincipal As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvPrincipal As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnImprimir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents lblcomenntario As System.Windows.Forms.Label
    Friend WithEvents btnLimpiar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkActivo As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents RepositoryItemButtonEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents chkActive As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
End Class
