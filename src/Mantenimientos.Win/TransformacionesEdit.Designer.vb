<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TransformacionesEdit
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
        Me.btnAprobar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarLargeButtonItem3 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.btnEliminarServicio = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBuscarServicio = New DevExpress.XtraEditors.SimpleButton()
        Me.gcServicios = New DevExpress.XtraGrid.GridControl()
        Me.gvServicios = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ChkOK3 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.txtTipoCambio = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.cboAlmacen = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtObs = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.deFechaEmision = New DevExpress.XtraEditors.DateEdit()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridView6 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.btnEliminar1 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAgregar1 = New DevExpress.XtraEditors.SimpleButton()
        Me.cboProducto1 = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.gcProductos1 = New DevExpress.XtraGrid.GridControl()
        Me.gvProductos1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboUM2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkOK1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.btnEliminar2 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAgregar2 = New DevExpress.XtraEditors.SimpleButton()
        Me.cboProducto2 = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.gcProductos2 = New DevExpress.XtraGrid.GridControl()
        Me.gvProductos2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboUM1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkOK2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.gcServicios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvServicios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkOK3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.txtTipoCambio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboAlmacen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObs.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaEmision.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaEmision.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.gcProductos1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvProductos1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboUM2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOK1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.gcProductos2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvProductos2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboUM1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOK2, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnGuardar, Me.btnSalir, Me.BarLargeButtonItem3, Me.btnAprobar})
        Me.BarManager1.MaxItemId = 4
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar3
        '
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnGuardar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAprobar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnGuardar
        '
        Me.btnGuardar.Caption = "Guardar"
        Me.btnGuardar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnGuardar.Id = 0
        Me.btnGuardar.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.btnGuardar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnGuardar.LargeGlyph = My.Resources.Resources.accept1
        Me.btnGuardar.Name = "btnGuardar"
        '
        'btnAprobar
        '
        Me.btnAprobar.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Left
        Me.btnAprobar.Caption = "Aprobar"
        Me.btnAprobar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnAprobar.Id = 3
        Me.btnAprobar.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.btnAprobar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnAprobar.LargeGlyph = My.Resources.Resources.accept2
        Me.btnAprobar.Name = "btnAprobar"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnSalir.Caption = "Salir"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnSalir.Id = 1
        Me.btnSalir.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.btnSalir.ItemAppearance.Normal.Options.UseFont = True
        Me.btnSalir.LargeGlyph = My.Resources.Resources._next
        Me.btnSalir.Name = "btnSalir"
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
        Me.barDockControlTop.Size = New System.Drawing.Size(1043, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 548)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1043, 40)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 548)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1043, 0)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 548)
        '
        'BarLargeButtonItem3
        '
        Me.BarLargeButtonItem3.Caption = "Aprobar"
        Me.BarLargeButtonItem3.Id = 2
        Me.BarLargeButtonItem3.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.BarLargeButtonItem3.ItemAppearance.Normal.Options.UseFont = True
        Me.BarLargeButtonItem3.Name = "BarLargeButtonItem3"
        '
        'GroupControl3
        '
        Me.GroupControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GroupControl3.Appearance.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.Controls.Add(Me.btnEliminarServicio)
        Me.GroupControl3.Controls.Add(Me.btnBuscarServicio)
        Me.GroupControl3.Controls.Add(Me.gcServicios)
        Me.GroupControl3.Location = New System.Drawing.Point(14, 326)
        Me.GroupControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(1014, 213)
        Me.GroupControl3.TabIndex = 2
        Me.GroupControl3.Text = "Ordenes de Servicio"
        '
        'btnEliminarServicio
        '
        Me.btnEliminarServicio.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnEliminarServicio.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.btnEliminarServicio.Appearance.Options.UseFont = True
        Me.btnEliminarServicio.Image = My.Resources.Resources.delete1
        Me.btnEliminarServicio.Location = New System.Drawing.Point(159, 165)
        Me.btnEliminarServicio.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnEliminarServicio.Name = "btnEliminarServicio"
        Me.btnEliminarServicio.Size = New System.Drawing.Size(104, 38)
        Me.btnEliminarServicio.TabIndex = 9
        Me.btnEliminarServicio.Text = "Eliminar"
        '
        'btnBuscarServicio
        '
        Me.btnBuscarServicio.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnBuscarServicio.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.btnBuscarServicio.Appearance.Options.UseFont = True
        Me.btnBuscarServicio.Image = My.Resources.Resources.search
        Me.btnBuscarServicio.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnBuscarServicio.Location = New System.Drawing.Point(7, 166)
        Me.btnBuscarServicio.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnBuscarServicio.Name = "btnBuscarServicio"
        Me.btnBuscarServicio.Size = New System.Drawing.Size(145, 38)
        Me.btnBuscarServicio.TabIndex = 3
        Me.btnBuscarServicio.Text = "Buscar Orden"
        '
        'gcServicios
        '
        Me.gcServicios.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcServicios.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcServicios.Location = New System.Drawing.Point(7, 32)
        Me.gcServicios.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcServicios.MainView = Me.gvServicios
        Me.gcServicios.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcServicios.MenuManager = Me.BarManager1
        Me.gcServicios.Name = "gcServicios"
        Me.gcServicios.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ChkOK3})
        Me.gcServicios.Size = New System.Drawing.Size(1001, 126)
        Me.gcServicios.TabIndex = 0
        Me.gcServicios.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvServicios})
        '
        'gvServicios
        '
        Me.gvServicios.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvServicios.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvServicios.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvServicios.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvServicios.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn11, Me.GridColumn13, Me.GridColumn15, Me.GridColumn19, Me.GridColumn16, Me.GridColumn17, Me.GridColumn21, Me.GridColumn22})
        Me.gvServicios.GridControl = Me.gcServicios
        Me.gvServicios.Name = "gvServicios"
        Me.gvServicios.OptionsBehavior.Editable = False
        Me.gvServicios.OptionsView.ColumnAutoWidth = False
        Me.gvServicios.OptionsView.ShowFooter = True
        Me.gvServicios.OptionsView.ShowGroupPanel = False
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "idorden"
        Me.GridColumn11.Name = "GridColumn11"
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Nro Orden"
        Me.GridColumn13.FieldName = "numero_orden"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 1
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "-"
        Me.GridColumn15.ColumnEdit = Me.ChkOK3
        Me.GridColumn15.FieldName = "ok"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 0
        '
        'ChkOK3
        '
        Me.ChkOK3.AutoHeight = False
        Me.ChkOK3.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.ChkOK3.Name = "ChkOK3"
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "Moneda"
        Me.GridColumn19.FieldName = "simbolo_moneda"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 2
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Código"
        Me.GridColumn16.FieldName = "codigo_producto"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 3
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Descripción"
        Me.GridColumn17.FieldName = "producto"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 4
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "Cantidad"
        Me.GridColumn21.FieldName = "cantidad"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 5
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "Importe Total"
        Me.GridColumn22.DisplayFormat.FormatString = "#,0.00#######"
        Me.GridColumn22.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn22.FieldName = "importe_total"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_total", "{0:#,0.00###}")})
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 6
        '
        'GroupControl4
        '
        Me.GroupControl4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl4.Controls.Add(Me.txtTipoCambio)
        Me.GroupControl4.Controls.Add(Me.LabelControl21)
        Me.GroupControl4.Controls.Add(Me.cboAlmacen)
        Me.GroupControl4.Controls.Add(Me.LabelControl3)
        Me.GroupControl4.Controls.Add(Me.LabelControl1)
        Me.GroupControl4.Controls.Add(Me.txtObs)
        Me.GroupControl4.Controls.Add(Me.LabelControl5)
        Me.GroupControl4.Controls.Add(Me.deFechaEmision)
        Me.GroupControl4.Location = New System.Drawing.Point(14, 15)
        Me.GroupControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.ShowCaption = False
        Me.GroupControl4.Size = New System.Drawing.Size(1014, 78)
        Me.GroupControl4.TabIndex = 8
        Me.GroupControl4.Text = "GroupControl4"
        '
        'txtTipoCambio
        '
        Me.txtTipoCambio.EditValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtTipoCambio.EnterMoveNextControl = True
        Me.txtTipoCambio.Location = New System.Drawing.Point(672, 10)
        Me.txtTipoCambio.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtTipoCambio.Name = "txtTipoCambio"
        Me.txtTipoCambio.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtTipoCambio.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTipoCambio.Properties.Appearance.Options.UseBackColor = True
        Me.txtTipoCambio.Properties.Appearance.Options.UseFont = True
        Me.txtTipoCambio.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTipoCambio.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTipoCambio.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtTipoCambio.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTipoCambio.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtTipoCambio.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtTipoCambio.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtTipoCambio.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTipoCambio.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTipoCambio.Properties.DisplayFormat.FormatString = "n3"
        Me.txtTipoCambio.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTipoCambio.Properties.EditFormat.FormatString = "n3"
        Me.txtTipoCambio.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTipoCambio.Properties.LookAndFeel.SkinName = "Black"
        Me.txtTipoCambio.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtTipoCambio.Properties.Mask.EditMask = "n3"
        Me.txtTipoCambio.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtTipoCambio.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtTipoCambio.Properties.MaxLength = 20
        Me.txtTipoCambio.Size = New System.Drawing.Size(105, 24)
        Me.txtTipoCambio.TabIndex = 278
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Location = New System.Drawing.Point(589, 14)
        Me.LabelControl21.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(81, 18)
        Me.LabelControl21.TabIndex = 279
        Me.LabelControl21.Text = "T. Cambio :"
        '
        'cboAlmacen
        '
        Me.cboAlmacen.EnterMoveNextControl = True
        Me.cboAlmacen.Location = New System.Drawing.Point(322, 10)
        Me.cboAlmacen.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboAlmacen.Name = "cboAlmacen"
        Me.cboAlmacen.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cboAlmacen.Properties.Appearance.Options.UseFont = True
        Me.cboAlmacen.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cboAlmacen.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cboAlmacen.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cboAlmacen.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboAlmacen.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboAlmacen.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboAlmacen.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idalmacen", "idalmacen", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("almacen", "almacen")})
        Me.cboAlmacen.Properties.DisplayMember = "almacen"
        Me.cboAlmacen.Properties.LookAndFeel.SkinName = "Black"
        Me.cboAlmacen.Properties.NullText = ""
        Me.cboAlmacen.Properties.ShowFooter = False
        Me.cboAlmacen.Properties.ShowHeader = False
        Me.cboAlmacen.Properties.ValueMember = "idalmacen"
        Me.cboAlmacen.Size = New System.Drawing.Size(255, 24)
        Me.cboAlmacen.TabIndex = 277
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Location = New System.Drawing.Point(245, 11)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(69, 18)
        Me.LabelControl3.TabIndex = 276
        Me.LabelControl3.Text = "Almacén :"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(14, 46)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(107, 17)
        Me.LabelControl1.TabIndex = 230
        Me.LabelControl1.Text = "Observaciones :"
        '
        'txtObs
        '
        Me.txtObs.Location = New System.Drawing.Point(124, 42)
        Me.txtObs.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtObs.MenuManager = Me.BarManager1
        Me.txtObs.Name = "txtObs"
        Me.txtObs.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.txtObs.Properties.Appearance.Options.UseFont = True
        Me.txtObs.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtObs.Properties.MaxLength = 150
        Me.txtObs.Size = New System.Drawing.Size(653, 24)
        Me.txtObs.TabIndex = 229
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Location = New System.Drawing.Point(15, 11)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(106, 17)
        Me.LabelControl5.TabIndex = 228
        Me.LabelControl5.Text = "Fecha Emisión :"
        '
        'deFechaEmision
        '
        Me.deFechaEmision.EditValue = Nothing
        Me.deFechaEmision.EnterMoveNextControl = True
        Me.deFechaEmision.Location = New System.Drawing.Point(124, 10)
        Me.deFechaEmision.Margin = New System.Windows.Forms.Padding(2)
        Me.deFechaEmision.Name = "deFechaEmision"
        Me.deFechaEmision.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deFechaEmision.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deFechaEmision.Properties.Appearance.Options.UseFont = True
        Me.deFechaEmision.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaEmision.Properties.AppearanceDisabled.Options.UseFont = True
        Me.deFechaEmision.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaEmision.Properties.AppearanceDropDown.Options.UseFont = True
        Me.deFechaEmision.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaEmision.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.deFechaEmision.Properties.AppearanceDropDownHeaderHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaEmision.Properties.AppearanceDropDownHeaderHighlight.Options.UseFont = True
        Me.deFechaEmision.Properties.AppearanceDropDownHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaEmision.Properties.AppearanceDropDownHighlight.Options.UseFont = True
        Me.deFechaEmision.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaEmision.Properties.AppearanceFocused.Options.UseFont = True
        Me.deFechaEmision.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaEmision.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.deFechaEmision.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaEmision.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFechaEmision.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Classic
        Me.deFechaEmision.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.deFechaEmision.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.deFechaEmision.Size = New System.Drawing.Size(105, 24)
        Me.deFechaEmision.TabIndex = 1
        '
        'GridView1
        '
        Me.GridView1.Name = "GridView1"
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
        'GridView6
        '
        Me.GridView6.Name = "GridView6"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainerControl1.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.None
        Me.SplitContainerControl1.Location = New System.Drawing.Point(14, 100)
        Me.SplitContainerControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GroupControl1)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GroupControl2)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1014, 219)
        Me.SplitContainerControl1.SplitterPosition = 505
        Me.SplitContainerControl1.TabIndex = 13
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.btnEliminar1)
        Me.GroupControl1.Controls.Add(Me.btnAgregar1)
        Me.GroupControl1.Controls.Add(Me.cboProducto1)
        Me.GroupControl1.Controls.Add(Me.gcProductos1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(505, 219)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "Productos para transformación"
        '
        'btnEliminar1
        '
        Me.btnEliminar1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.btnEliminar1.Appearance.Options.UseFont = True
        Me.btnEliminar1.Image = My.Resources.Resources.delete
        Me.btnEliminar1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleTop
        Me.btnEliminar1.Location = New System.Drawing.Point(451, 38)
        Me.btnEliminar1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnEliminar1.Name = "btnEliminar1"
        Me.btnEliminar1.Size = New System.Drawing.Size(45, 28)
        Me.btnEliminar1.TabIndex = 3
        '
        'btnAgregar1
        '
        Me.btnAgregar1.Image = My.Resources.Resources.add3
        Me.btnAgregar1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleTop
        Me.btnAgregar1.Location = New System.Drawing.Point(399, 38)
        Me.btnAgregar1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnAgregar1.Name = "btnAgregar1"
        Me.btnAgregar1.Size = New System.Drawing.Size(45, 28)
        Me.btnAgregar1.TabIndex = 2
        '
        'cboProducto1
        '
        Me.cboProducto1.ActivaLimpiarSinBusqueda = False
        Me.cboProducto1.Agregar = False
        Me.cboProducto1.CargarTodo = False
        Me.cboProducto1.Codigo = Nothing
        Me.cboProducto1.Descripcion = Nothing
        Me.cboProducto1.Editar = False
        Me.cboProducto1.Filtro = Nothing
        Me.cboProducto1.Flag_Masivo = False
        Me.cboProducto1.Flag_Sede_Central = False
        Me.cboProducto1.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboProducto1.Location = New System.Drawing.Point(7, 38)
        Me.cboProducto1.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.cboProducto1.Modulo = TelviZo.BusinessEntities.General.eModulo.ND
        Me.cboProducto1.Mostrar_Codigo = False
        Me.cboProducto1.Name = "cboProducto1"
        Me.cboProducto1.Siguiente_Control = True
        Me.cboProducto1.Size = New System.Drawing.Size(385, 24)
        Me.cboProducto1.TabIndex = 1
        Me.cboProducto1.Tabla = Nothing
        Me.cboProducto1.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.PRODUCTO_TODOS
        Me.cboProducto1.VerRegistro = False
        '
        'gcProductos1
        '
        Me.gcProductos1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcProductos1.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcProductos1.Location = New System.Drawing.Point(7, 74)
        Me.gcProductos1.MainView = Me.gvProductos1
        Me.gcProductos1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcProductos1.MenuManager = Me.BarManager1
        Me.gcProductos1.Name = "gcProductos1"
        Me.gcProductos1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkOK1, Me.cboUM2})
        Me.gcProductos1.Size = New System.Drawing.Size(483, 139)
        Me.gcProductos1.TabIndex = 0
        Me.gcProductos1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvProductos1})
        '
        'gvProductos1
        '
        Me.gvProductos1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvProductos1.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvProductos1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvProductos1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvProductos1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10})
        Me.gvProductos1.GridControl = Me.gcProductos1
        Me.gvProductos1.Name = "gvProductos1"
        Me.gvProductos1.OptionsView.ColumnAutoWidth = False
        Me.gvProductos1.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Código"
        Me.GridColumn1.FieldName = "codigo_producto"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "U.M."
        Me.GridColumn2.ColumnEdit = Me.cboUM2
        Me.GridColumn2.FieldName = "codigo_unimed"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'cboUM2
        '
        Me.cboUM2.AutoHeight = False
        Me.cboUM2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboUM2.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_unimed", "codigo_unimed", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("abreviado", "abreviado")})
        Me.cboUM2.DisplayMember = "abreviado"
        Me.cboUM2.Name = "cboUM2"
        Me.cboUM2.NullText = ""
        Me.cboUM2.ShowFooter = False
        Me.cboUM2.ShowHeader = False
        Me.cboUM2.ShowLines = False
        Me.cboUM2.ValueMember = "codigo_unimed"
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Cantidad"
        Me.GridColumn3.DisplayFormat.FormatString = "#,0.00#######"
        Me.GridColumn3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn3.FieldName = "cantidad"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Descripción"
        Me.GridColumn8.FieldName = "producto"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowEdit = False
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 5
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Costo S/"
        Me.GridColumn9.DisplayFormat.FormatString = "#,0.00#######"
        Me.GridColumn9.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn9.FieldName = "costo"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.AllowEdit = False
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 3
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Importe Sub-Total"
        Me.GridColumn10.DisplayFormat.FormatString = "#,0.00#######"
        Me.GridColumn10.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn10.FieldName = "importe_total"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 4
        '
        'chkOK1
        '
        Me.chkOK1.AutoHeight = False
        Me.chkOK1.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkOK1.Name = "chkOK1"
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.Controls.Add(Me.btnEliminar2)
        Me.GroupControl2.Controls.Add(Me.btnAgregar2)
        Me.GroupControl2.Controls.Add(Me.cboProducto2)
        Me.GroupControl2.Controls.Add(Me.gcProductos2)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(503, 219)
        Me.GroupControl2.TabIndex = 3
        Me.GroupControl2.Text = "Productos Transformados"
        '
        'btnEliminar2
        '
        Me.btnEliminar2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.btnEliminar2.Appearance.Options.UseFont = True
        Me.btnEliminar2.Image = My.Resources.Resources.delete
        Me.btnEliminar2.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleTop
        Me.btnEliminar2.Location = New System.Drawing.Point(449, 38)
        Me.btnEliminar2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnEliminar2.Name = "btnEliminar2"
        Me.btnEliminar2.Size = New System.Drawing.Size(45, 28)
        Me.btnEliminar2.TabIndex = 8
        '
        'btnAgregar2
        '
        Me.btnAgregar2.Image = My.Resources.Resources.add3
        Me.btnAgregar2.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleTop
        Me.btnAgregar2.Location = New System.Drawing.Point(397, 37)
        Me.btnAgregar2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnAgregar2.Name = "btnAgregar2"
        Me.btnAgregar2.Size = New System.Drawing.Size(45, 28)
        Me.btnAgregar2.TabIndex = 7
        '
        'cboProducto2
        '
        Me.cboProducto2.ActivaLimpiarSinBusqueda = False
        Me.cboProducto2.Agregar = False
        Me.cboProducto2.CargarTodo = False
        Me.cboProducto2.Codigo = Nothing
        Me.cboProducto2.Descripcion = Nothing
        Me.cboProducto2.Editar = False
        Me.cboProducto2.Filtro = Nothing
        Me.cboProducto2.Flag_Masivo = False
        Me.cboProducto2.Flag_Sede_Central = False
        Me.cboProducto2.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboProducto2.Location = New System.Drawing.Point(7, 38)
        Me.cboProducto2.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.cboProducto2.Modulo = TelviZo.BusinessEntities.General.eModulo.ND
        Me.cboProducto2.Mostrar_Codigo = False
        Me.cboProducto2.Name = "cboProducto2"
        Me.cboProducto2.Siguiente_Control = True
        Me.cboProducto2.Size = New System.Drawing.Size(383, 24)
        Me.cboProducto2.TabIndex = 1
        Me.cboProducto2.Tabla = Nothing
        Me.cboProducto2.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.PRODUCTO_TODOS
        Me.cboProducto2.VerRegistro = False
        '
        'gcProductos2
        '
        Me.gcProductos2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcProductos2.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcProductos2.Location = New System.Drawing.Point(7, 74)
        Me.gcProductos2.MainView = Me.gvProductos2
        Me.gcProductos2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcProductos2.MenuManager = Me.BarManager1
        Me.gcProductos2.Name = "gcProductos2"
        Me.gcProductos2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkOK2, Me.cboUM1})
        Me.gcProductos2.Size = New System.Drawing.Size(491, 139)
        Me.gcProductos2.TabIndex = 0
        Me.gcProductos2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvProductos2})
        '
        'gvProductos2
        '
        Me.gvProductos2.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvProductos2.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvProductos2.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvProductos2.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvProductos2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7})
        Me.gvProductos2.GridControl = Me.gcProductos2
        Me.gvProductos2.Name = "gvProductos2"
        Me.gvProductos2.OptionsView.ColumnAutoWidth = False
        Me.gvProductos2.OptionsView.ShowGroupPanel = False
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Código"
        Me.GridColumn4.FieldName = "codigo_producto"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 0
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "U.M."
        Me.GridColumn5.ColumnEdit = Me.cboUM1
        Me.GridColumn5.FieldName = "codigo_unimed"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 1
        '
        'cboUM1
        '
        Me.cboUM1.AutoHeight = False
        Me.cboUM1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboUM1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_unimed", "codigo_unimed", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("abreviado", "abreviado")})
        Me.cboUM1.DisplayMember = "abreviado"
        Me.cboUM1.Name = "cboUM1"
        Me.cboUM1.NullText = ""
        Me.cboUM1.ShowFooter = False
        Me.cboUM1.ShowHeader = False
        Me.cboUM1.ShowLines = False
        Me.cboUM1.ValueMember = "codigo_unimed"
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Cantidad"
        Me.GridColumn6.DisplayFormat.FormatString = "#,0.00#######"
        Me.GridColumn6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn6.FieldName = "cantidad"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 2
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Descripción"
        Me.GridColumn7.FieldName = "producto"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowEdit = False
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 3
        '
        'chkOK2
        '
        Me.chkOK2.AutoHeight = False
        Me.chkOK2.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkOK2.Name = "chkOK2"
        '
        'TransformacionesEdit
        '
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1043, 588)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.UseWindowsXPTheme = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "TransformacionesEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Transformación"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.gcServicios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvServicios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkOK3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.txtTipoCambio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboAlmacen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaEmision.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaEmision.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.gcProductos1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvProductos1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboUM2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOK1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.gcProductos2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvProductos2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboUM1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOK2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents btnGuardar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents gcServicios As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvServicios As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnBuscarServicio As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEliminarServicio As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ChkOK3 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtObs As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deFechaEmision As DevExpress.XtraEditors.DateEdit
    Friend WithEvents btnAprobar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarLargeButtonItem3 As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnEliminar1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAgregar1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cboProducto1 As UC_Buscador_Nuevo
    Friend WithEvents gcProductos1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvProductos1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkOK1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnEliminar2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAgregar2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cboProducto2 As UC_Buscador_Nuevo
    Friend WithEvents gcProductos2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvProductos2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkOK2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridView5 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridView6 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents cboAlmacen As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboUM2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents cboUM1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents txtTipoCambio As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
End Class
