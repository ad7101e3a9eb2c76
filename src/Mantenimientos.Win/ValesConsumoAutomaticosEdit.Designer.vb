<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ValesConsumoAutomaticosEdit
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
        Me.chkActivo = New DevExpress.XtraEditors.CheckEdit()
        Me.txtFechaEmisionVale = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtImporteConsumo = New DevExpress.XtraEditors.TextEdit()
        Me.txtAbreviado = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDescripción = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtImporteVale = New DevExpress.XtraEditors.TextEdit()
        Me.txtFechaFin = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.txtFechaInicio = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.gcMarcas = New DevExpress.XtraGrid.GridControl()
        Me.gvMarcas = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboMarcas = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.cboOK = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.txtCantMinSiembra = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCantMinRedencion = New DevExpress.XtraEditors.TextEdit()
        Me.txtImporteRedencion = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.btnEliminarMarca = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAgregarMarca = New DevExpress.XtraEditors.SimpleButton()
        Me.cboMotivo = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txtFechaCaducidadVale = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkActivo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaEmisionVale.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaEmisionVale.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImporteConsumo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAbreviado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescripción.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImporteVale.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaFin.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaFin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.gcMarcas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvMarcas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboMarcas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtCantMinSiembra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCantMinRedencion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImporteRedencion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaCaducidadVale.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaCaducidadVale.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BarStaticItem1.Caption = "Vales de Consumo Automáticos"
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
        Me.barDockControlTop.Size = New System.Drawing.Size(1148, 36)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 638)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1148, 40)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 36)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 602)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1148, 36)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 602)
        '
        'chkActivo
        '
        Me.chkActivo.EditValue = CType(2, Short)
        Me.chkActivo.Location = New System.Drawing.Point(564, 68)
        Me.chkActivo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkActivo.MenuManager = Me.BarManager1
        Me.chkActivo.Name = "chkActivo"
        Me.chkActivo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkActivo.Properties.Appearance.Options.UseFont = True
        Me.chkActivo.Properties.Caption = "Activo"
        Me.chkActivo.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkActivo.Properties.ValueChecked = "01"
        Me.chkActivo.Properties.ValueUnchecked = "05"
        Me.chkActivo.Size = New System.Drawing.Size(87, 22)
        Me.chkActivo.TabIndex = 8
        Me.chkActivo.Tag = "codigo_estado"
        '
        'txtFechaEmisionVale
        '
        Me.txtFechaEmisionVale.EditValue = Nothing
        Me.txtFechaEmisionVale.EnterMoveNextControl = True
        Me.txtFechaEmisionVale.Location = New System.Drawing.Point(186, 159)
        Me.txtFechaEmisionVale.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFechaEmisionVale.Name = "txtFechaEmisionVale"
        Me.txtFechaEmisionVale.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.txtFechaEmisionVale.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFechaEmisionVale.Properties.Appearance.Options.UseFont = True
        Me.txtFechaEmisionVale.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtFechaEmisionVale.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFechaEmisionVale.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtFechaEmisionVale.Properties.AppearanceDropDown.Options.UseFont = True
        Me.txtFechaEmisionVale.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtFechaEmisionVale.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.txtFechaEmisionVale.Properties.AppearanceDropDownHeaderHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtFechaEmisionVale.Properties.AppearanceDropDownHeaderHighlight.Options.UseFont = True
        Me.txtFechaEmisionVale.Properties.AppearanceDropDownHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtFechaEmisionVale.Properties.AppearanceDropDownHighlight.Options.UseFont = True
        Me.txtFechaEmisionVale.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtFechaEmisionVale.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFechaEmisionVale.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtFechaEmisionVale.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFechaEmisionVale.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtFechaEmisionVale.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtFechaEmisionVale.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Vista
        Me.txtFechaEmisionVale.Properties.LookAndFeel.SkinName = "Blue"
        Me.txtFechaEmisionVale.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFechaEmisionVale.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.txtFechaEmisionVale.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtFechaEmisionVale.Size = New System.Drawing.Size(105, 24)
        Me.txtFechaEmisionVale.TabIndex = 2
        Me.txtFechaEmisionVale.Tag = "fecha_emision_vale"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl4.Location = New System.Drawing.Point(47, 165)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(134, 18)
        Me.LabelControl4.TabIndex = 43
        Me.LabelControl4.Text = "Fecha Emisión Vale :"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl3.Location = New System.Drawing.Point(16, 33)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(62, 18)
        Me.LabelControl3.TabIndex = 42
        Me.LabelControl3.Text = "Por cada:"
        '
        'txtImporteConsumo
        '
        Me.txtImporteConsumo.Location = New System.Drawing.Point(124, 31)
        Me.txtImporteConsumo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtImporteConsumo.MenuManager = Me.BarManager1
        Me.txtImporteConsumo.Name = "txtImporteConsumo"
        Me.txtImporteConsumo.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtImporteConsumo.Size = New System.Drawing.Size(106, 22)
        Me.txtImporteConsumo.TabIndex = 0
        Me.txtImporteConsumo.Tag = "importe_consumo"
        '
        'txtAbreviado
        '
        Me.txtAbreviado.Location = New System.Drawing.Point(186, 69)
        Me.txtAbreviado.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtAbreviado.MenuManager = Me.BarManager1
        Me.txtAbreviado.Name = "txtAbreviado"
        Me.txtAbreviado.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAbreviado.Size = New System.Drawing.Size(223, 22)
        Me.txtAbreviado.TabIndex = 2
        Me.txtAbreviado.Tag = "abreviado"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl2.Location = New System.Drawing.Point(110, 73)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(69, 18)
        Me.LabelControl2.TabIndex = 39
        Me.LabelControl2.Text = "Abreviado:"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl1.Location = New System.Drawing.Point(102, 44)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(77, 18)
        Me.LabelControl1.TabIndex = 10
        Me.LabelControl1.Text = "Descripción:"
        '
        'txtDescripción
        '
        Me.txtDescripción.Location = New System.Drawing.Point(186, 42)
        Me.txtDescripción.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtDescripción.MenuManager = Me.BarManager1
        Me.txtDescripción.Name = "txtDescripción"
        Me.txtDescripción.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDescripción.Size = New System.Drawing.Size(470, 22)
        Me.txtDescripción.TabIndex = 1
        Me.txtDescripción.Tag = "descripcion"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl6.Location = New System.Drawing.Point(15, 58)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(99, 68)
        Me.LabelControl6.TabIndex = 52
        Me.LabelControl6.Text = "Usted acumula un vale de consumo por :"
        '
        'txtImporteVale
        '
        Me.txtImporteVale.Location = New System.Drawing.Point(124, 101)
        Me.txtImporteVale.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtImporteVale.MenuManager = Me.BarManager1
        Me.txtImporteVale.Name = "txtImporteVale"
        Me.txtImporteVale.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtImporteVale.Size = New System.Drawing.Size(106, 22)
        Me.txtImporteVale.TabIndex = 1
        Me.txtImporteVale.Tag = "importe_vale"
        '
        'txtFechaFin
        '
        Me.txtFechaFin.EditValue = Nothing
        Me.txtFechaFin.EnterMoveNextControl = True
        Me.txtFechaFin.Location = New System.Drawing.Point(394, 96)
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
        Me.txtFechaFin.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Vista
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
        Me.LabelControl7.Location = New System.Drawing.Point(324, 100)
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
        Me.txtFechaInicio.Location = New System.Drawing.Point(186, 96)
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
        Me.txtFechaInicio.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Vista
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
        Me.LabelControl8.Location = New System.Drawing.Point(100, 100)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(82, 18)
        Me.LabelControl8.TabIndex = 60
        Me.LabelControl8.Text = "Fecha Inicio:"
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.Controls.Add(Me.gcMarcas)
        Me.GroupControl2.Location = New System.Drawing.Point(42, 244)
        Me.GroupControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(289, 224)
        Me.GroupControl2.TabIndex = 64
        Me.GroupControl2.Text = "Tienda / Marca"
        '
        'gcMarcas
        '
        Me.gcMarcas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcMarcas.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcMarcas.Location = New System.Drawing.Point(2, 24)
        Me.gcMarcas.LookAndFeel.SkinName = "Blue"
        Me.gcMarcas.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcMarcas.MainView = Me.gvMarcas
        Me.gcMarcas.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcMarcas.Name = "gcMarcas"
        Me.gcMarcas.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cboOK, Me.RepositoryItemCheckEdit1, Me.cboMarcas})
        Me.gcMarcas.Size = New System.Drawing.Size(285, 198)
        Me.gcMarcas.TabIndex = 0
        Me.gcMarcas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvMarcas})
        '
        'gvMarcas
        '
        Me.gvMarcas.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvMarcas.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvMarcas.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvMarcas.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvMarcas.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn4})
        Me.gvMarcas.GridControl = Me.gcMarcas
        Me.gvMarcas.Name = "gvMarcas"
        Me.gvMarcas.OptionsCustomization.AllowFilter = False
        Me.gvMarcas.OptionsMenu.EnableColumnMenu = False
        Me.gvMarcas.OptionsMenu.EnableFooterMenu = False
        Me.gvMarcas.OptionsMenu.EnableGroupPanelMenu = False
        Me.gvMarcas.OptionsView.ColumnAutoWidth = False
        Me.gvMarcas.OptionsView.ShowAutoFilterRow = True
        Me.gvMarcas.OptionsView.ShowGroupPanel = False
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Tienda"
        Me.GridColumn4.ColumnEdit = Me.cboMarcas
        Me.GridColumn4.FieldName = "codigo_marca"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 0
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
        'cboOK
        '
        Me.cboOK.AutoHeight = False
        Me.cboOK.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.cboOK.Name = "cboOK"
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.ValueChecked = "S"
        Me.RepositoryItemCheckEdit1.ValueUnchecked = "N"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.txtCantMinSiembra)
        Me.GroupControl1.Controls.Add(Me.LabelControl10)
        Me.GroupControl1.Controls.Add(Me.txtImporteConsumo)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.txtImporteVale)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Location = New System.Drawing.Point(351, 246)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(260, 222)
        Me.GroupControl1.TabIndex = 5
        Me.GroupControl1.Text = "Siembra"
        '
        'txtCantMinSiembra
        '
        Me.txtCantMinSiembra.Location = New System.Drawing.Point(124, 158)
        Me.txtCantMinSiembra.MenuManager = Me.BarManager1
        Me.txtCantMinSiembra.Name = "txtCantMinSiembra"
        Me.txtCantMinSiembra.Size = New System.Drawing.Size(100, 22)
        Me.txtCantMinSiembra.TabIndex = 60
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(6, 158)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(119, 16)
        Me.LabelControl10.TabIndex = 55
        Me.LabelControl10.Text = "Cant. Min. Siembra :"
        '
        'txtCantMinRedencion
        '
        Me.txtCantMinRedencion.Location = New System.Drawing.Point(150, 72)
        Me.txtCantMinRedencion.MenuManager = Me.BarManager1
        Me.txtCantMinRedencion.Name = "txtCantMinRedencion"
        Me.txtCantMinRedencion.Size = New System.Drawing.Size(100, 22)
        Me.txtCantMinRedencion.TabIndex = 62
        '
        'txtImporteRedencion
        '
        Me.txtImporteRedencion.Location = New System.Drawing.Point(150, 42)
        Me.txtImporteRedencion.MenuManager = Me.BarManager1
        Me.txtImporteRedencion.Name = "txtImporteRedencion"
        Me.txtImporteRedencion.Size = New System.Drawing.Size(100, 22)
        Me.txtImporteRedencion.TabIndex = 61
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(13, 75)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl12.TabIndex = 59
        Me.LabelControl12.Text = "Cant. Min. Redención :"
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(26, 48)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(117, 16)
        Me.LabelControl11.TabIndex = 57
        Me.LabelControl11.Text = "Importe Redención :"
        '
        'btnEliminarMarca
        '
        Me.btnEliminarMarca.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.btnEliminarMarca.Appearance.Options.UseFont = True
        Me.btnEliminarMarca.Image = My.Resources.Resources.delete
        Me.btnEliminarMarca.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnEliminarMarca.Location = New System.Drawing.Point(99, 473)
        Me.btnEliminarMarca.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnEliminarMarca.Name = "btnEliminarMarca"
        Me.btnEliminarMarca.Size = New System.Drawing.Size(48, 28)
        Me.btnEliminarMarca.TabIndex = 7
        '
        'btnAgregarMarca
        '
        Me.btnAgregarMarca.Image = My.Resources.Resources.add3
        Me.btnAgregarMarca.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnAgregarMarca.Location = New System.Drawing.Point(44, 473)
        Me.btnAgregarMarca.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnAgregarMarca.Name = "btnAgregarMarca"
        Me.btnAgregarMarca.Size = New System.Drawing.Size(48, 28)
        Me.btnAgregarMarca.TabIndex = 6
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
        Me.cboMotivo.Location = New System.Drawing.Point(186, 128)
        Me.cboMotivo.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.cboMotivo.Modulo = TelviZo.BusinessEntities.General.eModulo.Caracteristicas
        Me.cboMotivo.Mostrar_Codigo = False
        Me.cboMotivo.Name = "cboMotivo"
        Me.cboMotivo.Siguiente_Control = True
        Me.cboMotivo.Size = New System.Drawing.Size(470, 24)
        Me.cboMotivo.TabIndex = 168
        Me.cboMotivo.Tabla = Nothing
        Me.cboMotivo.Tag = "idmotivo"
        Me.cboMotivo.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Caracteristica
        Me.cboMotivo.VerRegistro = False
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl9.Location = New System.Drawing.Point(131, 132)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(48, 18)
        Me.LabelControl9.TabIndex = 169
        Me.LabelControl9.Text = "Motivo:"
        '
        'txtFechaCaducidadVale
        '
        Me.txtFechaCaducidadVale.EditValue = Nothing
        Me.txtFechaCaducidadVale.EnterMoveNextControl = True
        Me.txtFechaCaducidadVale.Location = New System.Drawing.Point(186, 187)
        Me.txtFechaCaducidadVale.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFechaCaducidadVale.Name = "txtFechaCaducidadVale"
        Me.txtFechaCaducidadVale.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.txtFechaCaducidadVale.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFechaCaducidadVale.Properties.Appearance.Options.UseFont = True
        Me.txtFechaCaducidadVale.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtFechaCaducidadVale.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFechaCaducidadVale.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtFechaCaducidadVale.Properties.AppearanceDropDown.Options.UseFont = True
        Me.txtFechaCaducidadVale.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtFechaCaducidadVale.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.txtFechaCaducidadVale.Properties.AppearanceDropDownHeaderHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtFechaCaducidadVale.Properties.AppearanceDropDownHeaderHighlight.Options.UseFont = True
        Me.txtFechaCaducidadVale.Properties.AppearanceDropDownHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtFechaCaducidadVale.Properties.AppearanceDropDownHighlight.Options.UseFont = True
        Me.txtFechaCaducidadVale.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtFechaCaducidadVale.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFechaCaducidadVale.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtFechaCaducidadVale.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFechaCaducidadVale.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtFechaCaducidadVale.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtFechaCaducidadVale.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Vista
        Me.txtFechaCaducidadVale.Properties.LookAndFeel.SkinName = "Blue"
        Me.txtFechaCaducidadVale.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFechaCaducidadVale.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.txtFechaCaducidadVale.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtFechaCaducidadVale.Size = New System.Drawing.Size(105, 24)
        Me.txtFechaCaducidadVale.TabIndex = 174
        Me.txtFechaCaducidadVale.Tag = "fecha_caducidad_vale"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl5.Location = New System.Drawing.Point(34, 191)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(147, 18)
        Me.LabelControl5.TabIndex = 175
        Me.LabelControl5.Text = "Fecha Caducidad Vale:"
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.GridControl2)
        Me.GroupControl3.Controls.Add(Me.GridControl1)
        Me.GroupControl3.Controls.Add(Me.txtCantMinRedencion)
        Me.GroupControl3.Controls.Add(Me.txtImporteRedencion)
        Me.GroupControl3.Controls.Add(Me.LabelControl11)
        Me.GroupControl3.Controls.Add(Me.LabelControl12)
        Me.GroupControl3.Location = New System.Drawing.Point(698, 45)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(393, 586)
        Me.GroupControl3.TabIndex = 180
        Me.GroupControl3.Text = "Redención"
        '
        'GridControl2
        '
        Me.GridControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridControl2.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl2.Location = New System.Drawing.Point(13, 332)
        Me.GridControl2.LookAndFeel.SkinName = "Blue"
        Me.GridControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit4, Me.RepositoryItemCheckEdit5})
        Me.GridControl2.Size = New System.Drawing.Size(360, 233)
        Me.GridControl2.TabIndex = 199
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView2.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView2.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView2.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn2, Me.GridColumn3, Me.GridColumn7})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsCustomization.AllowFilter = False
        Me.GridView2.OptionsMenu.EnableColumnMenu = False
        Me.GridView2.OptionsMenu.EnableFooterMenu = False
        Me.GridView2.OptionsMenu.EnableGroupPanelMenu = False
        Me.GridView2.OptionsView.ColumnAutoWidth = False
        Me.GridView2.OptionsView.ShowAutoFilterRow = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Activo"
        Me.GridColumn2.ColumnEdit = Me.RepositoryItemCheckEdit4
        Me.GridColumn2.FieldName = "ok"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 0
        '
        'RepositoryItemCheckEdit4
        '
        Me.RepositoryItemCheckEdit4.AutoHeight = False
        Me.RepositoryItemCheckEdit4.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.RepositoryItemCheckEdit4.Name = "RepositoryItemCheckEdit4"
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Temporada"
        Me.GridColumn3.FieldName = "item"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 1
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "iditem"
        Me.GridColumn7.FieldName = "iditem"
        Me.GridColumn7.Name = "GridColumn7"
        '
        'RepositoryItemCheckEdit5
        '
        Me.RepositoryItemCheckEdit5.AutoHeight = False
        Me.RepositoryItemCheckEdit5.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.RepositoryItemCheckEdit5.Name = "RepositoryItemCheckEdit5"
        Me.RepositoryItemCheckEdit5.ValueChecked = "S"
        Me.RepositoryItemCheckEdit5.ValueUnchecked = "N"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridControl1.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl1.Location = New System.Drawing.Point(13, 113)
        Me.GridControl1.LookAndFeel.SkinName = "Blue"
        Me.GridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit2, Me.RepositoryItemCheckEdit3})
        Me.GridControl1.Size = New System.Drawing.Size(360, 211)
        Me.GridControl1.TabIndex = 198
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn5, Me.GridColumn6})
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
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Activo"
        Me.GridColumn1.ColumnEdit = Me.RepositoryItemCheckEdit2
        Me.GridColumn1.FieldName = "ok"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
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
        'RepositoryItemCheckEdit3
        '
        Me.RepositoryItemCheckEdit3.AutoHeight = False
        Me.RepositoryItemCheckEdit3.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.RepositoryItemCheckEdit3.Name = "RepositoryItemCheckEdit3"
        Me.RepositoryItemCheckEdit3.ValueChecked = "S"
        Me.RepositoryItemCheckEdit3.ValueUnchecked = "N"
        '
        'ValesConsumoAutomaticosEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1148, 678)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.txtFechaCaducidadVale)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.cboMotivo)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.btnEliminarMarca)
        Me.Controls.Add(Me.btnAgregarMarca)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.txtFechaEmisionVale)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.txtFechaFin)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.txtFechaInicio)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.txtAbreviado)
        Me.Controls.Add(Me.chkActivo)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.txtDescripción)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "ValesConsumoAutomaticosEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkActivo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaEmisionVale.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaEmisionVale.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImporteConsumo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAbreviado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescripción.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImporteVale.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaFin.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaFin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.gcMarcas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvMarcas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboMarcas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txtCantMinSiembra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCantMinRedencion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImporteRedencion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaCaducidadVale.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaCaducidadVale.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents txtFechaEmisionVale As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtImporteConsumo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAbreviado As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkActivo As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDescripción As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtImporteVale As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFechaFin As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFechaInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcMarcas As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvMarcas As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboMarcas As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents cboOK As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents btnEliminarMarca As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAgregarMarca As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cboMotivo As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCantMinRedencion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtImporteRedencion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCantMinSiembra As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFechaCaducidadVale As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit5 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
End Class
