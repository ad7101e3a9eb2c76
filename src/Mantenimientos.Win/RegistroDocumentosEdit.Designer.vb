<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RegistroDocumentosEdit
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
        Me.btnGuardar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btnImprimir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.DT_Contabilidad1 = New Reportes.Win.DT_Contabilidad()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.gcDetalle = New DevExpress.XtraGrid.GridControl()
        Me.gvDetalle = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cb_Empresa = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cb_Sucursal = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txt_AnoDoc = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtMesDoc = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cbTipo = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtNroSerie = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtcorrelativo_inicial = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtCorrelativoFin = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtGlosaDet = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.check_ctabco = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.ch_ctabco = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.chkComprasBanco = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.btnEliminarOrden = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAgregarOrden = New DevExpress.XtraEditors.SimpleButton()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.cbArea = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtUsuarioRegistro = New DevExpress.XtraEditors.TextEdit()
        Me.txtUsuarioResponsable = New DevExpress.XtraEditors.TextEdit()
        Me.lblUsuarioResponsable = New DevExpress.XtraEditors.LabelControl()
        Me.lblUsuario = New DevExpress.XtraEditors.LabelControl()
        Me.cbUbicacion = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblUbicacion = New DevExpress.XtraEditors.LabelControl()
        Me.cbFila = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblFilaa = New DevExpress.XtraEditors.LabelControl()
        Me.cbAreaUbicacion = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblAreaUbicacion = New DevExpress.XtraEditors.LabelControl()
        Me.cbZona = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblZona = New DevExpress.XtraEditors.LabelControl()
        Me.cbAlmacen = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.deVencimiento = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.deFechaRegistro = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtGlosa = New DevExpress.XtraEditors.TextEdit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DT_Contabilidad1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.gcDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cb_Empresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cb_Sucursal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_AnoDoc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMesDoc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbTipo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNroSerie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtcorrelativo_inicial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCorrelativoFin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGlosaDet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.check_ctabco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ch_ctabco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkComprasBanco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.cbArea.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUsuarioRegistro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUsuarioResponsable.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbUbicacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbFila.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbAreaUbicacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbZona.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbAlmacen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deVencimiento.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deVencimiento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaRegistro.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaRegistro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGlosa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnGuardar, Me.btnSalir, Me.btnImprimir, Me.BarStaticItem1})
        Me.BarManager1.MainMenu = Me.Bar1
        Me.BarManager1.MaxItemId = 6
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
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnGuardar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DisableClose = True
        Me.Bar3.OptionsBar.DisableCustomization = True
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnGuardar
        '
        Me.btnGuardar.Caption = "Guardar"
        Me.btnGuardar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnGuardar.Id = 2
        Me.btnGuardar.LargeGlyph = Global.Mantenimientos.Win.My.Resources.Resources.accept1
        Me.btnGuardar.Name = "btnGuardar"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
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
        Me.Bar1.FloatLocation = New System.Drawing.Point(699, 144)
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarStaticItem1, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.RotateWhenVertical = False
        Me.Bar1.Text = "Custom 3"
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Caption = "DOCUMENTO"
        Me.BarStaticItem1.Glyph = Global.Mantenimientos.Win.My.Resources.Resources.green_button
        Me.BarStaticItem1.Id = 5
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
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlTop.Size = New System.Drawing.Size(1104, 38)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 623)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1104, 44)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 38)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 585)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1104, 38)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 585)
        '
        'btnImprimir
        '
        Me.btnImprimir.Caption = "Imprimir"
        Me.btnImprimir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnImprimir.Id = 4
        Me.btnImprimir.LargeGlyph = Global.Mantenimientos.Win.My.Resources.Resources.printer
        Me.btnImprimir.Name = "btnImprimir"
        '
        'DT_Contabilidad1
        '
        Me.DT_Contabilidad1.DataSetName = "DT_Contabilidad"
        Me.DT_Contabilidad1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Name = "GridView1"
        '
        'GroupControl4
        '
        Me.GroupControl4.Appearance.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupControl4.Appearance.Options.UseBackColor = True
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.Controls.Add(Me.gcDetalle)
        Me.GroupControl4.Controls.Add(Me.btnEliminarOrden)
        Me.GroupControl4.Controls.Add(Me.btnAgregarOrden)
        Me.GroupControl4.Location = New System.Drawing.Point(9, 278)
        Me.GroupControl4.LookAndFeel.SkinName = "Blue"
        Me.GroupControl4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(1083, 337)
        Me.GroupControl4.TabIndex = 9
        Me.GroupControl4.Text = "Detalle"
        '
        'gcDetalle
        '
        Me.gcDetalle.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gcDetalle.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.gcDetalle.Location = New System.Drawing.Point(2, 31)
        Me.gcDetalle.LookAndFeel.SkinName = "Black"
        Me.gcDetalle.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcDetalle.MainView = Me.gvDetalle
        Me.gcDetalle.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.gcDetalle.Name = "gcDetalle"
        Me.gcDetalle.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.check_ctabco, Me.txt_AnoDoc, Me.cb_Empresa, Me.cb_Sucursal, Me.ch_ctabco, Me.cbTipo, Me.chkComprasBanco, Me.txtMesDoc, Me.txtNroSerie, Me.txtcorrelativo_inicial, Me.txtCorrelativoFin, Me.txtGlosaDet})
        Me.gcDetalle.Size = New System.Drawing.Size(1041, 300)
        Me.gcDetalle.TabIndex = 11
        Me.gcDetalle.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvDetalle})
        '
        'gvDetalle
        '
        Me.gvDetalle.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvDetalle.Appearance.FooterPanel.Options.UseFont = True
        Me.gvDetalle.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvDetalle.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvDetalle.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvDetalle.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvDetalle.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn18, Me.GridColumn17, Me.GridColumn1, Me.GridColumn2, Me.GridColumn3})
        Me.gvDetalle.FixedLineWidth = 1
        Me.gvDetalle.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.gvDetalle.GridControl = Me.gcDetalle
        Me.gvDetalle.GroupFormat = "{2}  {1}"
        Me.gvDetalle.GroupPanelText = "Arrastre aqui las columnas que desea agrupar"
        Me.gvDetalle.Name = "gvDetalle"
        Me.gvDetalle.OptionsBehavior.AllowIncrementalSearch = True
        Me.gvDetalle.OptionsPrint.AutoWidth = False
        Me.gvDetalle.OptionsPrint.PrintDetails = True
        Me.gvDetalle.OptionsPrint.PrintFilterInfo = True
        Me.gvDetalle.OptionsSelection.MultiSelect = True
        Me.gvDetalle.OptionsView.AutoCalcPreviewLineCount = True
        Me.gvDetalle.OptionsView.ColumnAutoWidth = False
        Me.gvDetalle.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.Button
        Me.gvDetalle.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.gvDetalle.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.gvDetalle.OptionsView.ShowGroupPanel = False
        Me.gvDetalle.PaintStyleName = "Skin"
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Código"
        Me.GridColumn12.FieldName = "idsecuencia"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.OptionsColumn.AllowEdit = False
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 0
        Me.GridColumn12.Width = 68
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Empresa"
        Me.GridColumn13.ColumnEdit = Me.cb_Empresa
        Me.GridColumn13.FieldName = "idempresa"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 1
        Me.GridColumn13.Width = 46
        '
        'cb_Empresa
        '
        Me.cb_Empresa.AutoHeight = False
        Me.cb_Empresa.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cb_Empresa.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cb_Empresa.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idempresa", "idempresa", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("empresa", "empresa")})
        Me.cb_Empresa.DisplayMember = "empresa"
        Me.cb_Empresa.Name = "cb_Empresa"
        Me.cb_Empresa.NullText = ""
        Me.cb_Empresa.ShowFooter = False
        Me.cb_Empresa.ShowHeader = False
        Me.cb_Empresa.ShowLines = False
        Me.cb_Empresa.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cb_Empresa.ValueMember = "idempresa"
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Sucursal"
        Me.GridColumn14.ColumnEdit = Me.cb_Sucursal
        Me.GridColumn14.FieldName = "IDSUCURSAL"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 2
        Me.GridColumn14.Width = 57
        '
        'cb_Sucursal
        '
        Me.cb_Sucursal.AutoHeight = False
        Me.cb_Sucursal.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cb_Sucursal.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cb_Sucursal.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IDSUCURSAL", "IDSUCURSAL", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("SUCURSAL", "SUCURSAL")})
        Me.cb_Sucursal.DisplayMember = "SUCURSAL"
        Me.cb_Sucursal.Name = "cb_Sucursal"
        Me.cb_Sucursal.NullText = ""
        Me.cb_Sucursal.ShowFooter = False
        Me.cb_Sucursal.ShowHeader = False
        Me.cb_Sucursal.ShowLines = False
        Me.cb_Sucursal.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cb_Sucursal.ValueMember = "IDSUCURSAL"
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Año Doc."
        Me.GridColumn15.ColumnEdit = Me.txt_AnoDoc
        Me.GridColumn15.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn15.FieldName = "ano_documento"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 3
        Me.GridColumn15.Width = 95
        '
        'txt_AnoDoc
        '
        Me.txt_AnoDoc.AutoHeight = False
        Me.txt_AnoDoc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt_AnoDoc.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txt_AnoDoc.Name = "txt_AnoDoc"
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Mes Doc."
        Me.GridColumn16.ColumnEdit = Me.txtMesDoc
        Me.GridColumn16.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn16.FieldName = "mes_documento"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 4
        Me.GridColumn16.Width = 71
        '
        'txtMesDoc
        '
        Me.txtMesDoc.AutoHeight = False
        Me.txtMesDoc.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtMesDoc.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtMesDoc.Name = "txtMesDoc"
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Tipo"
        Me.GridColumn18.ColumnEdit = Me.cbTipo
        Me.GridColumn18.FieldName = "idubicacion_tipo"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 5
        Me.GridColumn18.Width = 65
        '
        'cbTipo
        '
        Me.cbTipo.AutoHeight = False
        Me.cbTipo.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cbTipo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbTipo.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idubicacion_tipo", "idubicacion_tipo", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ubicacion_tipo", "ubicacion_tipo")})
        Me.cbTipo.DisplayMember = "ubicacion_tipo"
        Me.cbTipo.Name = "cbTipo"
        Me.cbTipo.NullText = ""
        Me.cbTipo.ShowFooter = False
        Me.cbTipo.ShowHeader = False
        Me.cbTipo.ShowLines = False
        Me.cbTipo.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cbTipo.ValueMember = "idubicacion_tipo"
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Nro. Serie"
        Me.GridColumn17.ColumnEdit = Me.txtNroSerie
        Me.GridColumn17.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn17.FieldName = "numero_serie"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 6
        Me.GridColumn17.Width = 73
        '
        'txtNroSerie
        '
        Me.txtNroSerie.AutoHeight = False
        Me.txtNroSerie.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtNroSerie.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtNroSerie.Name = "txtNroSerie"
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Correlativo Ini."
        Me.GridColumn1.ColumnEdit = Me.txtcorrelativo_inicial
        Me.GridColumn1.FieldName = "correlativo_inicial"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 7
        '
        'txtcorrelativo_inicial
        '
        Me.txtcorrelativo_inicial.AutoHeight = False
        Me.txtcorrelativo_inicial.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtcorrelativo_inicial.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtcorrelativo_inicial.Name = "txtcorrelativo_inicial"
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Correlativo Fin"
        Me.GridColumn2.ColumnEdit = Me.txtCorrelativoFin
        Me.GridColumn2.FieldName = "correlativo_final"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 8
        '
        'txtCorrelativoFin
        '
        Me.txtCorrelativoFin.AutoHeight = False
        Me.txtCorrelativoFin.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtCorrelativoFin.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtCorrelativoFin.Name = "txtCorrelativoFin"
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Glosa"
        Me.GridColumn3.ColumnEdit = Me.txtGlosaDet
        Me.GridColumn3.FieldName = "glosa"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 9
        '
        'txtGlosaDet
        '
        Me.txtGlosaDet.AutoHeight = False
        Me.txtGlosaDet.Name = "txtGlosaDet"
        '
        'check_ctabco
        '
        Me.check_ctabco.AutoHeight = False
        Me.check_ctabco.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.check_ctabco.Name = "check_ctabco"
        Me.check_ctabco.ValueChecked = "01"
        Me.check_ctabco.ValueUnchecked = "02"
        '
        'ch_ctabco
        '
        Me.ch_ctabco.AutoHeight = False
        Me.ch_ctabco.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.ch_ctabco.Name = "ch_ctabco"
        Me.ch_ctabco.ValueChecked = "S"
        Me.ch_ctabco.ValueUnchecked = "N"
        '
        'chkComprasBanco
        '
        Me.chkComprasBanco.AutoHeight = False
        Me.chkComprasBanco.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkComprasBanco.Name = "chkComprasBanco"
        Me.chkComprasBanco.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chkComprasBanco.ValueChecked = "S"
        Me.chkComprasBanco.ValueUnchecked = "N"
        '
        'btnEliminarOrden
        '
        Me.btnEliminarOrden.Image = Global.Mantenimientos.Win.My.Resources.Resources.delete2
        Me.btnEliminarOrden.Location = New System.Drawing.Point(1049, 67)
        Me.btnEliminarOrden.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnEliminarOrden.Name = "btnEliminarOrden"
        Me.btnEliminarOrden.Size = New System.Drawing.Size(29, 28)
        Me.btnEliminarOrden.TabIndex = 6
        '
        'btnAgregarOrden
        '
        Me.btnAgregarOrden.Image = Global.Mantenimientos.Win.My.Resources.Resources.add1
        Me.btnAgregarOrden.Location = New System.Drawing.Point(1049, 32)
        Me.btnAgregarOrden.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnAgregarOrden.Name = "btnAgregarOrden"
        Me.btnAgregarOrden.Size = New System.Drawing.Size(29, 28)
        Me.btnAgregarOrden.TabIndex = 5
        '
        'GridView2
        '
        Me.GridView2.Name = "GridView2"
        '
        'GridView3
        '
        Me.GridView3.Name = "GridView3"
        '
        'GridView4
        '
        Me.GridView4.Name = "GridView4"
        '
        'GridView5
        '
        Me.GridView5.Name = "GridView5"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.cbArea)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.txtUsuarioRegistro)
        Me.GroupControl1.Controls.Add(Me.txtUsuarioResponsable)
        Me.GroupControl1.Controls.Add(Me.lblUsuarioResponsable)
        Me.GroupControl1.Controls.Add(Me.lblUsuario)
        Me.GroupControl1.Controls.Add(Me.cbUbicacion)
        Me.GroupControl1.Controls.Add(Me.lblUbicacion)
        Me.GroupControl1.Controls.Add(Me.cbFila)
        Me.GroupControl1.Controls.Add(Me.lblFilaa)
        Me.GroupControl1.Controls.Add(Me.cbAreaUbicacion)
        Me.GroupControl1.Controls.Add(Me.lblAreaUbicacion)
        Me.GroupControl1.Controls.Add(Me.cbZona)
        Me.GroupControl1.Controls.Add(Me.lblZona)
        Me.GroupControl1.Controls.Add(Me.cbAlmacen)
        Me.GroupControl1.Controls.Add(Me.LabelControl19)
        Me.GroupControl1.Controls.Add(Me.deVencimiento)
        Me.GroupControl1.Controls.Add(Me.LabelControl17)
        Me.GroupControl1.Controls.Add(Me.deFechaRegistro)
        Me.GroupControl1.Controls.Add(Me.LabelControl11)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.txtGlosa)
        Me.GroupControl1.Location = New System.Drawing.Point(9, 46)
        Me.GroupControl1.LookAndFeel.SkinName = "Blue"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1083, 226)
        Me.GroupControl1.TabIndex = 11
        Me.GroupControl1.Text = "Datos Generales"
        '
        'cbArea
        '
        Me.cbArea.EnterMoveNextControl = True
        Me.cbArea.Location = New System.Drawing.Point(157, 33)
        Me.cbArea.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbArea.Name = "cbArea"
        Me.cbArea.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbArea.Properties.Appearance.Options.UseFont = True
        Me.cbArea.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbArea.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbArea.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbArea.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbArea.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbArea.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.cbArea.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbArea.Properties.AppearanceFocused.Options.UseFont = True
        Me.cbArea.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbArea.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cbArea.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cbArea.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbArea.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IDAREA", "IDAREA", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AREA", "AREA")})
        Me.cbArea.Properties.DisplayMember = "AREA"
        Me.cbArea.Properties.LookAndFeel.SkinName = "Black"
        Me.cbArea.Properties.NullText = ""
        Me.cbArea.Properties.ShowFooter = False
        Me.cbArea.Properties.ShowHeader = False
        Me.cbArea.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cbArea.Properties.ValueMember = "IDAREA"
        Me.cbArea.Size = New System.Drawing.Size(310, 24)
        Me.cbArea.TabIndex = 0
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.LabelControl1.Location = New System.Drawing.Point(658, 38)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(65, 18)
        Me.LabelControl1.TabIndex = 174
        Me.LabelControl1.Text = "Almacen :"
        '
        'txtUsuarioRegistro
        '
        Me.txtUsuarioRegistro.Location = New System.Drawing.Point(157, 64)
        Me.txtUsuarioRegistro.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtUsuarioRegistro.MenuManager = Me.BarManager1
        Me.txtUsuarioRegistro.Name = "txtUsuarioRegistro"
        Me.txtUsuarioRegistro.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtUsuarioRegistro.Size = New System.Drawing.Size(310, 22)
        Me.txtUsuarioRegistro.TabIndex = 1
        '
        'txtUsuarioResponsable
        '
        Me.txtUsuarioResponsable.Location = New System.Drawing.Point(157, 96)
        Me.txtUsuarioResponsable.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtUsuarioResponsable.MenuManager = Me.BarManager1
        Me.txtUsuarioResponsable.Name = "txtUsuarioResponsable"
        Me.txtUsuarioResponsable.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtUsuarioResponsable.Size = New System.Drawing.Size(312, 22)
        Me.txtUsuarioResponsable.TabIndex = 2
        '
        'lblUsuarioResponsable
        '
        Me.lblUsuarioResponsable.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.lblUsuarioResponsable.Location = New System.Drawing.Point(5, 94)
        Me.lblUsuarioResponsable.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblUsuarioResponsable.Name = "lblUsuarioResponsable"
        Me.lblUsuarioResponsable.Size = New System.Drawing.Size(144, 18)
        Me.lblUsuarioResponsable.TabIndex = 171
        Me.lblUsuarioResponsable.Text = "Usuario  Responsable:"
        '
        'lblUsuario
        '
        Me.lblUsuario.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.lblUsuario.Location = New System.Drawing.Point(34, 65)
        Me.lblUsuario.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblUsuario.Name = "lblUsuario"
        Me.lblUsuario.Size = New System.Drawing.Size(115, 18)
        Me.lblUsuario.TabIndex = 170
        Me.lblUsuario.Text = "Usuario  Registro:"
        '
        'cbUbicacion
        '
        Me.cbUbicacion.EnterMoveNextControl = True
        Me.cbUbicacion.Location = New System.Drawing.Point(732, 161)
        Me.cbUbicacion.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbUbicacion.Name = "cbUbicacion"
        Me.cbUbicacion.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbUbicacion.Properties.Appearance.Options.UseFont = True
        Me.cbUbicacion.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbUbicacion.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbUbicacion.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbUbicacion.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbUbicacion.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbUbicacion.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.cbUbicacion.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbUbicacion.Properties.AppearanceFocused.Options.UseFont = True
        Me.cbUbicacion.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbUbicacion.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cbUbicacion.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cbUbicacion.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbUbicacion.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idubicacion", "idubicacion", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ubicacion", "ubicacion"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("abreviado", "abreviado", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default])})
        Me.cbUbicacion.Properties.DisplayMember = "ubicacion"
        Me.cbUbicacion.Properties.LookAndFeel.SkinName = "Black"
        Me.cbUbicacion.Properties.NullText = ""
        Me.cbUbicacion.Properties.ShowFooter = False
        Me.cbUbicacion.Properties.ShowHeader = False
        Me.cbUbicacion.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cbUbicacion.Properties.ValueMember = "idubicacion"
        Me.cbUbicacion.Size = New System.Drawing.Size(310, 24)
        Me.cbUbicacion.TabIndex = 9
        '
        'lblUbicacion
        '
        Me.lblUbicacion.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.lblUbicacion.Location = New System.Drawing.Point(653, 164)
        Me.lblUbicacion.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblUbicacion.Name = "lblUbicacion"
        Me.lblUbicacion.Size = New System.Drawing.Size(70, 18)
        Me.lblUbicacion.TabIndex = 168
        Me.lblUbicacion.Text = "Ubicación :"
        '
        'cbFila
        '
        Me.cbFila.EnterMoveNextControl = True
        Me.cbFila.Location = New System.Drawing.Point(732, 129)
        Me.cbFila.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbFila.Name = "cbFila"
        Me.cbFila.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbFila.Properties.Appearance.Options.UseFont = True
        Me.cbFila.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbFila.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbFila.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbFila.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbFila.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbFila.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.cbFila.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbFila.Properties.AppearanceFocused.Options.UseFont = True
        Me.cbFila.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbFila.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cbFila.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cbFila.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbFila.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idubicacion_fila", "idubicacion_fila", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ubicacion_fila", "ubicacion_fila"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("abreviado", "abreviado", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default])})
        Me.cbFila.Properties.DisplayMember = "ubicacion_fila"
        Me.cbFila.Properties.LookAndFeel.SkinName = "Black"
        Me.cbFila.Properties.NullText = ""
        Me.cbFila.Properties.ShowFooter = False
        Me.cbFila.Properties.ShowHeader = False
        Me.cbFila.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cbFila.Properties.ValueMember = "idubicacion_fila"
        Me.cbFila.Size = New System.Drawing.Size(310, 24)
        Me.cbFila.TabIndex = 8
        '
        'lblFilaa
        '
        Me.lblFilaa.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.lblFilaa.Location = New System.Drawing.Point(693, 132)
        Me.lblFilaa.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblFilaa.Name = "lblFilaa"
        Me.lblFilaa.Size = New System.Drawing.Size(30, 18)
        Me.lblFilaa.TabIndex = 166
        Me.lblFilaa.Text = "Fila :"
        '
        'cbAreaUbicacion
        '
        Me.cbAreaUbicacion.EnterMoveNextControl = True
        Me.cbAreaUbicacion.Location = New System.Drawing.Point(732, 97)
        Me.cbAreaUbicacion.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbAreaUbicacion.Name = "cbAreaUbicacion"
        Me.cbAreaUbicacion.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbAreaUbicacion.Properties.Appearance.Options.UseFont = True
        Me.cbAreaUbicacion.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbAreaUbicacion.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbAreaUbicacion.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbAreaUbicacion.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbAreaUbicacion.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbAreaUbicacion.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.cbAreaUbicacion.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbAreaUbicacion.Properties.AppearanceFocused.Options.UseFont = True
        Me.cbAreaUbicacion.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbAreaUbicacion.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cbAreaUbicacion.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cbAreaUbicacion.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbAreaUbicacion.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idubicacion_area", "idubicacion_area", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ubicacion_area", "ubicacion_area"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("abreviado", "abreviado", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default])})
        Me.cbAreaUbicacion.Properties.DisplayMember = "ubicacion_area"
        Me.cbAreaUbicacion.Properties.LookAndFeel.SkinName = "Black"
        Me.cbAreaUbicacion.Properties.NullText = ""
        Me.cbAreaUbicacion.Properties.ShowFooter = False
        Me.cbAreaUbicacion.Properties.ShowHeader = False
        Me.cbAreaUbicacion.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cbAreaUbicacion.Properties.ValueMember = "idubicacion_area"
        Me.cbAreaUbicacion.Size = New System.Drawing.Size(310, 24)
        Me.cbAreaUbicacion.TabIndex = 7
        '
        'lblAreaUbicacion
        '
        Me.lblAreaUbicacion.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.lblAreaUbicacion.Location = New System.Drawing.Point(618, 99)
        Me.lblAreaUbicacion.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblAreaUbicacion.Name = "lblAreaUbicacion"
        Me.lblAreaUbicacion.Size = New System.Drawing.Size(105, 18)
        Me.lblAreaUbicacion.TabIndex = 164
        Me.lblAreaUbicacion.Text = "Área Ubicación :"
        '
        'cbZona
        '
        Me.cbZona.EnterMoveNextControl = True
        Me.cbZona.Location = New System.Drawing.Point(732, 65)
        Me.cbZona.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbZona.Name = "cbZona"
        Me.cbZona.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbZona.Properties.Appearance.Options.UseFont = True
        Me.cbZona.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbZona.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbZona.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbZona.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbZona.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbZona.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.cbZona.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbZona.Properties.AppearanceFocused.Options.UseFont = True
        Me.cbZona.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbZona.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cbZona.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cbZona.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbZona.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idubicacion_zona", "idubicacion_zona", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ubicacion_zona", "ubicacion_zona"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("abreviado", "abreviado", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default])})
        Me.cbZona.Properties.DisplayMember = "ubicacion_zona"
        Me.cbZona.Properties.LookAndFeel.SkinName = "Black"
        Me.cbZona.Properties.NullText = ""
        Me.cbZona.Properties.ShowFooter = False
        Me.cbZona.Properties.ShowHeader = False
        Me.cbZona.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cbZona.Properties.ValueMember = "idubicacion_zona"
        Me.cbZona.Size = New System.Drawing.Size(310, 24)
        Me.cbZona.TabIndex = 6
        '
        'lblZona
        '
        Me.lblZona.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.lblZona.Location = New System.Drawing.Point(681, 68)
        Me.lblZona.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblZona.Name = "lblZona"
        Me.lblZona.Size = New System.Drawing.Size(42, 18)
        Me.lblZona.TabIndex = 162
        Me.lblZona.Text = "Zona :"
        '
        'cbAlmacen
        '
        Me.cbAlmacen.EnterMoveNextControl = True
        Me.cbAlmacen.Location = New System.Drawing.Point(732, 34)
        Me.cbAlmacen.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbAlmacen.Name = "cbAlmacen"
        Me.cbAlmacen.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbAlmacen.Properties.Appearance.Options.UseFont = True
        Me.cbAlmacen.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbAlmacen.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbAlmacen.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbAlmacen.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbAlmacen.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbAlmacen.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.cbAlmacen.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbAlmacen.Properties.AppearanceFocused.Options.UseFont = True
        Me.cbAlmacen.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbAlmacen.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cbAlmacen.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cbAlmacen.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbAlmacen.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idubicacion_almacen", "idubicacion_almacen", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ubicacion_almacen", "ubicacion_almacen"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("abreviado", "abreviado", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default])})
        Me.cbAlmacen.Properties.DisplayMember = "ubicacion_almacen"
        Me.cbAlmacen.Properties.LookAndFeel.SkinName = "Black"
        Me.cbAlmacen.Properties.NullText = ""
        Me.cbAlmacen.Properties.ShowFooter = False
        Me.cbAlmacen.Properties.ShowHeader = False
        Me.cbAlmacen.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cbAlmacen.Properties.ValueMember = "idubicacion_almacen"
        Me.cbAlmacen.Size = New System.Drawing.Size(310, 24)
        Me.cbAlmacen.TabIndex = 5
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.LabelControl19.Location = New System.Drawing.Point(17, 161)
        Me.LabelControl19.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(132, 18)
        Me.LabelControl19.TabIndex = 12
        Me.LabelControl19.Text = "Fecha Vencimiento :"
        '
        'deVencimiento
        '
        Me.deVencimiento.EditValue = Nothing
        Me.deVencimiento.Location = New System.Drawing.Point(157, 160)
        Me.deVencimiento.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.deVencimiento.MenuManager = Me.BarManager1
        Me.deVencimiento.Name = "deVencimiento"
        Me.deVencimiento.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deVencimiento.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deVencimiento.Size = New System.Drawing.Size(117, 22)
        Me.deVencimiento.TabIndex = 4
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.LabelControl17.Location = New System.Drawing.Point(43, 129)
        Me.LabelControl17.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(106, 18)
        Me.LabelControl17.TabIndex = 10
        Me.LabelControl17.Text = "Fecha Registro :"
        '
        'deFechaRegistro
        '
        Me.deFechaRegistro.EditValue = Nothing
        Me.deFechaRegistro.Location = New System.Drawing.Point(157, 128)
        Me.deFechaRegistro.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.deFechaRegistro.MenuManager = Me.BarManager1
        Me.deFechaRegistro.Name = "deFechaRegistro"
        Me.deFechaRegistro.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaRegistro.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFechaRegistro.Size = New System.Drawing.Size(117, 22)
        Me.deFechaRegistro.TabIndex = 3
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.LabelControl11.Location = New System.Drawing.Point(109, 36)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(40, 18)
        Me.LabelControl11.TabIndex = 8
        Me.LabelControl11.Text = "Área :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.LabelControl2.Location = New System.Drawing.Point(104, 194)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(45, 18)
        Me.LabelControl2.TabIndex = 5
        Me.LabelControl2.Text = "Glosa :"
        '
        'txtGlosa
        '
        Me.txtGlosa.Location = New System.Drawing.Point(157, 193)
        Me.txtGlosa.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtGlosa.MenuManager = Me.BarManager1
        Me.txtGlosa.Name = "txtGlosa"
        Me.txtGlosa.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtGlosa.Size = New System.Drawing.Size(888, 22)
        Me.txtGlosa.TabIndex = 10
        '
        'RegistroDocumentosEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1104, 667)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "RegistroDocumentosEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DT_Contabilidad1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.gcDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cb_Empresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cb_Sucursal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_AnoDoc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMesDoc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbTipo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNroSerie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtcorrelativo_inicial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCorrelativoFin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGlosaDet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.check_ctabco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ch_ctabco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkComprasBanco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.cbArea.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUsuarioRegistro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUsuarioResponsable.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbUbicacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbFila.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbAreaUbicacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbZona.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbAlmacen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deVencimiento.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deVencimiento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaRegistro.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaRegistro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGlosa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents btnImprimir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents DT_Contabilidad1 As Reportes.Win.DT_Contabilidad
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deVencimiento As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deFechaRegistro As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtGlosa As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnEliminarOrden As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAgregarOrden As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridView5 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblUsuarioResponsable As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblUsuario As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbUbicacion As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblUbicacion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbFila As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblFilaa As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbAreaUbicacion As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblAreaUbicacion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbZona As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblZona As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbAlmacen As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents txtUsuarioRegistro As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtUsuarioResponsable As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cbArea As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gcDetalle As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvDetalle As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cb_Empresa As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cb_Sucursal As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txt_AnoDoc As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtMesDoc As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cbTipo As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtNroSerie As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtcorrelativo_inicial As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtCorrelativoFin As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtGlosaDet As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents check_ctabco As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents ch_ctabco As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents chkComprasBanco As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
End Class
