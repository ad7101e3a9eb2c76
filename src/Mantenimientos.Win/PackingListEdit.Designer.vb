<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PackingListEdit
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PackingListEdit))
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim GridLevelNode2 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Me.Codigo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkTitulo = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.hiloDatos = New System.ComponentModel.BackgroundWorker()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnNuevo = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.beProgreso = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btnExportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.busProveedor = New UC_Buscador_Nuevo()
        Me.chkActivo = New DevExpress.XtraEditors.CheckEdit()
        Me.txtGlosa = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.deFechaEmision = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.gcOrden = New DevExpress.XtraGrid.GridControl()
        Me.gvOrden = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.NroOC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.FechaEmision = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Proveedor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Exterior = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkExterior = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.NroImportacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.idpacking = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.idorden = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.cmdAgregarOC = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdEliminarOC = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.gcDetalle = New DevExpress.XtraGrid.GridControl()
        Me.gvDetalle = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.nrodoc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Código = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.UMAbre = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Cantidad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Descripción = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.packingId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ordenId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.codigo_producto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.secuencia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.UM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.btnAgregarButos = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEliminarBultos = New DevExpress.XtraEditors.SimpleButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.gcBultos = New DevExpress.XtraGrid.GridControl()
        Me.gvBultos = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.NroOrden = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Bulto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.secuencia_rollo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Color = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.UMAbrev = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.UnidMed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Cantida = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.idpackingid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.idordenid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.codigo_productoid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.iditem_color = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.codigo_marca = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Marca = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.idsolicitante = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Solicitante = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Porcentaje = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        CType(Me.chkTitulo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.chkActivo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGlosa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaEmision.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaEmision.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.gcOrden, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvOrden, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkExterior, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.gcDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.gcBultos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvBultos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Codigo
        '
        Me.Codigo.Caption = "Código"
        Me.Codigo.FieldName = "codigo_producto"
        Me.Codigo.Name = "Codigo"
        Me.Codigo.OptionsColumn.AllowEdit = False
        Me.Codigo.Visible = True
        Me.Codigo.VisibleIndex = 1
        Me.Codigo.Width = 140
        '
        'chkTitulo
        '
        Me.chkTitulo.AutoHeight = False
        Me.chkTitulo.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkTitulo.Name = "chkTitulo"
        Me.chkTitulo.ValueChecked = "S"
        Me.chkTitulo.ValueUnchecked = "N"
        '
        'hiloDatos
        '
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnNuevo, Me.btnExportar, Me.btnSalir, Me.beProgreso})
        Me.BarManager1.MaxItemId = 9
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMarqueeProgressBar1})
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
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnNuevo), New DevExpress.XtraBars.LinkPersistInfo(Me.beProgreso), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnNuevo
        '
        Me.btnNuevo.Caption = "Grabar"
        Me.btnNuevo.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnNuevo.Id = 0
        Me.btnNuevo.LargeGlyph = CType(resources.GetObject("btnNuevo.LargeGlyph"), System.Drawing.Image)
        Me.btnNuevo.Name = "btnNuevo"
        '
        'beProgreso
        '
        Me.beProgreso.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.beProgreso.Edit = Me.RepositoryItemMarqueeProgressBar1
        Me.beProgreso.Id = 8
        Me.beProgreso.Name = "beProgreso"
        Me.beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.beProgreso.Width = 100
        '
        'RepositoryItemMarqueeProgressBar1
        '
        Me.RepositoryItemMarqueeProgressBar1.Name = "RepositoryItemMarqueeProgressBar1"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnSalir.Caption = "Salir"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnSalir.Id = 7
        Me.btnSalir.LargeGlyph = CType(resources.GetObject("btnSalir.LargeGlyph"), System.Drawing.Image)
        Me.btnSalir.Name = "btnSalir"
        '
        'BarAndDockingController1
        '
        Me.BarAndDockingController1.LookAndFeel.SkinName = "Blue"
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
        Me.barDockControlTop.Size = New System.Drawing.Size(1356, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 536)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1356, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 536)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1356, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 536)
        '
        'btnExportar
        '
        Me.btnExportar.Caption = "Exportar [F4]"
        Me.btnExportar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnExportar.Id = 4
        Me.btnExportar.LargeGlyph = CType(resources.GetObject("btnExportar.LargeGlyph"), System.Drawing.Image)
        Me.btnExportar.Name = "btnExportar"
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl1.Controls.Add(Me.busProveedor)
        Me.GroupControl1.Controls.Add(Me.chkActivo)
        Me.GroupControl1.Controls.Add(Me.txtGlosa)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.deFechaEmision)
        Me.GroupControl1.Controls.Add(Me.LabelControl14)
        Me.GroupControl1.Location = New System.Drawing.Point(-1, 0)
        Me.GroupControl1.LookAndFeel.SkinName = "Blue"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(1686, 77)
        Me.GroupControl1.TabIndex = 8
        '
        'busProveedor
        '
        Me.busProveedor.ActivaLimpiarSinBusqueda = False
        Me.busProveedor.Agregar = False
        Me.busProveedor.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.busProveedor.Appearance.Options.UseFont = True
        Me.busProveedor.CargarTodo = False
        Me.busProveedor.Codigo = Nothing
        Me.busProveedor.Descripcion = Nothing
        Me.busProveedor.Editar = False
        Me.busProveedor.Filtro = "a.tipo_persona=2"
        Me.busProveedor.Flag_Masivo = False
        Me.busProveedor.Flag_Sede_Central = False
        Me.busProveedor.Fuente = New System.Drawing.Font("Tahoma", 7.8!)
        Me.busProveedor.Location = New System.Drawing.Point(107, 32)
        Me.busProveedor.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.busProveedor.Modulo = TelviZo.BusinessEntities.General.eModulo.Ninguno
        Me.busProveedor.Mostrar_Codigo = False
        Me.busProveedor.Name = "busProveedor"
        Me.busProveedor.Siguiente_Control = True
        Me.busProveedor.Size = New System.Drawing.Size(556, 22)
        Me.busProveedor.TabIndex = 1
        Me.busProveedor.Tabla = Nothing
        Me.busProveedor.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Todos
        Me.busProveedor.VerRegistro = False
        '
        'chkActivo
        '
        Me.chkActivo.EditValue = "N"
        Me.chkActivo.Location = New System.Drawing.Point(718, 34)
        Me.chkActivo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.chkActivo.Name = "chkActivo"
        Me.chkActivo.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkActivo.Properties.Appearance.Options.UseFont = True
        Me.chkActivo.Properties.Caption = "Activo"
        Me.chkActivo.Properties.LookAndFeel.SkinName = "Black"
        Me.chkActivo.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chkActivo.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkActivo.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chkActivo.Properties.ValueChecked = "01"
        Me.chkActivo.Properties.ValueUnchecked = "02"
        Me.chkActivo.Size = New System.Drawing.Size(66, 20)
        Me.chkActivo.TabIndex = 3
        Me.chkActivo.TabStop = False
        '
        'txtGlosa
        '
        Me.txtGlosa.EditValue = ""
        Me.txtGlosa.EnterMoveNextControl = True
        Me.txtGlosa.Location = New System.Drawing.Point(107, 54)
        Me.txtGlosa.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtGlosa.Name = "txtGlosa"
        Me.txtGlosa.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtGlosa.Properties.Appearance.Options.UseFont = True
        Me.txtGlosa.Properties.Appearance.Options.UseTextOptions = True
        Me.txtGlosa.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtGlosa.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtGlosa.Properties.LookAndFeel.SkinName = "Black"
        Me.txtGlosa.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtGlosa.Properties.MaxLength = 200
        Me.txtGlosa.Size = New System.Drawing.Size(665, 22)
        Me.txtGlosa.TabIndex = 2
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Location = New System.Drawing.Point(59, 57)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(42, 16)
        Me.LabelControl5.TabIndex = 555698
        Me.LabelControl5.Text = "Glosa :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Location = New System.Drawing.Point(7, 11)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(93, 16)
        Me.LabelControl2.TabIndex = 555697
        Me.LabelControl2.Text = "Fecha emisión :"
        '
        'deFechaEmision
        '
        Me.deFechaEmision.EditValue = Nothing
        Me.deFechaEmision.Enabled = False
        Me.deFechaEmision.EnterMoveNextControl = True
        Me.deFechaEmision.Location = New System.Drawing.Point(107, 10)
        Me.deFechaEmision.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.deFechaEmision.Name = "deFechaEmision"
        Me.deFechaEmision.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deFechaEmision.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deFechaEmision.Properties.Appearance.Options.UseFont = True
        Me.deFechaEmision.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deFechaEmision.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaEmision.Properties.AppearanceDisabled.Options.UseBackColor = True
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
        Me.deFechaEmision.Properties.LookAndFeel.SkinName = "Black"
        Me.deFechaEmision.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deFechaEmision.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.deFechaEmision.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.deFechaEmision.Size = New System.Drawing.Size(113, 22)
        Me.deFechaEmision.TabIndex = 555696
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Location = New System.Drawing.Point(33, 33)
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(65, 16)
        Me.LabelControl14.TabIndex = 555695
        Me.LabelControl14.Text = "Proveedor :"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 77)
        Me.SplitContainerControl1.LookAndFeel.SkinName = "Blue"
        Me.SplitContainerControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.SplitContainerControl2)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.Panel3)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.Panel2)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1944, 462)
        Me.SplitContainerControl1.SplitterPosition = 722
        Me.SplitContainerControl1.TabIndex = 13
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'SplitContainerControl2
        '
        Me.SplitContainerControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainerControl2.Horizontal = False
        Me.SplitContainerControl2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl2.LookAndFeel.SkinName = "Blue"
        Me.SplitContainerControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SplitContainerControl2.Name = "SplitContainerControl2"
        '
        'SplitContainerControl2.Panel1
        '
        Me.SplitContainerControl2.Panel1.AutoScroll = True
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.Panel4)
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.Panel1)
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.LabelControl10)
        Me.SplitContainerControl2.Panel1.Text = "Panel1"
        '
        'SplitContainerControl2.Panel2
        '
        Me.SplitContainerControl2.Panel2.AutoScroll = True
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.gcDetalle)
        Me.SplitContainerControl2.Panel2.Text = "Panel2"
        Me.SplitContainerControl2.Size = New System.Drawing.Size(759, 462)
        Me.SplitContainerControl2.SplitterPosition = 254
        Me.SplitContainerControl2.TabIndex = 16
        Me.SplitContainerControl2.Text = "SplitContainerControl2"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.gcOrden)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(655, 254)
        Me.Panel4.TabIndex = 2332
        '
        'gcOrden
        '
        Me.gcOrden.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gcOrden.Dock = System.Windows.Forms.DockStyle.Left
        Me.gcOrden.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.gcOrden.Location = New System.Drawing.Point(0, 0)
        Me.gcOrden.LookAndFeel.SkinName = "Blue"
        Me.gcOrden.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcOrden.MainView = Me.gvOrden
        Me.gcOrden.MenuManager = Me.BarManager1
        Me.gcOrden.Name = "gcOrden"
        Me.gcOrden.Size = New System.Drawing.Size(654, 254)
        Me.gcOrden.TabIndex = 5
        Me.gcOrden.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvOrden})
        '
        'gvOrden
        '
        Me.gvOrden.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvOrden.Appearance.FooterPanel.Options.UseFont = True
        Me.gvOrden.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvOrden.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvOrden.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvOrden.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvOrden.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.NroOC, Me.FechaEmision, Me.Proveedor, Me.Exterior, Me.NroImportacion, Me.idpacking, Me.idorden})
        Me.gvOrden.FixedLineWidth = 1
        Me.gvOrden.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gvOrden.GridControl = Me.gcOrden
        Me.gvOrden.GroupFormat = "{2}  {1}"
        Me.gvOrden.GroupPanelText = "Arrastre aqui las columnas que desea agrupar"
        Me.gvOrden.Name = "gvOrden"
        Me.gvOrden.OptionsBehavior.AllowIncrementalSearch = True
        Me.gvOrden.OptionsPrint.AutoWidth = False
        Me.gvOrden.OptionsPrint.PrintDetails = True
        Me.gvOrden.OptionsPrint.PrintFilterInfo = True
        Me.gvOrden.OptionsSelection.MultiSelect = True
        Me.gvOrden.OptionsView.AutoCalcPreviewLineCount = True
        Me.gvOrden.OptionsView.ColumnAutoWidth = False
        Me.gvOrden.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.SmartTag
        Me.gvOrden.OptionsView.ShowAutoFilterRow = True
        Me.gvOrden.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.gvOrden.OptionsView.ShowFooter = True
        Me.gvOrden.OptionsView.ShowGroupPanel = False
        '
        'NroOC
        '
        Me.NroOC.Caption = "Nro. OC"
        Me.NroOC.FieldName = "numero_orden"
        Me.NroOC.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.NroOC.Name = "NroOC"
        Me.NroOC.OptionsColumn.AllowEdit = False
        Me.NroOC.Visible = True
        Me.NroOC.VisibleIndex = 0
        Me.NroOC.Width = 99
        '
        'FechaEmision
        '
        Me.FechaEmision.Caption = "Fecha Emision"
        Me.FechaEmision.DisplayFormat.FormatString = "d"
        Me.FechaEmision.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.FechaEmision.FieldName = "fecha_emision"
        Me.FechaEmision.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.FechaEmision.GroupFormat.FormatString = "d"
        Me.FechaEmision.GroupFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.FechaEmision.Name = "FechaEmision"
        Me.FechaEmision.OptionsColumn.AllowEdit = False
        Me.FechaEmision.Visible = True
        Me.FechaEmision.VisibleIndex = 1
        Me.FechaEmision.Width = 94
        '
        'Proveedor
        '
        Me.Proveedor.Caption = "Proveedor"
        Me.Proveedor.FieldName = "persona"
        Me.Proveedor.Name = "Proveedor"
        Me.Proveedor.OptionsColumn.AllowEdit = False
        Me.Proveedor.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "idpacking", "Total de registros: {0: #,#0}")})
        Me.Proveedor.Visible = True
        Me.Proveedor.VisibleIndex = 2
        Me.Proveedor.Width = 252
        '
        'Exterior
        '
        Me.Exterior.Caption = "Exterior"
        Me.Exterior.ColumnEdit = Me.chkExterior
        Me.Exterior.FieldName = "local_exterior"
        Me.Exterior.Name = "Exterior"
        Me.Exterior.Visible = True
        Me.Exterior.VisibleIndex = 3
        Me.Exterior.Width = 60
        '
        'chkExterior
        '
        Me.chkExterior.AutoHeight = False
        Me.chkExterior.DisplayValueChecked = "E"
        Me.chkExterior.DisplayValueUnchecked = "L"
        Me.chkExterior.Name = "chkExterior"
        '
        'NroImportacion
        '
        Me.NroImportacion.AppearanceCell.Options.UseTextOptions = True
        Me.NroImportacion.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NroImportacion.Caption = "Nro. Importación"
        Me.NroImportacion.FieldName = "idimportacion"
        Me.NroImportacion.Name = "NroImportacion"
        Me.NroImportacion.OptionsColumn.AllowEdit = False
        Me.NroImportacion.Visible = True
        Me.NroImportacion.VisibleIndex = 4
        Me.NroImportacion.Width = 145
        '
        'idpacking
        '
        Me.idpacking.Caption = "idpacking"
        Me.idpacking.FieldName = "idpacking"
        Me.idpacking.Name = "idpacking"
        Me.idpacking.OptionsColumn.AllowEdit = False
        Me.idpacking.Width = 50
        '
        'idorden
        '
        Me.idorden.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.idorden.AppearanceCell.Options.UseBackColor = True
        Me.idorden.Caption = "idorden"
        Me.idorden.DisplayFormat.FormatString = "n4"
        Me.idorden.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.idorden.FieldName = "idorden"
        Me.idorden.Name = "idorden"
        Me.idorden.OptionsColumn.AllowEdit = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.cmdAgregarOC)
        Me.Panel1.Controls.Add(Me.cmdEliminarOC)
        Me.Panel1.Location = New System.Drawing.Point(660, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(46, 240)
        Me.Panel1.TabIndex = 2331
        '
        'cmdAgregarOC
        '
        Me.cmdAgregarOC.Appearance.Options.UseFont = True
        Me.cmdAgregarOC.Image = My.Resources.Resources.add3
        Me.cmdAgregarOC.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdAgregarOC.Location = New System.Drawing.Point(3, 3)
        Me.cmdAgregarOC.Name = "cmdAgregarOC"
        Me.cmdAgregarOC.Size = New System.Drawing.Size(39, 23)
        Me.cmdAgregarOC.TabIndex = 5
        '
        'cmdEliminarOC
        '
        Me.cmdEliminarOC.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.cmdEliminarOC.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.cmdEliminarOC.Appearance.Options.UseFont = True
        Me.cmdEliminarOC.Image = My.Resources.Resources.delete
        Me.cmdEliminarOC.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdEliminarOC.Location = New System.Drawing.Point(3, 30)
        Me.cmdEliminarOC.Name = "cmdEliminarOC"
        Me.cmdEliminarOC.Size = New System.Drawing.Size(39, 23)
        Me.cmdEliminarOC.TabIndex = 6
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Location = New System.Drawing.Point(-152, 125)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(79, 16)
        Me.LabelControl10.TabIndex = 2330
        Me.LabelControl10.Text = "Forma Pago :"
        '
        'gcDetalle
        '
        Me.gcDetalle.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gcDetalle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcDetalle.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        GridLevelNode1.RelationName = "Level1"
        Me.gcDetalle.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.gcDetalle.Location = New System.Drawing.Point(0, 0)
        Me.gcDetalle.LookAndFeel.SkinName = "Blue"
        Me.gcDetalle.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcDetalle.MainView = Me.gvDetalle
        Me.gcDetalle.MenuManager = Me.BarManager1
        Me.gcDetalle.Name = "gcDetalle"
        Me.gcDetalle.Size = New System.Drawing.Size(759, 202)
        Me.gcDetalle.TabIndex = 7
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
        Me.gvDetalle.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.nrodoc, Me.Código, Me.UMAbre, Me.Cantidad, Me.Descripción, Me.packingId, Me.ordenId, Me.codigo_producto, Me.secuencia, Me.UM})
        Me.gvDetalle.FixedLineWidth = 1
        Me.gvDetalle.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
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
        Me.gvDetalle.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.SmartTag
        Me.gvDetalle.OptionsView.ShowAutoFilterRow = True
        Me.gvDetalle.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.gvDetalle.OptionsView.ShowFooter = True
        Me.gvDetalle.OptionsView.ShowGroupPanel = False
        '
        'nrodoc
        '
        Me.nrodoc.Caption = "Nro. OC"
        Me.nrodoc.FieldName = "numero_orden"
        Me.nrodoc.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.nrodoc.Name = "nrodoc"
        Me.nrodoc.OptionsColumn.AllowEdit = False
        Me.nrodoc.Visible = True
        Me.nrodoc.VisibleIndex = 0
        Me.nrodoc.Width = 77
        '
        'Código
        '
        Me.Código.Caption = "Código"
        Me.Código.FieldName = "codigo_producto"
        Me.Código.Name = "Código"
        Me.Código.OptionsColumn.AllowEdit = False
        Me.Código.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "codigo_producto", "Total de registros: {0: #,#0}")})
        Me.Código.Visible = True
        Me.Código.VisibleIndex = 1
        Me.Código.Width = 139
        '
        'UMAbre
        '
        Me.UMAbre.Caption = "UM"
        Me.UMAbre.FieldName = "abreviado"
        Me.UMAbre.Name = "UMAbre"
        Me.UMAbre.Visible = True
        Me.UMAbre.VisibleIndex = 2
        '
        'Cantidad
        '
        Me.Cantidad.AppearanceCell.Options.UseTextOptions = True
        Me.Cantidad.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Cantidad.Caption = "Cantidad"
        Me.Cantidad.DisplayFormat.FormatString = "n4"
        Me.Cantidad.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Cantidad.FieldName = "cantidad"
        Me.Cantidad.GroupFormat.FormatString = "n4"
        Me.Cantidad.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Cantidad.Name = "Cantidad"
        Me.Cantidad.OptionsColumn.AllowEdit = False
        Me.Cantidad.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cantidad", "{0: #,#.0000}")})
        Me.Cantidad.Visible = True
        Me.Cantidad.VisibleIndex = 3
        Me.Cantidad.Width = 88
        '
        'Descripción
        '
        Me.Descripción.Caption = "Descripción"
        Me.Descripción.FieldName = "producto"
        Me.Descripción.Name = "Descripción"
        Me.Descripción.OptionsColumn.AllowEdit = False
        Me.Descripción.Visible = True
        Me.Descripción.VisibleIndex = 4
        Me.Descripción.Width = 244
        '
        'packingId
        '
        Me.packingId.Caption = "GridColumn4"
        Me.packingId.FieldName = "idpacking"
        Me.packingId.Name = "packingId"
        '
        'ordenId
        '
        Me.ordenId.Caption = "idorden"
        Me.ordenId.FieldName = "idorden"
        Me.ordenId.Name = "ordenId"
        '
        'codigo_producto
        '
        Me.codigo_producto.Caption = "codigo_producto"
        Me.codigo_producto.FieldName = "codigo_producto"
        Me.codigo_producto.Name = "codigo_producto"
        '
        'secuencia
        '
        Me.secuencia.Caption = "secuencia"
        Me.secuencia.FieldName = "secuencia"
        Me.secuencia.Name = "secuencia"
        '
        'UM
        '
        Me.UM.AppearanceCell.Options.UseTextOptions = True
        Me.UM.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.UM.Caption = "UM"
        Me.UM.FieldName = "codigo_unimed"
        Me.UM.Name = "UM"
        Me.UM.OptionsColumn.AllowEdit = False
        Me.UM.Width = 39
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.btnAgregarButos)
        Me.Panel3.Controls.Add(Me.btnEliminarBultos)
        Me.Panel3.Location = New System.Drawing.Point(583, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(45, 459)
        Me.Panel3.TabIndex = 16
        '
        'btnAgregarButos
        '
        Me.btnAgregarButos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAgregarButos.Image = My.Resources.Resources.add3
        Me.btnAgregarButos.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnAgregarButos.Location = New System.Drawing.Point(1, 3)
        Me.btnAgregarButos.Name = "btnAgregarButos"
        Me.btnAgregarButos.Size = New System.Drawing.Size(39, 23)
        Me.btnAgregarButos.TabIndex = 13
        '
        'btnEliminarBultos
        '
        Me.btnEliminarBultos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEliminarBultos.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.btnEliminarBultos.Appearance.Options.UseFont = True
        Me.btnEliminarBultos.Image = My.Resources.Resources.delete
        Me.btnEliminarBultos.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnEliminarBultos.Location = New System.Drawing.Point(1, 33)
        Me.btnEliminarBultos.Name = "btnEliminarBultos"
        Me.btnEliminarBultos.Size = New System.Drawing.Size(39, 23)
        Me.btnEliminarBultos.TabIndex = 14
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.gcBultos)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(580, 462)
        Me.Panel2.TabIndex = 15
        '
        'gcBultos
        '
        Me.gcBultos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gcBultos.Dock = System.Windows.Forms.DockStyle.Fill
        GridLevelNode2.RelationName = "Level1"
        Me.gcBultos.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode2})
        Me.gcBultos.Location = New System.Drawing.Point(0, 0)
        Me.gcBultos.LookAndFeel.SkinName = "Blue"
        Me.gcBultos.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcBultos.MainView = Me.gvBultos
        Me.gcBultos.MenuManager = Me.BarManager1
        Me.gcBultos.Name = "gcBultos"
        Me.gcBultos.Size = New System.Drawing.Size(580, 462)
        Me.gcBultos.TabIndex = 9
        Me.gcBultos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvBultos})
        '
        'gvBultos
        '
        Me.gvBultos.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvBultos.Appearance.FooterPanel.Options.UseFont = True
        Me.gvBultos.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvBultos.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvBultos.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvBultos.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvBultos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.NroOrden, Me.Codigo, Me.Bulto, Me.secuencia_rollo, Me.Color, Me.UMAbrev, Me.UnidMed, Me.Cantida, Me.idpackingid, Me.idordenid, Me.codigo_productoid, Me.iditem_color, Me.codigo_marca, Me.Marca, Me.idsolicitante, Me.Solicitante, Me.Porcentaje})
        StyleFormatCondition1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        StyleFormatCondition1.Appearance.Options.UseBackColor = True
        StyleFormatCondition1.ApplyToRow = True
        StyleFormatCondition1.Column = Me.Codigo
        Me.gvBultos.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition1})
        Me.gvBultos.GridControl = Me.gcBultos
        Me.gvBultos.Name = "gvBultos"
        Me.gvBultos.OptionsView.ColumnAutoWidth = False
        Me.gvBultos.OptionsView.ShowAutoFilterRow = True
        Me.gvBultos.OptionsView.ShowFooter = True
        Me.gvBultos.OptionsView.ShowGroupPanel = False
        '
        'NroOrden
        '
        Me.NroOrden.Caption = "Nro. OC"
        Me.NroOrden.FieldName = "numero_orden"
        Me.NroOrden.MaxWidth = 200
        Me.NroOrden.Name = "NroOrden"
        Me.NroOrden.OptionsColumn.AllowEdit = False
        Me.NroOrden.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "producto", "Total registros: {0:#,##}")})
        Me.NroOrden.Visible = True
        Me.NroOrden.VisibleIndex = 0
        Me.NroOrden.Width = 20
        '
        'Bulto
        '
        Me.Bulto.Caption = "Bulto"
        Me.Bulto.FieldName = "bulto"
        Me.Bulto.Name = "Bulto"
        Me.Bulto.OptionsColumn.AllowEdit = False
        Me.Bulto.Visible = True
        Me.Bulto.VisibleIndex = 2
        Me.Bulto.Width = 40
        '
        'secuencia_rollo
        '
        Me.secuencia_rollo.Caption = "Nro. Rollo"
        Me.secuencia_rollo.DisplayFormat.FormatString = "#,0.00########"
        Me.secuencia_rollo.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.secuencia_rollo.FieldName = "secuencia_rollo"
        Me.secuencia_rollo.Name = "secuencia_rollo"
        Me.secuencia_rollo.OptionsColumn.AllowEdit = False
        Me.secuencia_rollo.Visible = True
        Me.secuencia_rollo.VisibleIndex = 3
        Me.secuencia_rollo.Width = 40
        '
        'Color
        '
        Me.Color.Caption = "Color"
        Me.Color.FieldName = "item"
        Me.Color.Name = "Color"
        Me.Color.OptionsColumn.AllowEdit = False
        Me.Color.Visible = True
        Me.Color.VisibleIndex = 4
        '
        'UMAbrev
        '
        Me.UMAbrev.Caption = "UM"
        Me.UMAbrev.FieldName = "abreviado"
        Me.UMAbrev.Name = "UMAbrev"
        Me.UMAbrev.OptionsColumn.AllowEdit = False
        Me.UMAbrev.Visible = True
        Me.UMAbrev.VisibleIndex = 5
        '
        'UnidMed
        '
        Me.UnidMed.Caption = "UM"
        Me.UnidMed.FieldName = "codigo_unimed"
        Me.UnidMed.Name = "UnidMed"
        Me.UnidMed.OptionsColumn.AllowEdit = False
        '
        'Cantida
        '
        Me.Cantida.Caption = "Cantidad"
        Me.Cantida.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Cantida.FieldName = "cantidad"
        Me.Cantida.Name = "Cantida"
        Me.Cantida.OptionsColumn.AllowEdit = False
        Me.Cantida.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cantidad", "{0:#,#0.00#######}")})
        Me.Cantida.Visible = True
        Me.Cantida.VisibleIndex = 6
        '
        'idpackingid
        '
        Me.idpackingid.Caption = "idpackingid"
        Me.idpackingid.FieldName = "idpacking"
        Me.idpackingid.Name = "idpackingid"
        '
        'idordenid
        '
        Me.idordenid.Caption = "idorden"
        Me.idordenid.FieldName = "idorden"
        Me.idordenid.Name = "idordenid"
        '
        'codigo_productoid
        '
        Me.codigo_productoid.Caption = "codigo_producto"
        Me.codigo_productoid.FieldName = "codigo_producto"
        Me.codigo_productoid.Name = "codigo_productoid"
        '
        'iditem_color
        '
        Me.iditem_color.Caption = "iditem_color"
        Me.iditem_color.FieldName = "iditem_color"
        Me.iditem_color.Name = "iditem_color"
        '
        'codigo_marca
        '
        Me.codigo_marca.Caption = "codigo_marca"
        Me.codigo_marca.FieldName = "codigo_marca"
        Me.codigo_marca.Name = "codigo_marca"
        Me.codigo_marca.OptionsColumn.AllowEdit = False
        '
        'Marca
        '
        Me.Marca.Caption = "Marca"
        Me.Marca.FieldName = "marca"
        Me.Marca.Name = "Marca"
        Me.Marca.OptionsColumn.AllowEdit = False
        Me.Marca.Visible = True
        Me.Marca.VisibleIndex = 7
        '
        'idsolicitante
        '
        Me.idsolicitante.Caption = "idsolicitante"
        Me.idsolicitante.FieldName = "idsolicitante"
        Me.idsolicitante.Name = "idsolicitante"
        Me.idsolicitante.OptionsColumn.AllowEdit = False
        '
        'Solicitante
        '
        Me.Solicitante.Caption = "Solicitante"
        Me.Solicitante.FieldName = "solicitante"
        Me.Solicitante.Name = "Solicitante"
        Me.Solicitante.OptionsColumn.AllowEdit = False
        Me.Solicitante.Visible = True
        Me.Solicitante.VisibleIndex = 8
        '
        'Porcentaje
        '
        Me.Porcentaje.Caption = "Porcentaje %"
        Me.Porcentaje.DisplayFormat.FormatString = "#,#0.000"
        Me.Porcentaje.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Porcentaje.FieldName = "porcentaje"
        Me.Porcentaje.Name = "Porcentaje"
        Me.Porcentaje.OptionsColumn.AllowEdit = False
        Me.Porcentaje.Visible = True
        Me.Porcentaje.VisibleIndex = 9
        '
        'BackgroundWorker1
        '
        '
        'PackingListEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1356, 570)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "PackingListEdit"
        Me.Text = "Packing List"
        CType(Me.chkTitulo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.chkActivo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGlosa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaEmision.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaEmision.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl2.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        CType(Me.gcOrden, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvOrden, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkExterior, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.gcDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.gcBultos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvBultos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents hiloDatos As System.ComponentModel.BackgroundWorker
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents btnNuevo As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnExportar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents beProgreso As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents SplitContainerControl2 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents busCliente2 As UC_Buscador_Nuevo
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents cboVendedor As UC_Buscador_Nuevo
    Friend WithEvents busDocumento As UC_Buscador_Nuevo
    Friend WithEvents busCliente As UC_Buscador_Nuevo
    Friend WithEvents chkActivo As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtGlosa As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deFechaEmision As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkTitulo As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents cmdEliminarOC As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdAgregarOC As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents busProveedor As UC_Buscador_Nuevo
    Friend WithEvents btnEliminarBultos As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAgregarButos As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents gcOrden As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvOrden As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents NroOC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FechaEmision As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Proveedor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Exterior As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkExterior As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents NroImportacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents idpacking As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents idorden As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents gcDetalle As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvDetalle As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents nrodoc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Código As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents UMAbre As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Cantidad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Descripción As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents packingId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ordenId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents codigo_producto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents secuencia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents UM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents gcBultos As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvBultos As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents NroOrden As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Codigo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Bulto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents secuencia_rollo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Color As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents UMAbrev As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents UnidMed As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Cantida As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents idpackingid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents idordenid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents codigo_productoid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents iditem_color As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents codigo_marca As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Marca As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents idsolicitante As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Solicitante As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Porcentaje As DevExpress.XtraGrid.Columns.GridColumn
End Class
