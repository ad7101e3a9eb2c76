<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PromocionesCruzadasEdit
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
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.chkStockMax = New DevExpress.XtraEditors.CheckEdit()
        Me.txtVigenciaInicio = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtImporteConsumo = New DevExpress.XtraEditors.TextEdit()
        Me.txtTitulo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNombre = New DevExpress.XtraEditors.TextEdit()
        Me.txtVigenciaFin = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtFechaFin = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.txtFechaInicio = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.gcPrincipal = New DevExpress.XtraGrid.GridControl()
        Me.gvPrincipal = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboOK = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkFlag = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.txtStockMax = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtConsumoActual = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.txtClienteOpciones = New DevExpress.XtraEditors.TextEdit()
        Me.txtCondicion2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtCondicion3 = New DevExpress.XtraEditors.TextEdit()
        Me.txtCondicion4 = New DevExpress.XtraEditors.TextEdit()
        Me.txtCondicion5 = New DevExpress.XtraEditors.TextEdit()
        Me.txtCondicion6 = New DevExpress.XtraEditors.TextEdit()
        Me.txtCondicion7 = New DevExpress.XtraEditors.TextEdit()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.meCondiciones = New DevExpress.XtraEditors.MemoEdit()
        Me.flag_entre_empresas = New DevExpress.XtraEditors.CheckEdit()
        Me.gcEntreEmpresas = New DevExpress.XtraEditors.GroupControl()
        Me.cboMotivo = New UC_Buscador_Nuevo()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.importe_vale = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.flag_genera_vale = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkStockMax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVigenciaInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVigenciaInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImporteConsumo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTitulo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombre.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVigenciaFin.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVigenciaFin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaFin.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaFin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFlag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStockMax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtConsumoActual.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtClienteOpciones.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCondicion2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCondicion3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCondicion4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCondicion5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCondicion6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCondicion7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.meCondiciones.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_entre_empresas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcEntreEmpresas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcEntreEmpresas.SuspendLayout()
        CType(Me.importe_vale.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flag_genera_vale.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.btnGuardar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnGuardar.Id = 2
        Me.btnGuardar.LargeGlyph = My.Resources.Resources.accept1
        Me.btnGuardar.Name = "btnGuardar"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnSalir.Caption = "Salir"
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
        Me.BarStaticItem1.Caption = "Promoción Cruzada"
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
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlTop.Size = New System.Drawing.Size(1100, 36)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 692)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1100, 40)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 36)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 656)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1100, 36)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 656)
        '
        'chkStockMax
        '
        Me.chkStockMax.EditValue = "S"
        Me.chkStockMax.Location = New System.Drawing.Point(306, 133)
        Me.chkStockMax.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkStockMax.MenuManager = Me.BarManager1
        Me.chkStockMax.Name = "chkStockMax"
        Me.chkStockMax.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkStockMax.Properties.Appearance.Options.UseFont = True
        Me.chkStockMax.Properties.Caption = "Stock Max"
        Me.chkStockMax.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkStockMax.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.chkStockMax.Properties.ValueChecked = "S"
        Me.chkStockMax.Properties.ValueUnchecked = "N"
        Me.chkStockMax.Size = New System.Drawing.Size(107, 22)
        Me.chkStockMax.TabIndex = 8
        Me.chkStockMax.Tag = ""
        '
        'txtVigenciaInicio
        '
        Me.txtVigenciaInicio.EditValue = Nothing
        Me.txtVigenciaInicio.EnterMoveNextControl = True
        Me.txtVigenciaInicio.Location = New System.Drawing.Point(128, 164)
        Me.txtVigenciaInicio.Margin = New System.Windows.Forms.Padding(2)
        Me.txtVigenciaInicio.Name = "txtVigenciaInicio"
        Me.txtVigenciaInicio.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.txtVigenciaInicio.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVigenciaInicio.Properties.Appearance.Options.UseFont = True
        Me.txtVigenciaInicio.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtVigenciaInicio.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtVigenciaInicio.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtVigenciaInicio.Properties.AppearanceDropDown.Options.UseFont = True
        Me.txtVigenciaInicio.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtVigenciaInicio.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.txtVigenciaInicio.Properties.AppearanceDropDownHeaderHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtVigenciaInicio.Properties.AppearanceDropDownHeaderHighlight.Options.UseFont = True
        Me.txtVigenciaInicio.Properties.AppearanceDropDownHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtVigenciaInicio.Properties.AppearanceDropDownHighlight.Options.UseFont = True
        Me.txtVigenciaInicio.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtVigenciaInicio.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtVigenciaInicio.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtVigenciaInicio.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtVigenciaInicio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtVigenciaInicio.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtVigenciaInicio.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Classic
        Me.txtVigenciaInicio.Properties.LookAndFeel.SkinName = "Blue"
        Me.txtVigenciaInicio.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtVigenciaInicio.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.txtVigenciaInicio.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtVigenciaInicio.Size = New System.Drawing.Size(105, 24)
        Me.txtVigenciaInicio.TabIndex = 2
        Me.txtVigenciaInicio.Tag = "fecha_emision_vale"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl4.Location = New System.Drawing.Point(14, 167)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(95, 18)
        Me.LabelControl4.TabIndex = 43
        Me.LabelControl4.Text = "Vigencia Inicio:"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl3.Location = New System.Drawing.Point(14, 135)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(62, 18)
        Me.LabelControl3.TabIndex = 42
        Me.LabelControl3.Text = "Por cada:"
        '
        'txtImporteConsumo
        '
        Me.txtImporteConsumo.Location = New System.Drawing.Point(128, 133)
        Me.txtImporteConsumo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtImporteConsumo.MenuManager = Me.BarManager1
        Me.txtImporteConsumo.Name = "txtImporteConsumo"
        Me.txtImporteConsumo.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtImporteConsumo.Size = New System.Drawing.Size(106, 22)
        Me.txtImporteConsumo.TabIndex = 0
        Me.txtImporteConsumo.Tag = "importe_consumo"
        '
        'txtTitulo
        '
        Me.txtTitulo.Location = New System.Drawing.Point(128, 101)
        Me.txtTitulo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtTitulo.MenuManager = Me.BarManager1
        Me.txtTitulo.Name = "txtTitulo"
        Me.txtTitulo.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTitulo.Size = New System.Drawing.Size(470, 22)
        Me.txtTitulo.TabIndex = 2
        Me.txtTitulo.Tag = "abreviado"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl2.Location = New System.Drawing.Point(14, 103)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(91, 18)
        Me.LabelControl2.TabIndex = 39
        Me.LabelControl2.Text = "Título(Ticket):"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl1.Location = New System.Drawing.Point(14, 44)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(57, 18)
        Me.LabelControl1.TabIndex = 10
        Me.LabelControl1.Text = "Nombre:"
        '
        'txtNombre
        '
        Me.txtNombre.Location = New System.Drawing.Point(128, 42)
        Me.txtNombre.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNombre.MenuManager = Me.BarManager1
        Me.txtNombre.Name = "txtNombre"
        Me.txtNombre.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNombre.Size = New System.Drawing.Size(470, 22)
        Me.txtNombre.TabIndex = 1
        Me.txtNombre.Tag = "nombre"
        '
        'txtVigenciaFin
        '
        Me.txtVigenciaFin.EditValue = Nothing
        Me.txtVigenciaFin.EnterMoveNextControl = True
        Me.txtVigenciaFin.Location = New System.Drawing.Point(128, 194)
        Me.txtVigenciaFin.Margin = New System.Windows.Forms.Padding(2)
        Me.txtVigenciaFin.Name = "txtVigenciaFin"
        Me.txtVigenciaFin.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.txtVigenciaFin.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVigenciaFin.Properties.Appearance.Options.UseFont = True
        Me.txtVigenciaFin.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtVigenciaFin.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtVigenciaFin.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtVigenciaFin.Properties.AppearanceDropDown.Options.UseFont = True
        Me.txtVigenciaFin.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtVigenciaFin.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.txtVigenciaFin.Properties.AppearanceDropDownHeaderHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtVigenciaFin.Properties.AppearanceDropDownHeaderHighlight.Options.UseFont = True
        Me.txtVigenciaFin.Properties.AppearanceDropDownHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtVigenciaFin.Properties.AppearanceDropDownHighlight.Options.UseFont = True
        Me.txtVigenciaFin.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtVigenciaFin.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtVigenciaFin.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtVigenciaFin.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtVigenciaFin.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtVigenciaFin.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtVigenciaFin.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Classic
        Me.txtVigenciaFin.Properties.LookAndFeel.SkinName = "Blue"
        Me.txtVigenciaFin.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtVigenciaFin.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.txtVigenciaFin.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtVigenciaFin.Size = New System.Drawing.Size(105, 24)
        Me.txtVigenciaFin.TabIndex = 3
        Me.txtVigenciaFin.Tag = "fecha_caducidad_vale"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl5.Location = New System.Drawing.Point(14, 198)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(80, 18)
        Me.LabelControl5.TabIndex = 54
        Me.LabelControl5.Text = "Vigencia Fin:"
        '
        'txtFechaFin
        '
        Me.txtFechaFin.EditValue = Nothing
        Me.txtFechaFin.EnterMoveNextControl = True
        Me.txtFechaFin.Location = New System.Drawing.Point(336, 71)
        Me.txtFechaFin.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFechaFin.Name = "txtFechaFin"
        Me.txtFechaFin.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.txtFechaFin.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFechaFin.Properties.Appearance.Options.UseFont = True
        Me.txtFechaFin.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtFechaFin.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFechaFin.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtFechaFin.Properties.AppearanceDropDown.Options.UseFont = True
        Me.txtFechaFin.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtFechaFin.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.txtFechaFin.Properties.AppearanceDropDownHeaderHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtFechaFin.Properties.AppearanceDropDownHeaderHighlight.Options.UseFont = True
        Me.txtFechaFin.Properties.AppearanceDropDownHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtFechaFin.Properties.AppearanceDropDownHighlight.Options.UseFont = True
        Me.txtFechaFin.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtFechaFin.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFechaFin.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtFechaFin.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFechaFin.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtFechaFin.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtFechaFin.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Classic
        Me.txtFechaFin.Properties.LookAndFeel.SkinName = "Blue"
        Me.txtFechaFin.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFechaFin.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.txtFechaFin.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtFechaFin.Size = New System.Drawing.Size(105, 24)
        Me.txtFechaFin.TabIndex = 4
        Me.txtFechaFin.Tag = "fecha_fin"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl7.Location = New System.Drawing.Point(266, 75)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(67, 18)
        Me.LabelControl7.TabIndex = 62
        Me.LabelControl7.Text = "Fecha Fin:"
        '
        'txtFechaInicio
        '
        Me.txtFechaInicio.EditValue = Nothing
        Me.txtFechaInicio.EnterMoveNextControl = True
        Me.txtFechaInicio.Location = New System.Drawing.Point(128, 70)
        Me.txtFechaInicio.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFechaInicio.Name = "txtFechaInicio"
        Me.txtFechaInicio.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.txtFechaInicio.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFechaInicio.Properties.Appearance.Options.UseFont = True
        Me.txtFechaInicio.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtFechaInicio.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFechaInicio.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtFechaInicio.Properties.AppearanceDropDown.Options.UseFont = True
        Me.txtFechaInicio.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtFechaInicio.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.txtFechaInicio.Properties.AppearanceDropDownHeaderHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtFechaInicio.Properties.AppearanceDropDownHeaderHighlight.Options.UseFont = True
        Me.txtFechaInicio.Properties.AppearanceDropDownHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtFechaInicio.Properties.AppearanceDropDownHighlight.Options.UseFont = True
        Me.txtFechaInicio.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtFechaInicio.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFechaInicio.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtFechaInicio.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFechaInicio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtFechaInicio.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtFechaInicio.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Classic
        Me.txtFechaInicio.Properties.LookAndFeel.SkinName = "Blue"
        Me.txtFechaInicio.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFechaInicio.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.txtFechaInicio.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtFechaInicio.Size = New System.Drawing.Size(105, 24)
        Me.txtFechaInicio.TabIndex = 3
        Me.txtFechaInicio.Tag = "fecha_inicio"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl8.Location = New System.Drawing.Point(14, 75)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(82, 18)
        Me.LabelControl8.TabIndex = 60
        Me.LabelControl8.Text = "Fecha Inicio:"
        '
        'gcPrincipal
        '
        Me.gcPrincipal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gcPrincipal.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcPrincipal.Location = New System.Drawing.Point(618, 42)
        Me.gcPrincipal.LookAndFeel.SkinName = "Blue"
        Me.gcPrincipal.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcPrincipal.MainView = Me.gvPrincipal
        Me.gcPrincipal.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcPrincipal.Name = "gcPrincipal"
        Me.gcPrincipal.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cboOK, Me.chkFlag})
        Me.gcPrincipal.Size = New System.Drawing.Size(456, 234)
        Me.gcPrincipal.TabIndex = 174
        Me.gcPrincipal.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvPrincipal})
        '
        'gvPrincipal
        '
        Me.gvPrincipal.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvPrincipal.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvPrincipal.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvPrincipal.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvPrincipal.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3})
        Me.gvPrincipal.GridControl = Me.gcPrincipal
        Me.gvPrincipal.Name = "gvPrincipal"
        Me.gvPrincipal.OptionsCustomization.AllowFilter = False
        Me.gvPrincipal.OptionsMenu.EnableColumnMenu = False
        Me.gvPrincipal.OptionsMenu.EnableFooterMenu = False
        Me.gvPrincipal.OptionsMenu.EnableGroupPanelMenu = False
        Me.gvPrincipal.OptionsView.ColumnAutoWidth = False
        Me.gvPrincipal.OptionsView.ShowAutoFilterRow = True
        Me.gvPrincipal.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Activo"
        Me.GridColumn1.ColumnEdit = Me.cboOK
        Me.GridColumn1.FieldName = "ok"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'cboOK
        '
        Me.cboOK.AutoHeight = False
        Me.cboOK.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.cboOK.Name = "cboOK"
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Sucursal"
        Me.GridColumn2.FieldName = "sucursal"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "idsucursal"
        Me.GridColumn3.FieldName = "idsucursal"
        Me.GridColumn3.Name = "GridColumn3"
        '
        'chkFlag
        '
        Me.chkFlag.AutoHeight = False
        Me.chkFlag.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkFlag.Name = "chkFlag"
        Me.chkFlag.ValueChecked = "S"
        Me.chkFlag.ValueUnchecked = "N"
        '
        'txtStockMax
        '
        Me.txtStockMax.Location = New System.Drawing.Point(446, 167)
        Me.txtStockMax.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtStockMax.MenuManager = Me.BarManager1
        Me.txtStockMax.Name = "txtStockMax"
        Me.txtStockMax.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtStockMax.Size = New System.Drawing.Size(106, 22)
        Me.txtStockMax.TabIndex = 179
        Me.txtStockMax.Tag = ""
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl6.Location = New System.Drawing.Point(308, 171)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(73, 18)
        Me.LabelControl6.TabIndex = 180
        Me.LabelControl6.Text = "Stock Max:"
        '
        'txtConsumoActual
        '
        Me.txtConsumoActual.Location = New System.Drawing.Point(446, 199)
        Me.txtConsumoActual.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtConsumoActual.MenuManager = Me.BarManager1
        Me.txtConsumoActual.Name = "txtConsumoActual"
        Me.txtConsumoActual.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtConsumoActual.Size = New System.Drawing.Size(106, 22)
        Me.txtConsumoActual.TabIndex = 181
        Me.txtConsumoActual.Tag = ""
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl9.Location = New System.Drawing.Point(308, 203)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(110, 18)
        Me.LabelControl9.TabIndex = 182
        Me.LabelControl9.Text = "Consumo Actual:"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl10.Location = New System.Drawing.Point(24, 278)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(85, 18)
        Me.LabelControl10.TabIndex = 184
        Me.LabelControl10.Text = "Condiciones :"
        '
        'txtClienteOpciones
        '
        Me.txtClienteOpciones.EditValue = "1"
        Me.txtClienteOpciones.Location = New System.Drawing.Point(128, 241)
        Me.txtClienteOpciones.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtClienteOpciones.MenuManager = Me.BarManager1
        Me.txtClienteOpciones.Name = "txtClienteOpciones"
        Me.txtClienteOpciones.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtClienteOpciones.Properties.Mask.EditMask = "n0"
        Me.txtClienteOpciones.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtClienteOpciones.Properties.MaxLength = 40
        Me.txtClienteOpciones.Size = New System.Drawing.Size(106, 22)
        Me.txtClienteOpciones.TabIndex = 183
        Me.txtClienteOpciones.Tag = "abreviado"
        '
        'txtCondicion2
        '
        Me.txtCondicion2.Location = New System.Drawing.Point(128, 273)
        Me.txtCondicion2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtCondicion2.MenuManager = Me.BarManager1
        Me.txtCondicion2.Name = "txtCondicion2"
        Me.txtCondicion2.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCondicion2.Properties.MaxLength = 40
        Me.txtCondicion2.Size = New System.Drawing.Size(332, 22)
        Me.txtCondicion2.TabIndex = 185
        Me.txtCondicion2.Tag = "abreviado"
        Me.txtCondicion2.Visible = False
        '
        'txtCondicion3
        '
        Me.txtCondicion3.Location = New System.Drawing.Point(128, 305)
        Me.txtCondicion3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtCondicion3.MenuManager = Me.BarManager1
        Me.txtCondicion3.Name = "txtCondicion3"
        Me.txtCondicion3.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCondicion3.Properties.MaxLength = 40
        Me.txtCondicion3.Size = New System.Drawing.Size(332, 22)
        Me.txtCondicion3.TabIndex = 187
        Me.txtCondicion3.Tag = "abreviado"
        Me.txtCondicion3.Visible = False
        '
        'txtCondicion4
        '
        Me.txtCondicion4.Location = New System.Drawing.Point(128, 337)
        Me.txtCondicion4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtCondicion4.MenuManager = Me.BarManager1
        Me.txtCondicion4.Name = "txtCondicion4"
        Me.txtCondicion4.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCondicion4.Properties.MaxLength = 40
        Me.txtCondicion4.Size = New System.Drawing.Size(332, 22)
        Me.txtCondicion4.TabIndex = 189
        Me.txtCondicion4.Tag = "abreviado"
        Me.txtCondicion4.Visible = False
        '
        'txtCondicion5
        '
        Me.txtCondicion5.Location = New System.Drawing.Point(128, 369)
        Me.txtCondicion5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtCondicion5.MenuManager = Me.BarManager1
        Me.txtCondicion5.Name = "txtCondicion5"
        Me.txtCondicion5.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCondicion5.Properties.MaxLength = 40
        Me.txtCondicion5.Size = New System.Drawing.Size(332, 22)
        Me.txtCondicion5.TabIndex = 191
        Me.txtCondicion5.Tag = "abreviado"
        Me.txtCondicion5.Visible = False
        '
        'txtCondicion6
        '
        Me.txtCondicion6.EditValue = ""
        Me.txtCondicion6.Location = New System.Drawing.Point(128, 401)
        Me.txtCondicion6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtCondicion6.MenuManager = Me.BarManager1
        Me.txtCondicion6.Name = "txtCondicion6"
        Me.txtCondicion6.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCondicion6.Properties.MaxLength = 40
        Me.txtCondicion6.Size = New System.Drawing.Size(332, 22)
        Me.txtCondicion6.TabIndex = 193
        Me.txtCondicion6.Tag = "abreviado"
        Me.txtCondicion6.Visible = False
        '
        'txtCondicion7
        '
        Me.txtCondicion7.Location = New System.Drawing.Point(128, 433)
        Me.txtCondicion7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtCondicion7.MenuManager = Me.BarManager1
        Me.txtCondicion7.Name = "txtCondicion7"
        Me.txtCondicion7.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCondicion7.Properties.MaxLength = 40
        Me.txtCondicion7.Size = New System.Drawing.Size(332, 22)
        Me.txtCondicion7.TabIndex = 195
        Me.txtCondicion7.Tag = "abreviado"
        Me.txtCondicion7.Visible = False
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridControl1.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl1.Location = New System.Drawing.Point(618, 284)
        Me.GridControl1.LookAndFeel.SkinName = "Blue"
        Me.GridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.RepositoryItemCheckEdit2})
        Me.GridControl1.Size = New System.Drawing.Size(456, 400)
        Me.GridControl1.TabIndex = 197
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn4, Me.GridColumn5, Me.GridColumn6})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsMenu.EnableColumnMenu = False
        Me.GridView1.OptionsMenu.EnableFooterMenu = False
        Me.GridView1.OptionsMenu.EnableGroupPanelMenu = False
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Activo"
        Me.GridColumn4.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.GridColumn4.FieldName = "ok"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 0
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Categoría"
        Me.GridColumn5.FieldName = "categoria"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 1
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "idcategoria"
        Me.GridColumn6.FieldName = "idcategoria"
        Me.GridColumn6.Name = "GridColumn6"
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        Me.RepositoryItemCheckEdit2.ValueChecked = "S"
        Me.RepositoryItemCheckEdit2.ValueUnchecked = "N"
        '
        'meCondiciones
        '
        Me.meCondiciones.Location = New System.Drawing.Point(128, 273)
        Me.meCondiciones.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.meCondiciones.MenuManager = Me.BarManager1
        Me.meCondiciones.Name = "meCondiciones"
        Me.meCondiciones.Size = New System.Drawing.Size(355, 214)
        Me.meCondiciones.TabIndex = 204
        '
        'flag_entre_empresas
        '
        Me.flag_entre_empresas.EditValue = "N"
        Me.flag_entre_empresas.Location = New System.Drawing.Point(14, 498)
        Me.flag_entre_empresas.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.flag_entre_empresas.MenuManager = Me.BarManager1
        Me.flag_entre_empresas.Name = "flag_entre_empresas"
        Me.flag_entre_empresas.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.flag_entre_empresas.Properties.Appearance.Options.UseFont = True
        Me.flag_entre_empresas.Properties.Caption = "Entre Empresas"
        Me.flag_entre_empresas.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.flag_entre_empresas.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.flag_entre_empresas.Properties.ValueChecked = "S"
        Me.flag_entre_empresas.Properties.ValueUnchecked = "N"
        Me.flag_entre_empresas.Size = New System.Drawing.Size(139, 22)
        Me.flag_entre_empresas.TabIndex = 209
        Me.flag_entre_empresas.Tag = ""
        '
        'gcEntreEmpresas
        '
        Me.gcEntreEmpresas.Controls.Add(Me.cboMotivo)
        Me.gcEntreEmpresas.Controls.Add(Me.LabelControl12)
        Me.gcEntreEmpresas.Controls.Add(Me.importe_vale)
        Me.gcEntreEmpresas.Controls.Add(Me.LabelControl17)
        Me.gcEntreEmpresas.Controls.Add(Me.flag_genera_vale)
        Me.gcEntreEmpresas.Enabled = False
        Me.gcEntreEmpresas.Location = New System.Drawing.Point(23, 534)
        Me.gcEntreEmpresas.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcEntreEmpresas.Name = "gcEntreEmpresas"
        Me.gcEntreEmpresas.Size = New System.Drawing.Size(575, 150)
        Me.gcEntreEmpresas.TabIndex = 213
        '
        'cboMotivo
        '
        Me.cboMotivo.ActivaLimpiarSinBusqueda = False
        Me.cboMotivo.Agregar = False
        Me.cboMotivo.CargarTodo = True
        Me.cboMotivo.Codigo = Nothing
        Me.cboMotivo.Descripcion = Nothing
        Me.cboMotivo.Editar = False
        Me.cboMotivo.Filtro = ""
        Me.cboMotivo.Flag_Masivo = False
        Me.cboMotivo.Flag_Sede_Central = False
        Me.cboMotivo.Fuente = New System.Drawing.Font("Arial", 9.75!)
        Me.cboMotivo.Location = New System.Drawing.Point(66, 107)
        Me.cboMotivo.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.cboMotivo.Modulo = TelviZo.BusinessEntities.General.eModulo.Ventas
        Me.cboMotivo.Mostrar_Codigo = False
        Me.cboMotivo.Name = "cboMotivo"
        Me.cboMotivo.Siguiente_Control = True
        Me.cboMotivo.Size = New System.Drawing.Size(503, 24)
        Me.cboMotivo.TabIndex = 216
        Me.cboMotivo.Tabla = Nothing
        Me.cboMotivo.Tag = "idmotivo"
        Me.cboMotivo.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.MotivoValeExento
        Me.cboMotivo.VerRegistro = False
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl12.Location = New System.Drawing.Point(12, 113)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(48, 18)
        Me.LabelControl12.TabIndex = 217
        Me.LabelControl12.Text = "Motivo:"
        '
        'importe_vale
        '
        Me.importe_vale.Location = New System.Drawing.Point(138, 75)
        Me.importe_vale.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.importe_vale.MenuManager = Me.BarManager1
        Me.importe_vale.Name = "importe_vale"
        Me.importe_vale.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.importe_vale.Size = New System.Drawing.Size(175, 22)
        Me.importe_vale.TabIndex = 214
        Me.importe_vale.Tag = "importe_vale"
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl17.Location = New System.Drawing.Point(12, 78)
        Me.LabelControl17.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(114, 18)
        Me.LabelControl17.TabIndex = 215
        Me.LabelControl17.Text = "Importe Vale: S/."
        '
        'flag_genera_vale
        '
        Me.flag_genera_vale.EditValue = "N"
        Me.flag_genera_vale.Location = New System.Drawing.Point(12, 43)
        Me.flag_genera_vale.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.flag_genera_vale.MenuManager = Me.BarManager1
        Me.flag_genera_vale.Name = "flag_genera_vale"
        Me.flag_genera_vale.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.flag_genera_vale.Properties.Appearance.Options.UseFont = True
        Me.flag_genera_vale.Properties.Caption = "Genera Vale"
        Me.flag_genera_vale.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.flag_genera_vale.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.flag_genera_vale.Properties.ValueChecked = "S"
        Me.flag_genera_vale.Properties.ValueUnchecked = "N"
        Me.flag_genera_vale.Size = New System.Drawing.Size(107, 22)
        Me.flag_genera_vale.TabIndex = 213
        Me.flag_genera_vale.Tag = ""
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl11.Location = New System.Drawing.Point(7, 244)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(116, 18)
        Me.LabelControl11.TabIndex = 214
        Me.LabelControl11.Text = "Cliente Opciones :"
        '
        'PromocionesCruzadasEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1100, 732)
        Me.Controls.Add(Me.LabelControl11)
        Me.Controls.Add(Me.gcEntreEmpresas)
        Me.Controls.Add(Me.flag_entre_empresas)
        Me.Controls.Add(Me.meCondiciones)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.txtCondicion7)
        Me.Controls.Add(Me.txtCondicion6)
        Me.Controls.Add(Me.txtCondicion5)
        Me.Controls.Add(Me.txtCondicion4)
        Me.Controls.Add(Me.txtCondicion3)
        Me.Controls.Add(Me.txtCondicion2)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.txtClienteOpciones)
        Me.Controls.Add(Me.txtConsumoActual)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.txtStockMax)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.txtVigenciaInicio)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.gcPrincipal)
        Me.Controls.Add(Me.txtVigenciaFin)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.txtFechaFin)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.txtImporteConsumo)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.txtFechaInicio)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.txtTitulo)
        Me.Controls.Add(Me.chkStockMax)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.txtNombre)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "PromocionesCruzadasEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkStockMax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVigenciaInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVigenciaInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImporteConsumo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTitulo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombre.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVigenciaFin.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVigenciaFin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaFin.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaFin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFlag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStockMax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtConsumoActual.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtClienteOpciones.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCondicion2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCondicion3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCondicion4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCondicion5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCondicion6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCondicion7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.meCondiciones.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_entre_empresas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcEntreEmpresas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcEntreEmpresas.ResumeLayout(False)
        Me.gcEntreEmpresas.PerformLayout()
        CType(Me.importe_vale.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flag_genera_vale.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents txtVigenciaInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtImporteConsumo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTitulo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkStockMax As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNombre As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtVigenciaFin As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFechaFin As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFechaInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gcPrincipal As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvPrincipal As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboOK As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkFlag As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents txtCondicion7 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCondicion6 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCondicion5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCondicion4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCondicion3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCondicion2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtClienteOpciones As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtConsumoActual As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtStockMax As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents meCondiciones As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents gcEntreEmpresas As DevExpress.XtraEditors.GroupControl
    Friend WithEvents importe_vale As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents flag_genera_vale As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents flag_entre_empresas As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboMotivo As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
End Class
