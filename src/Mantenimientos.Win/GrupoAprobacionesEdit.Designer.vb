<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GrupoAprobacionesEdit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GrupoAprobacionesEdit))
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnAgregar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnEliminar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnGrabar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.lbMarca = New DevExpress.XtraBars.BarStaticItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.RepositoryItemRichTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.DigitalBackgroundLayerComponent1 = New DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent()
        Me.cmdSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.txtgrupo = New DevExpress.XtraEditors.TextEdit()
        Me.XtraGridBlending1 = New DevExpress.XtraGrid.Blending.XtraGridBlending()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboUsuarios = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.chkRequerido2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.cboTipoAprobadores = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.chkPpto = New DevExpress.XtraEditors.CheckEdit()
        Me.chkSolicitudes = New DevExpress.XtraEditors.CheckEdit()
        Me.gcCuentas = New DevExpress.XtraGrid.GridControl()
        Me.gvCuentas = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkOK = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtgrupo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboUsuarios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkRequerido2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTipoAprobadores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPpto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSolicitudes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcCuentas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvCuentas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOK, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.lbMarca, Me.btnSalir, Me.btnGrabar, Me.btnEliminar, Me.btnAgregar})
        Me.BarManager1.MainMenu = Me.Bar1
        Me.BarManager1.MaxItemId = 53
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemRichTextEdit1, Me.RepositoryItemMarqueeProgressBar1})
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar3
        '
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnAgregar, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.btnEliminar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnGrabar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnAgregar
        '
        Me.btnAgregar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnAgregar.Appearance.Options.UseFont = True
        Me.btnAgregar.Caption = "[F2]"
        Me.btnAgregar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnAgregar.Glyph = My.Resources.Resources.add3
        Me.btnAgregar.Id = 52
        Me.btnAgregar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F2)
        Me.btnAgregar.Name = "btnAgregar"
        '
        'btnEliminar
        '
        Me.btnEliminar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnEliminar.Appearance.Options.UseFont = True
        Me.btnEliminar.Caption = "[F3]"
        Me.btnEliminar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnEliminar.Id = 50
        Me.btnEliminar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F3)
        Me.btnEliminar.LargeGlyph = CType(resources.GetObject("btnEliminar.LargeGlyph"), System.Drawing.Image)
        Me.btnEliminar.Name = "btnEliminar"
        '
        'btnGrabar
        '
        Me.btnGrabar.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Left
        Me.btnGrabar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGrabar.Appearance.Options.UseFont = True
        Me.btnGrabar.Caption = "Grabar [F5]"
        Me.btnGrabar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnGrabar.Id = 47
        Me.btnGrabar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.btnGrabar.LargeGlyph = CType(resources.GetObject("btnGrabar.LargeGlyph"), System.Drawing.Image)
        Me.btnGrabar.Name = "btnGrabar"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnSalir.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalir.Appearance.Options.UseFont = True
        Me.btnSalir.Caption = "Salir [ESC]"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnSalir.Id = 44
        Me.btnSalir.LargeGlyph = CType(resources.GetObject("btnSalir.LargeGlyph"), System.Drawing.Image)
        Me.btnSalir.Name = "btnSalir"
        '
        'Bar1
        '
        Me.Bar1.BarName = "Custom 3"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.FloatLocation = New System.Drawing.Point(33, 115)
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.lbMarca, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.MultiLine = True
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Custom 3"
        '
        'lbMarca
        '
        Me.lbMarca.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Left
        Me.lbMarca.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbMarca.Appearance.Options.UseFont = True
        Me.lbMarca.Border = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lbMarca.Caption = "Grupos de Aprobación"
        Me.lbMarca.Glyph = CType(resources.GetObject("lbMarca.Glyph"), System.Drawing.Image)
        Me.lbMarca.Id = 19
        Me.lbMarca.Name = "lbMarca"
        Me.lbMarca.TextAlignment = System.Drawing.StringAlignment.Far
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
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlTop.Size = New System.Drawing.Size(875, 30)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 362)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlBottom.Size = New System.Drawing.Size(875, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 30)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 332)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(875, 30)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 332)
        '
        'RepositoryItemRichTextEdit1
        '
        Me.RepositoryItemRichTextEdit1.Name = "RepositoryItemRichTextEdit1"
        Me.RepositoryItemRichTextEdit1.ShowCaretInReadOnly = False
        '
        'RepositoryItemMarqueeProgressBar1
        '
        Me.RepositoryItemMarqueeProgressBar1.MarqueeAnimationSpeed = 300
        Me.RepositoryItemMarqueeProgressBar1.Name = "RepositoryItemMarqueeProgressBar1"
        '
        'DigitalBackgroundLayerComponent1
        '
        Me.DigitalBackgroundLayerComponent1.BottomRight = New DevExpress.XtraGauges.Core.Base.PointF2D(259.8125!, 99.9625!)
        Me.DigitalBackgroundLayerComponent1.Name = "digitalBackgroundLayerComponent7"
        Me.DigitalBackgroundLayerComponent1.ShapeType = DevExpress.XtraGauges.Core.Model.DigitalBackgroundShapeSetType.Style7
        Me.DigitalBackgroundLayerComponent1.TopLeft = New DevExpress.XtraGauges.Core.Base.PointF2D(20.0!, 0.0!)
        Me.DigitalBackgroundLayerComponent1.ZOrder = 1000
        '
        'cmdSalir
        '
        Me.cmdSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdSalir.Location = New System.Drawing.Point(-136, 249)
        Me.cmdSalir.Name = "cmdSalir"
        Me.cmdSalir.Size = New System.Drawing.Size(75, 23)
        Me.cmdSalir.TabIndex = 94
        Me.cmdSalir.TabStop = False
        Me.cmdSalir.Text = "cmdSalir"
        '
        'AlertControl1
        '
        Me.AlertControl1.LookAndFeel.SkinName = "Black"
        Me.AlertControl1.LookAndFeel.UseDefaultLookAndFeel = False
        '
        'DxValidationProvider1
        '
        Me.DxValidationProvider1.ValidationMode = DevExpress.XtraEditors.DXErrorProvider.ValidationMode.Manual
        '
        'txtgrupo
        '
        Me.txtgrupo.EditValue = ""
        Me.txtgrupo.EnterMoveNextControl = True
        Me.txtgrupo.Location = New System.Drawing.Point(58, 37)
        Me.txtgrupo.Name = "txtgrupo"
        Me.txtgrupo.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtgrupo.Properties.Appearance.Options.UseFont = True
        Me.txtgrupo.Properties.Appearance.Options.UseTextOptions = True
        Me.txtgrupo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtgrupo.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtgrupo.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtgrupo.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtgrupo.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtgrupo.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtgrupo.Properties.LookAndFeel.SkinName = "Black"
        Me.txtgrupo.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtgrupo.Properties.MaxLength = 50
        Me.txtgrupo.Size = New System.Drawing.Size(346, 22)
        Me.txtgrupo.TabIndex = 0
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "Ingrese el Grupo"
        Me.DxValidationProvider1.SetValidationRule(Me.txtgrupo, ConditionValidationRule1)
        '
        'XtraGridBlending1
        '
        Me.XtraGridBlending1.AlphaStyles.AddReplace("Empty", 255)
        Me.XtraGridBlending1.AlphaStyles.AddReplace("FocusedRow", 20)
        Me.XtraGridBlending1.AlphaStyles.AddReplace("SelectedRow", 20)
        Me.XtraGridBlending1.AlphaStyles.AddReplace("Row", 255)
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Location = New System.Drawing.Point(11, 40)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(43, 16)
        Me.LabelControl9.TabIndex = 165
        Me.LabelControl9.Text = "Grupo :"
        '
        'GridControl2
        '
        Me.GridControl2.EmbeddedNavigator.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GridControl2.EmbeddedNavigator.Appearance.Options.UseFont = True
        Me.GridControl2.Location = New System.Drawing.Point(0, 87)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.MenuManager = Me.BarManager1
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkRequerido2, Me.cboUsuarios, Me.cboTipoAprobadores})
        Me.GridControl2.Size = New System.Drawing.Size(498, 276)
        Me.GridControl2.TabIndex = 172
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView2.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView2.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView2.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn3})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ColumnAutoWidth = False
        Me.GridView2.OptionsView.ShowAutoFilterRow = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Usuario"
        Me.GridColumn3.ColumnEdit = Me.cboUsuarios
        Me.GridColumn3.FieldName = "codigo_usuario"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 0
        Me.GridColumn3.Width = 150
        '
        'cboUsuarios
        '
        Me.cboUsuarios.AutoHeight = False
        Me.cboUsuarios.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboUsuarios.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_usuario", "codigo_usuario", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("nombre", "Nombre")})
        Me.cboUsuarios.DisplayMember = "nombre"
        Me.cboUsuarios.Name = "cboUsuarios"
        Me.cboUsuarios.NullText = ""
        Me.cboUsuarios.ShowFooter = False
        Me.cboUsuarios.ShowHeader = False
        Me.cboUsuarios.ShowLines = False
        Me.cboUsuarios.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cboUsuarios.ValueMember = "codigo_usuario"
        '
        'chkRequerido2
        '
        Me.chkRequerido2.AutoHeight = False
        Me.chkRequerido2.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkRequerido2.Name = "chkRequerido2"
        Me.chkRequerido2.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chkRequerido2.ValueChecked = CType("S", Object)
        Me.chkRequerido2.ValueGrayed = CType("N", Object)
        Me.chkRequerido2.ValueUnchecked = CType("N", Object)
        '
        'cboTipoAprobadores
        '
        Me.cboTipoAprobadores.AutoHeight = False
        Me.cboTipoAprobadores.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboTipoAprobadores.Name = "cboTipoAprobadores"
        Me.cboTipoAprobadores.NullText = ""
        '
        'chkPpto
        '
        Me.chkPpto.Location = New System.Drawing.Point(56, 62)
        Me.chkPpto.MenuManager = Me.BarManager1
        Me.chkPpto.Name = "chkPpto"
        Me.chkPpto.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.chkPpto.Properties.Appearance.Options.UseFont = True
        Me.chkPpto.Properties.Caption = "PPTO"
        Me.chkPpto.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkPpto.Properties.ValueChecked = "S"
        Me.chkPpto.Properties.ValueGrayed = "N"
        Me.chkPpto.Properties.ValueUnchecked = "N"
        Me.chkPpto.Size = New System.Drawing.Size(75, 22)
        Me.chkPpto.TabIndex = 177
        '
        'chkSolicitudes
        '
        Me.chkSolicitudes.Location = New System.Drawing.Point(133, 62)
        Me.chkSolicitudes.MenuManager = Me.BarManager1
        Me.chkSolicitudes.Name = "chkSolicitudes"
        Me.chkSolicitudes.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.chkSolicitudes.Properties.Appearance.Options.UseFont = True
        Me.chkSolicitudes.Properties.Caption = "Solicitudes"
        Me.chkSolicitudes.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkSolicitudes.Properties.ValueChecked = "S"
        Me.chkSolicitudes.Properties.ValueGrayed = "N"
        Me.chkSolicitudes.Properties.ValueUnchecked = "N"
        Me.chkSolicitudes.Size = New System.Drawing.Size(92, 22)
        Me.chkSolicitudes.TabIndex = 182
        '
        'gcCuentas
        '
        Me.gcCuentas.Enabled = False
        Me.gcCuentas.Location = New System.Drawing.Point(504, 87)
        Me.gcCuentas.MainView = Me.gvCuentas
        Me.gcCuentas.MenuManager = Me.BarManager1
        Me.gcCuentas.Name = "gcCuentas"
        Me.gcCuentas.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkOK})
        Me.gcCuentas.Size = New System.Drawing.Size(371, 276)
        Me.gcCuentas.TabIndex = 187
        Me.gcCuentas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvCuentas})
        '
        'gvCuentas
        '
        Me.gvCuentas.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvCuentas.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvCuentas.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvCuentas.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvCuentas.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn4})
        Me.gvCuentas.GridControl = Me.gcCuentas
        Me.gvCuentas.Name = "gvCuentas"
        Me.gvCuentas.OptionsView.ColumnAutoWidth = False
        Me.gvCuentas.OptionsView.ShowAutoFilterRow = True
        Me.gvCuentas.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Cuenta"
        Me.GridColumn1.FieldName = "cuenta"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 1
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Descripción"
        Me.GridColumn2.FieldName = "descripcion"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 2
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "-"
        Me.GridColumn4.ColumnEdit = Me.chkOK
        Me.GridColumn4.FieldName = "ok"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 0
        '
        'chkOK
        '
        Me.chkOK.AutoHeight = False
        Me.chkOK.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkOK.Name = "chkOK"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(504, 68)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(118, 16)
        Me.LabelControl1.TabIndex = 188
        Me.LabelControl1.Text = "Cuentas Contables :"
        '
        'GrupoAprobacionesEdit
        '
        Me.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(875, 396)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.gcCuentas)
        Me.Controls.Add(Me.chkSolicitudes)
        Me.Controls.Add(Me.chkPpto)
        Me.Controls.Add(Me.GridControl2)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.txtgrupo)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.SkinName = "Black"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "GrupoAprobacionesEdit"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Grupo"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtgrupo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboUsuarios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkRequerido2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTipoAprobadores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPpto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSolicitudes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcCuentas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvCuentas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOK, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents RepositoryItemRichTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit
    Friend WithEvents lbMarca As DevExpress.XtraBars.BarStaticItem
    Private WithEvents DigitalBackgroundLayerComponent1 As DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents cmdSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnGrabar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents btnEliminar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents XtraGridBlending1 As DevExpress.XtraGrid.Blending.XtraGridBlending
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtgrupo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboUsuarios As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents chkRequerido2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents btnAgregar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents cboTipoAprobadores As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents chkPpto As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkSolicitudes As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gcCuentas As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvCuentas As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkOK As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
End Class
