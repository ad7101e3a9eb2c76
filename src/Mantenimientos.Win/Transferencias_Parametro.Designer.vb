Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors

Partial Class Transferencias_Parametro
    Inherits DevExpress.XtraEditors.XtraForm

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
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.RolPedido = New DevExpress.XtraTab.XtraTabPage()
        Me.gcRolPedido = New DevExpress.XtraGrid.GridControl()
        Me.gvRolPedido = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemCheckEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.sePeriodoRol = New DevExpress.XtraEditors.SpinEdit()
        Me.ListaBlanca = New DevExpress.XtraTab.XtraTabPage()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.gcFecha = New DevExpress.XtraGrid.GridControl()
        Me.gvFecha = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.idlista_blanca = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.periodo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.fecha = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.semana = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtGlosa = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.lblFecha = New DevExpress.XtraEditors.LabelControl()
        Me.cmdEliminar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAgregar = New DevExpress.XtraEditors.SimpleButton()
        Me.deFecha = New DevExpress.XtraEditors.DateEdit()
        Me.lblPeriodo = New DevExpress.XtraEditors.LabelControl()
        Me.sePeriodo = New DevExpress.XtraEditors.SpinEdit()
        Me.Familia = New DevExpress.XtraTab.XtraTabPage()
        Me.gcMarca = New DevExpress.XtraGrid.GridControl()
        Me.gvMarca = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit6 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridView6 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gcLinea = New DevExpress.XtraGrid.GridControl()
        Me.gvLinea = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkLineaActivo = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.avancel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.totalL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkEstadoLinea = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gcCategoria = New DevExpress.XtraGrid.GridControl()
        Me.gvCategoria = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkCategoriaActivo = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.total = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkEstadoCategoria = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RolPedido.SuspendLayout()
        CType(Me.gcRolPedido, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvRolPedido, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.sePeriodoRol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ListaBlanca.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.gcFecha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvFecha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.txtGlosa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFecha.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFecha.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sePeriodo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Familia.SuspendLayout()
        CType(Me.gcMarca, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvMarca, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcLinea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvLinea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkLineaActivo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEstadoLinea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcCategoria, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvCategoria, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCategoriaActivo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEstadoCategoria, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnGuardar, Me.btnSalir, Me.BarStaticItem1})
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
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnGuardar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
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
        Me.btnGuardar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnGuardar.Id = 2
        Me.btnGuardar.LargeGlyph = My.Resources.Resources.accept1
        Me.btnGuardar.Name = "btnGuardar"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnSalir.Caption = "Salir"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnSalir.Id = 3
        Me.btnSalir.LargeGlyph = My.Resources.Resources._next
        Me.btnSalir.Name = "btnSalir"
        '
        'Bar1
        '
        Me.Bar1.BarName = "Liquidaciones"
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
        Me.BarStaticItem1.Caption = "Parámetros de Reposición"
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
        Me.barDockControlTop.Size = New System.Drawing.Size(1110, 30)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 533)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1110, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 30)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 503)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1110, 30)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 503)
        '
        'RolPedido
        '
        Me.RolPedido.Controls.Add(Me.gcRolPedido)
        Me.RolPedido.Controls.Add(Me.Panel3)
        Me.RolPedido.Name = "RolPedido"
        Me.RolPedido.Size = New System.Drawing.Size(1104, 475)
        Me.RolPedido.Text = "Rol Pedido"
        '
        'gcRolPedido
        '
        Me.gcRolPedido.Dock = System.Windows.Forms.DockStyle.Left
        Me.gcRolPedido.Location = New System.Drawing.Point(0, 99)
        Me.gcRolPedido.LookAndFeel.SkinName = "Blue"
        Me.gcRolPedido.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcRolPedido.MainView = Me.gvRolPedido
        Me.gcRolPedido.Name = "gcRolPedido"
        Me.gcRolPedido.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit3, Me.RepositoryItemCheckEdit4})
        Me.gcRolPedido.Size = New System.Drawing.Size(645, 376)
        Me.gcRolPedido.TabIndex = 63
        Me.gcRolPedido.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvRolPedido, Me.GridView5})
        '
        'gvRolPedido
        '
        Me.gvRolPedido.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvRolPedido.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvRolPedido.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvRolPedido.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvRolPedido.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn13, Me.GridColumn17, Me.GridColumn15, Me.GridColumn16, Me.GridColumn18, Me.GridColumn19, Me.GridColumn20, Me.GridColumn21, Me.GridColumn22})
        Me.gvRolPedido.GridControl = Me.gcRolPedido
        Me.gvRolPedido.Name = "gvRolPedido"
        Me.gvRolPedido.OptionsCustomization.AllowFilter = False
        Me.gvRolPedido.OptionsMenu.EnableColumnMenu = False
        Me.gvRolPedido.OptionsMenu.EnableFooterMenu = False
        Me.gvRolPedido.OptionsMenu.EnableGroupPanelMenu = False
        Me.gvRolPedido.OptionsView.ColumnAutoWidth = False
        Me.gvRolPedido.OptionsView.ShowAutoFilterRow = True
        Me.gvRolPedido.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.gvRolPedido.OptionsView.ShowGroupPanel = False
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "idrol_pedido"
        Me.GridColumn13.FieldName = "idrol_pedido"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.OptionsColumn.AllowEdit = False
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Semana"
        Me.GridColumn17.FieldName = "semana"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.OptionsColumn.AllowEdit = False
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 0
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Lunes"
        Me.GridColumn15.FieldName = "dia_lunes"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.OptionsColumn.AllowEdit = False
        Me.GridColumn15.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 1
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Martes"
        Me.GridColumn16.FieldName = "dia_martes"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.OptionsColumn.AllowEdit = False
        Me.GridColumn16.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 2
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Miércoles"
        Me.GridColumn18.FieldName = "dia_miercoles"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.OptionsColumn.AllowEdit = False
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 3
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "Jueves"
        Me.GridColumn19.FieldName = "dia_jueves"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.OptionsColumn.AllowEdit = False
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 4
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "Viernes"
        Me.GridColumn20.FieldName = "dia_viernes"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.OptionsColumn.AllowEdit = False
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 5
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "Sábado"
        Me.GridColumn21.FieldName = "dia_sabado"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.OptionsColumn.AllowEdit = False
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 6
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "Domingo"
        Me.GridColumn22.FieldName = "dia_domingo"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.OptionsColumn.AllowEdit = False
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 7
        '
        'RepositoryItemCheckEdit3
        '
        Me.RepositoryItemCheckEdit3.AutoHeight = False
        Me.RepositoryItemCheckEdit3.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.RepositoryItemCheckEdit3.Name = "RepositoryItemCheckEdit3"
        '
        'RepositoryItemCheckEdit4
        '
        Me.RepositoryItemCheckEdit4.AutoHeight = False
        Me.RepositoryItemCheckEdit4.Name = "RepositoryItemCheckEdit4"
        Me.RepositoryItemCheckEdit4.ReadOnly = True
        '
        'GridView5
        '
        Me.GridView5.GridControl = Me.gcRolPedido
        Me.GridView5.Name = "GridView5"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.LabelControl3)
        Me.Panel3.Controls.Add(Me.LabelControl2)
        Me.Panel3.Controls.Add(Me.LabelControl1)
        Me.Panel3.Controls.Add(Me.sePeriodoRol)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1104, 99)
        Me.Panel3.TabIndex = 0
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Location = New System.Drawing.Point(105, 34)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(323, 19)
        Me.LabelControl3.TabIndex = 12
        Me.LabelControl3.Text = "(Cantidad de días a restar al día de despacho)"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Location = New System.Drawing.Point(157, 7)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(242, 27)
        Me.LabelControl2.TabIndex = 11
        Me.LabelControl2.Text = "Parámetro Rol de Pedido"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(27, 68)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(36, 13)
        Me.LabelControl1.TabIndex = 10
        Me.LabelControl1.Text = "Periodo"
        '
        'sePeriodoRol
        '
        Me.sePeriodoRol.EditValue = New Decimal(New Integer() {1900, 0, 0, 0})
        Me.sePeriodoRol.Location = New System.Drawing.Point(81, 66)
        Me.sePeriodoRol.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sePeriodoRol.MenuManager = Me.BarManager1
        Me.sePeriodoRol.Name = "sePeriodoRol"
        Me.sePeriodoRol.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.sePeriodoRol.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.sePeriodoRol.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.sePeriodoRol.Properties.MaxValue = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.sePeriodoRol.Properties.MinValue = New Decimal(New Integer() {1900, 0, 0, 0})
        Me.sePeriodoRol.Size = New System.Drawing.Size(86, 20)
        Me.sePeriodoRol.TabIndex = 9
        '
        'ListaBlanca
        '
        Me.ListaBlanca.Controls.Add(Me.Panel2)
        Me.ListaBlanca.Controls.Add(Me.Panel1)
        Me.ListaBlanca.Name = "ListaBlanca"
        Me.ListaBlanca.Size = New System.Drawing.Size(1104, 475)
        Me.ListaBlanca.Text = "Lista Blanca de Fechas"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.gcFecha)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 126)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1104, 349)
        Me.Panel2.TabIndex = 63
        '
        'gcFecha
        '
        Me.gcFecha.Dock = System.Windows.Forms.DockStyle.Left
        Me.gcFecha.Location = New System.Drawing.Point(0, 0)
        Me.gcFecha.LookAndFeel.SkinName = "Blue"
        Me.gcFecha.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcFecha.MainView = Me.gvFecha
        Me.gcFecha.Name = "gcFecha"
        Me.gcFecha.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.RepositoryItemCheckEdit2})
        Me.gcFecha.Size = New System.Drawing.Size(661, 349)
        Me.gcFecha.TabIndex = 62
        Me.gcFecha.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvFecha, Me.GridView4})
        '
        'gvFecha
        '
        Me.gvFecha.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvFecha.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvFecha.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvFecha.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvFecha.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.idlista_blanca, Me.periodo, Me.fecha, Me.semana, Me.GridColumn23})
        Me.gvFecha.GridControl = Me.gcFecha
        Me.gvFecha.Name = "gvFecha"
        Me.gvFecha.OptionsCustomization.AllowFilter = False
        Me.gvFecha.OptionsMenu.EnableColumnMenu = False
        Me.gvFecha.OptionsMenu.EnableFooterMenu = False
        Me.gvFecha.OptionsMenu.EnableGroupPanelMenu = False
        Me.gvFecha.OptionsView.ColumnAutoWidth = False
        Me.gvFecha.OptionsView.ShowAutoFilterRow = True
        Me.gvFecha.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.gvFecha.OptionsView.ShowGroupPanel = False
        '
        'idlista_blanca
        '
        Me.idlista_blanca.Caption = "idlista_blanca"
        Me.idlista_blanca.FieldName = "idlista_blanca"
        Me.idlista_blanca.Name = "idlista_blanca"
        Me.idlista_blanca.OptionsColumn.AllowEdit = False
        '
        'periodo
        '
        Me.periodo.Caption = "Periodo"
        Me.periodo.FieldName = "periodo"
        Me.periodo.Name = "periodo"
        Me.periodo.OptionsColumn.AllowEdit = False
        Me.periodo.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.periodo.Visible = True
        Me.periodo.VisibleIndex = 0
        '
        'fecha
        '
        Me.fecha.Caption = "Fecha"
        Me.fecha.FieldName = "fecha"
        Me.fecha.Name = "fecha"
        Me.fecha.OptionsColumn.AllowEdit = False
        Me.fecha.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.fecha.Visible = True
        Me.fecha.VisibleIndex = 1
        '
        'semana
        '
        Me.semana.Caption = "Semana"
        Me.semana.FieldName = "semana"
        Me.semana.Name = "semana"
        Me.semana.OptionsColumn.AllowEdit = False
        Me.semana.Visible = True
        Me.semana.VisibleIndex = 2
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "Descripción"
        Me.GridColumn23.FieldName = "glosa"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 3
        Me.GridColumn23.Width = 287
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        Me.RepositoryItemCheckEdit2.ReadOnly = True
        '
        'GridView4
        '
        Me.GridView4.GridControl = Me.gcFecha
        Me.GridView4.Name = "GridView4"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.txtGlosa)
        Me.Panel1.Controls.Add(Me.LabelControl5)
        Me.Panel1.Controls.Add(Me.LabelControl4)
        Me.Panel1.Controls.Add(Me.lblFecha)
        Me.Panel1.Controls.Add(Me.cmdEliminar)
        Me.Panel1.Controls.Add(Me.btnAgregar)
        Me.Panel1.Controls.Add(Me.deFecha)
        Me.Panel1.Controls.Add(Me.lblPeriodo)
        Me.Panel1.Controls.Add(Me.sePeriodo)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1104, 126)
        Me.Panel1.TabIndex = 62
        '
        'txtGlosa
        '
        Me.txtGlosa.EditValue = ""
        Me.txtGlosa.EnterMoveNextControl = True
        Me.txtGlosa.Location = New System.Drawing.Point(172, 98)
        Me.txtGlosa.Name = "txtGlosa"
        Me.txtGlosa.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGlosa.Properties.Appearance.Options.UseFont = True
        Me.txtGlosa.Properties.Appearance.Options.UseTextOptions = True
        Me.txtGlosa.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtGlosa.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGlosa.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtGlosa.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtGlosa.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtGlosa.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtGlosa.Properties.LookAndFeel.SkinName = "Black"
        Me.txtGlosa.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtGlosa.Properties.MaxLength = 50
        Me.txtGlosa.Size = New System.Drawing.Size(489, 22)
        Me.txtGlosa.TabIndex = 114
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Location = New System.Drawing.Point(279, 13)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(177, 22)
        Me.LabelControl5.TabIndex = 15
        Me.LabelControl5.Text = "Lista Blanca de Fechas"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(92, 101)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(54, 13)
        Me.LabelControl4.TabIndex = 13
        Me.LabelControl4.Text = "Descripción"
        '
        'lblFecha
        '
        Me.lblFecha.Location = New System.Drawing.Point(118, 78)
        Me.lblFecha.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.lblFecha.Name = "lblFecha"
        Me.lblFecha.Size = New System.Drawing.Size(29, 13)
        Me.lblFecha.TabIndex = 12
        Me.lblFecha.Text = "Fecha"
        '
        'cmdEliminar
        '
        Me.cmdEliminar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cmdEliminar.Appearance.Options.UseFont = True
        Me.cmdEliminar.Image = My.Resources.Resources.delete2
        Me.cmdEliminar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdEliminar.Location = New System.Drawing.Point(300, 76)
        Me.cmdEliminar.LookAndFeel.SkinName = "Blue"
        Me.cmdEliminar.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdEliminar.Name = "cmdEliminar"
        Me.cmdEliminar.Size = New System.Drawing.Size(28, 19)
        Me.cmdEliminar.TabIndex = 11
        '
        'btnAgregar
        '
        Me.btnAgregar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnAgregar.Appearance.Options.UseFont = True
        Me.btnAgregar.Image = My.Resources.Resources.add1
        Me.btnAgregar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnAgregar.Location = New System.Drawing.Point(267, 76)
        Me.btnAgregar.LookAndFeel.SkinName = "Blue"
        Me.btnAgregar.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnAgregar.Name = "btnAgregar"
        Me.btnAgregar.Size = New System.Drawing.Size(28, 19)
        Me.btnAgregar.TabIndex = 10
        '
        'deFecha
        '
        Me.deFecha.EditValue = Nothing
        Me.deFecha.EnterMoveNextControl = True
        Me.deFecha.Location = New System.Drawing.Point(172, 76)
        Me.deFecha.Margin = New System.Windows.Forms.Padding(2)
        Me.deFecha.Name = "deFecha"
        Me.deFecha.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deFecha.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deFecha.Properties.Appearance.Options.UseFont = True
        Me.deFecha.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFecha.Properties.AppearanceDisabled.Options.UseFont = True
        Me.deFecha.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFecha.Properties.AppearanceDropDown.Options.UseFont = True
        Me.deFecha.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFecha.Properties.AppearanceFocused.Options.UseFont = True
        Me.deFecha.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFecha.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.deFecha.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFecha.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFecha.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Classic
        Me.deFecha.Properties.LookAndFeel.SkinName = "Blue"
        Me.deFecha.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deFecha.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.deFecha.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.deFecha.Size = New System.Drawing.Size(90, 22)
        Me.deFecha.TabIndex = 9
        '
        'lblPeriodo
        '
        Me.lblPeriodo.Location = New System.Drawing.Point(118, 53)
        Me.lblPeriodo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.lblPeriodo.Name = "lblPeriodo"
        Me.lblPeriodo.Size = New System.Drawing.Size(36, 13)
        Me.lblPeriodo.TabIndex = 8
        Me.lblPeriodo.Text = "Periodo"
        '
        'sePeriodo
        '
        Me.sePeriodo.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.sePeriodo.Location = New System.Drawing.Point(172, 50)
        Me.sePeriodo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sePeriodo.MenuManager = Me.BarManager1
        Me.sePeriodo.Name = "sePeriodo"
        Me.sePeriodo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.sePeriodo.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.sePeriodo.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.sePeriodo.Size = New System.Drawing.Size(86, 20)
        Me.sePeriodo.TabIndex = 7
        '
        'Familia
        '
        Me.Familia.Controls.Add(Me.gcMarca)
        Me.Familia.Controls.Add(Me.gcLinea)
        Me.Familia.Controls.Add(Me.gcCategoria)
        Me.Familia.Name = "Familia"
        Me.Familia.Size = New System.Drawing.Size(1104, 475)
        Me.Familia.Text = "Familia"
        '
        'gcMarca
        '
        Me.gcMarca.Location = New System.Drawing.Point(-1, 0)
        Me.gcMarca.LookAndFeel.SkinName = "Blue"
        Me.gcMarca.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcMarca.MainView = Me.gvMarca
        Me.gcMarca.Name = "gcMarca"
        Me.gcMarca.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit5, Me.RepositoryItemCheckEdit6})
        Me.gcMarca.Size = New System.Drawing.Size(556, 227)
        Me.gcMarca.TabIndex = 61
        Me.gcMarca.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvMarca, Me.GridView6})
        '
        'gvMarca
        '
        Me.gvMarca.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvMarca.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvMarca.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvMarca.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvMarca.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn24, Me.GridColumn25})
        Me.gvMarca.GridControl = Me.gcMarca
        Me.gvMarca.Name = "gvMarca"
        Me.gvMarca.OptionsCustomization.AllowFilter = False
        Me.gvMarca.OptionsMenu.EnableColumnMenu = False
        Me.gvMarca.OptionsMenu.EnableFooterMenu = False
        Me.gvMarca.OptionsMenu.EnableGroupPanelMenu = False
        Me.gvMarca.OptionsView.ColumnAutoWidth = False
        Me.gvMarca.OptionsView.ShowAutoFilterRow = True
        Me.gvMarca.OptionsView.ShowGroupPanel = False
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = " Activo"
        Me.GridColumn24.ColumnEdit = Me.RepositoryItemCheckEdit5
        Me.GridColumn24.FieldName = "ok"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 0
        Me.GridColumn24.Width = 54
        '
        'RepositoryItemCheckEdit5
        '
        Me.RepositoryItemCheckEdit5.AutoHeight = False
        Me.RepositoryItemCheckEdit5.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.RepositoryItemCheckEdit5.Name = "RepositoryItemCheckEdit5"
        '
        'GridColumn25
        '
        Me.GridColumn25.Caption = "Marca"
        Me.GridColumn25.FieldName = "marca"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.OptionsColumn.AllowEdit = False
        Me.GridColumn25.Visible = True
        Me.GridColumn25.VisibleIndex = 1
        Me.GridColumn25.Width = 150
        '
        'RepositoryItemCheckEdit6
        '
        Me.RepositoryItemCheckEdit6.AutoHeight = False
        Me.RepositoryItemCheckEdit6.Name = "RepositoryItemCheckEdit6"
        Me.RepositoryItemCheckEdit6.ReadOnly = True
        '
        'GridView6
        '
        Me.GridView6.GridControl = Me.gcMarca
        Me.GridView6.Name = "GridView6"
        '
        'gcLinea
        '
        Me.gcLinea.Location = New System.Drawing.Point(554, 0)
        Me.gcLinea.LookAndFeel.SkinName = "Blue"
        Me.gcLinea.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcLinea.MainView = Me.gvLinea
        Me.gcLinea.Name = "gcLinea"
        Me.gcLinea.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkLineaActivo, Me.chkEstadoLinea})
        Me.gcLinea.Size = New System.Drawing.Size(550, 475)
        Me.gcLinea.TabIndex = 60
        Me.gcLinea.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvLinea, Me.GridView2})
        '
        'gvLinea
        '
        Me.gvLinea.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvLinea.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvLinea.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvLinea.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvLinea.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn8, Me.GridColumn9, Me.avancel, Me.GridColumn6, Me.GridColumn7, Me.GridColumn12, Me.GridColumn5, Me.totalL})
        Me.gvLinea.GridControl = Me.gcLinea
        Me.gvLinea.Name = "gvLinea"
        Me.gvLinea.OptionsCustomization.AllowFilter = False
        Me.gvLinea.OptionsMenu.EnableColumnMenu = False
        Me.gvLinea.OptionsMenu.EnableFooterMenu = False
        Me.gvLinea.OptionsMenu.EnableGroupPanelMenu = False
        Me.gvLinea.OptionsView.ColumnAutoWidth = False
        Me.gvLinea.OptionsView.ShowAutoFilterRow = True
        Me.gvLinea.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.gvLinea.OptionsView.ShowGroupPanel = False
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = " Activo"
        Me.GridColumn8.ColumnEdit = Me.chkLineaActivo
        Me.GridColumn8.FieldName = "ok"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 0
        Me.GridColumn8.Width = 58
        '
        'chkLineaActivo
        '
        Me.chkLineaActivo.AutoHeight = False
        Me.chkLineaActivo.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkLineaActivo.Name = "chkLineaActivo"
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Linea"
        Me.GridColumn9.FieldName = "LINEA"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.AllowEdit = False
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 1
        Me.GridColumn9.Width = 155
        '
        'avancel
        '
        Me.avancel.Caption = "Avance"
        Me.avancel.DisplayFormat.FormatString = "0.0"
        Me.avancel.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.avancel.FieldName = "PORC_S0"
        Me.avancel.Name = "avancel"
        Me.avancel.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.avancel.Visible = True
        Me.avancel.VisibleIndex = 2
        Me.avancel.Width = 60
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "S2"
        Me.GridColumn6.DisplayFormat.FormatString = "0.0"
        Me.GridColumn6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn6.FieldName = "PORC_S2"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 4
        Me.GridColumn6.Width = 44
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "S3"
        Me.GridColumn7.DisplayFormat.FormatString = "0.0"
        Me.GridColumn7.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn7.FieldName = "PORC_S3"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 5
        Me.GridColumn7.Width = 44
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "S4"
        Me.GridColumn12.DisplayFormat.FormatString = "0.0"
        Me.GridColumn12.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn12.FieldName = "PORC_S4"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 6
        Me.GridColumn12.Width = 44
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "S1"
        Me.GridColumn5.DisplayFormat.FormatString = "0.0"
        Me.GridColumn5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn5.FieldName = "PORC_S1"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 3
        Me.GridColumn5.Width = 44
        '
        'totalL
        '
        Me.totalL.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.totalL.AppearanceCell.Options.UseBackColor = True
        Me.totalL.Caption = "Total - %"
        Me.totalL.FieldName = "total"
        Me.totalL.Name = "totalL"
        Me.totalL.OptionsColumn.AllowEdit = False
        Me.totalL.Visible = True
        Me.totalL.VisibleIndex = 7
        Me.totalL.Width = 60
        '
        'chkEstadoLinea
        '
        Me.chkEstadoLinea.AutoHeight = False
        Me.chkEstadoLinea.Name = "chkEstadoLinea"
        Me.chkEstadoLinea.ReadOnly = True
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.gcLinea
        Me.GridView2.Name = "GridView2"
        '
        'gcCategoria
        '
        Me.gcCategoria.Location = New System.Drawing.Point(0, 226)
        Me.gcCategoria.LookAndFeel.SkinName = "Blue"
        Me.gcCategoria.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcCategoria.MainView = Me.gvCategoria
        Me.gcCategoria.Name = "gcCategoria"
        Me.gcCategoria.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkCategoriaActivo, Me.chkEstadoCategoria})
        Me.gcCategoria.Size = New System.Drawing.Size(556, 249)
        Me.gcCategoria.TabIndex = 59
        Me.gcCategoria.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvCategoria, Me.GridView1})
        '
        'gvCategoria
        '
        Me.gvCategoria.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvCategoria.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvCategoria.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvCategoria.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvCategoria.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn10, Me.GridColumn11, Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn14, Me.total})
        Me.gvCategoria.GridControl = Me.gcCategoria
        Me.gvCategoria.Name = "gvCategoria"
        Me.gvCategoria.OptionsCustomization.AllowFilter = False
        Me.gvCategoria.OptionsMenu.EnableColumnMenu = False
        Me.gvCategoria.OptionsMenu.EnableFooterMenu = False
        Me.gvCategoria.OptionsMenu.EnableGroupPanelMenu = False
        Me.gvCategoria.OptionsView.ColumnAutoWidth = False
        Me.gvCategoria.OptionsView.ShowAutoFilterRow = True
        Me.gvCategoria.OptionsView.ShowGroupPanel = False
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = " Activo"
        Me.GridColumn10.ColumnEdit = Me.chkCategoriaActivo
        Me.GridColumn10.FieldName = "ok"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 0
        Me.GridColumn10.Width = 54
        '
        'chkCategoriaActivo
        '
        Me.chkCategoriaActivo.AutoHeight = False
        Me.chkCategoriaActivo.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkCategoriaActivo.Name = "chkCategoriaActivo"
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Categoría"
        Me.GridColumn11.FieldName = "CATEGORIA"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.OptionsColumn.AllowEdit = False
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 1
        Me.GridColumn11.Width = 150
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Avance"
        Me.GridColumn1.DisplayFormat.FormatString = "0.0"
        Me.GridColumn1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn1.FieldName = "PORC_S0"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 2
        Me.GridColumn1.Width = 60
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "S1"
        Me.GridColumn2.DisplayFormat.FormatString = "0.0"
        Me.GridColumn2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn2.FieldName = "PORC_S1"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 3
        Me.GridColumn2.Width = 45
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "S2"
        Me.GridColumn3.DisplayFormat.FormatString = "0.0"
        Me.GridColumn3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn3.FieldName = "PORC_S2"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 4
        Me.GridColumn3.Width = 45
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "S3"
        Me.GridColumn4.DisplayFormat.FormatString = "0.0"
        Me.GridColumn4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn4.FieldName = "PORC_S3"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 5
        Me.GridColumn4.Width = 45
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "S4"
        Me.GridColumn14.DisplayFormat.FormatString = "0.0"
        Me.GridColumn14.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn14.FieldName = "PORC_S4"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 6
        Me.GridColumn14.Width = 45
        '
        'total
        '
        Me.total.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.total.AppearanceCell.Options.UseBackColor = True
        Me.total.Caption = "Total - %"
        Me.total.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.total.FieldName = "total"
        Me.total.Name = "total"
        Me.total.OptionsColumn.AllowEdit = False
        Me.total.ShowUnboundExpressionMenu = True
        Me.total.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "total", "SUM={0:0.##}")})
        Me.total.UnboundExpression = "[PORC_S1] + [PORC_S2] + [PORC_S3] + [PORC_S4] + [PORC_S0]"
        Me.total.Visible = True
        Me.total.VisibleIndex = 7
        '
        'chkEstadoCategoria
        '
        Me.chkEstadoCategoria.AutoHeight = False
        Me.chkEstadoCategoria.Name = "chkEstadoCategoria"
        Me.chkEstadoCategoria.ReadOnly = True
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.gcCategoria
        Me.GridView1.Name = "GridView1"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 30)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.Familia
        Me.XtraTabControl1.Size = New System.Drawing.Size(1110, 503)
        Me.XtraTabControl1.TabIndex = 4
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.Familia, Me.ListaBlanca, Me.RolPedido})
        '
        'Transferencias_Parametro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1110, 567)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Transferencias_Parametro"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Transferencias_Parametro"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RolPedido.ResumeLayout(False)
        CType(Me.gcRolPedido, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvRolPedido, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.sePeriodoRol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ListaBlanca.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.gcFecha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvFecha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.txtGlosa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFecha.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFecha.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sePeriodo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Familia.ResumeLayout(False)
        CType(Me.gcMarca, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvMarca, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcLinea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvLinea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkLineaActivo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEstadoLinea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcCategoria, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvCategoria, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCategoriaActivo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEstadoCategoria, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
