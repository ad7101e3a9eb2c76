<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DatosComplementariosTrabajadorEdit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DatosComplementariosTrabajadorEdit))
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnGrabar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.lblDCT = New DevExpress.XtraBars.BarStaticItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl2 = New DevExpress.XtraBars.BarDockControl()
        Me.RepositoryItemRichTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit()
        Me.RepositoryItemMarqueeProgressBar2 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.GridSplitContainer2 = New DevExpress.XtraGrid.GridSplitContainer()
        Me.gcTienda = New DevExpress.XtraGrid.GridControl()
        Me.gvTienda = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkLocal_Activo = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.cbModalidad = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cbSede = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.picTrabajador = New DevExpress.XtraEditors.PictureEdit()
        Me.txtMarca = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.cboTienda = New UC_Buscador_Nuevo()
        Me.cbEstado = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.cbGerencia = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.cbDivision = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cbEmpresa = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.cbGenero = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.dateFEgreso = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.dateFIngreso = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDespedida = New DevExpress.XtraEditors.TextEdit()
        Me.txtBienvenida = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.cbCargo = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.cbArea = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.checkActivo = New DevExpress.XtraEditors.CheckEdit()
        Me.txtNumeroDocumento = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTipoDocumento = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTrabajador = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.GridSplitContainer1 = New DevExpress.XtraGrid.GridSplitContainer()
        Me.gcMarcas = New DevExpress.XtraGrid.GridControl()
        Me.gvMarcas = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkMarca_Activo = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GridSplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GridSplitContainer2.SuspendLayout()
        CType(Me.gcTienda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvTienda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkLocal_Activo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.cbModalidad.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbSede.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTrabajador.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMarca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbEstado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbGerencia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbDivision.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbEmpresa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbGenero.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateFEgreso.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateFEgreso.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateFIngreso.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateFIngreso.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDespedida.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBienvenida.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbCargo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbArea.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkActivo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumeroDocumento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTipoDocumento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTrabajador.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GridSplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GridSplitContainer1.SuspendLayout()
        CType(Me.gcMarcas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvMarcas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMarca_Activo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar3, Me.Bar1})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.BarDockControl2)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.lblDCT, Me.btnSalir, Me.btnGrabar})
        Me.BarManager1.MainMenu = Me.Bar1
        Me.BarManager1.MaxItemId = 50
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemRichTextEdit1, Me.RepositoryItemMarqueeProgressBar2})
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar3
        '
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnGrabar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DisableClose = True
        Me.Bar3.OptionsBar.DisableCustomization = True
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnGrabar
        '
        Me.btnGrabar.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Left
        Me.btnGrabar.Caption = "Grabar [F5]"
        Me.btnGrabar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnGrabar.Id = 47
        Me.btnGrabar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGrabar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnGrabar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.btnGrabar.LargeGlyph = CType(resources.GetObject("btnGrabar.LargeGlyph"), System.Drawing.Image)
        Me.btnGrabar.Name = "btnGrabar"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnSalir.Caption = "Salir [ESC]"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnSalir.Id = 44
        Me.btnSalir.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalir.ItemAppearance.Normal.Options.UseFont = True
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
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.lblDCT, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.MultiLine = True
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Custom 3"
        '
        'lblDCT
        '
        Me.lblDCT.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Left
        Me.lblDCT.Border = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblDCT.Caption = "Datos Complementarios Trabajador"
        Me.lblDCT.Glyph = CType(resources.GetObject("lblDCT.Glyph"), System.Drawing.Image)
        Me.lblDCT.Id = 19
        Me.lblDCT.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDCT.ItemAppearance.Normal.Options.UseFont = True
        Me.lblDCT.Name = "lblDCT"
        Me.lblDCT.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.barDockControlTop.Size = New System.Drawing.Size(1612, 32)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 545)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1612, 41)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 32)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 513)
        '
        'BarDockControl2
        '
        Me.BarDockControl2.CausesValidation = False
        Me.BarDockControl2.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl2.Location = New System.Drawing.Point(1612, 32)
        Me.BarDockControl2.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.BarDockControl2.Size = New System.Drawing.Size(0, 513)
        '
        'RepositoryItemRichTextEdit1
        '
        Me.RepositoryItemRichTextEdit1.Name = "RepositoryItemRichTextEdit1"
        Me.RepositoryItemRichTextEdit1.ShowCaretInReadOnly = False
        '
        'RepositoryItemMarqueeProgressBar2
        '
        Me.RepositoryItemMarqueeProgressBar2.MarqueeAnimationSpeed = 300
        Me.RepositoryItemMarqueeProgressBar2.Name = "RepositoryItemMarqueeProgressBar2"
        '
        'DxValidationProvider1
        '
        Me.DxValidationProvider1.ValidationMode = DevExpress.XtraEditors.DXErrorProvider.ValidationMode.Manual
        '
        'AlertControl1
        '
        Me.AlertControl1.LookAndFeel.SkinName = "Black"
        Me.AlertControl1.LookAndFeel.UseDefaultLookAndFeel = False
        '
        'BarAndDockingController1
        '
        Me.BarAndDockingController1.LookAndFeel.SkinName = "Black"
        Me.BarAndDockingController1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BarAndDockingController1.PropertiesBar.AllowLinkLighting = False
        Me.BarAndDockingController1.PropertiesBar.DefaultGlyphSize = New System.Drawing.Size(16, 16)
        Me.BarAndDockingController1.PropertiesBar.DefaultLargeGlyphSize = New System.Drawing.Size(32, 32)
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 32)
        Me.XtraTabControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1612, 513)
        Me.XtraTabControl1.TabIndex = 336
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.Panel3)
        Me.XtraTabPage1.Controls.Add(Me.Panel2)
        Me.XtraTabPage1.Controls.Add(Me.Panel1)
        Me.XtraTabPage1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1606, 483)
        Me.XtraTabPage1.Text = "Datos Generales"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.GroupControl3)
        Me.Panel3.Location = New System.Drawing.Point(1153, -1)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(465, 473)
        Me.Panel3.TabIndex = 374
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.GridSplitContainer2)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl3.LookAndFeel.SkinName = "Blue"
        Me.GroupControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(465, 473)
        Me.GroupControl3.TabIndex = 372
        Me.GroupControl3.Text = "Local"
        '
        'GridSplitContainer2
        '
        Me.GridSplitContainer2.Grid = Me.gcTienda
        Me.GridSplitContainer2.Location = New System.Drawing.Point(2, 27)
        Me.GridSplitContainer2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridSplitContainer2.Name = "GridSplitContainer2"
        '
        'GridSplitContainer2.Panel1
        '
        Me.GridSplitContainer2.Panel1.Controls.Add(Me.gcTienda)
        Me.GridSplitContainer2.Size = New System.Drawing.Size(468, 448)
        Me.GridSplitContainer2.TabIndex = 0
        '
        'gcTienda
        '
        Me.gcTienda.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcTienda.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcTienda.Location = New System.Drawing.Point(0, 0)
        Me.gcTienda.LookAndFeel.SkinName = "Blue"
        Me.gcTienda.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcTienda.MainView = Me.gvTienda
        Me.gcTienda.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcTienda.Name = "gcTienda"
        Me.gcTienda.Size = New System.Drawing.Size(468, 448)
        Me.gcTienda.TabIndex = 176
        Me.gcTienda.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvTienda})
        '
        'gvTienda
        '
        Me.gvTienda.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvTienda.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvTienda.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvTienda.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvTienda.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3})
        Me.gvTienda.GridControl = Me.gcTienda
        Me.gvTienda.Name = "gvTienda"
        Me.gvTienda.OptionsCustomization.AllowFilter = False
        Me.gvTienda.OptionsMenu.EnableColumnMenu = False
        Me.gvTienda.OptionsMenu.EnableFooterMenu = False
        Me.gvTienda.OptionsMenu.EnableGroupPanelMenu = False
        Me.gvTienda.OptionsView.ColumnAutoWidth = False
        Me.gvTienda.OptionsView.ShowAutoFilterRow = True
        Me.gvTienda.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Activo"
        Me.GridColumn1.ColumnEdit = Me.chkLocal_Activo
        Me.GridColumn1.FieldName = "ok"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'chkLocal_Activo
        '
        Me.chkLocal_Activo.AutoHeight = False
        Me.chkLocal_Activo.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkLocal_Activo.Name = "chkLocal_Activo"
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Local"
        Me.GridColumn2.FieldName = "local"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "codigo_marca"
        Me.GridColumn3.FieldName = "codigo_marca"
        Me.GridColumn3.Name = "GridColumn3"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.GroupControl1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(826, 483)
        Me.Panel2.TabIndex = 373
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.LabelControl19)
        Me.GroupControl1.Controls.Add(Me.cbModalidad)
        Me.GroupControl1.Controls.Add(Me.cbSede)
        Me.GroupControl1.Controls.Add(Me.LabelControl18)
        Me.GroupControl1.Controls.Add(Me.picTrabajador)
        Me.GroupControl1.Controls.Add(Me.txtMarca)
        Me.GroupControl1.Controls.Add(Me.LabelControl17)
        Me.GroupControl1.Controls.Add(Me.LabelControl16)
        Me.GroupControl1.Controls.Add(Me.cboTienda)
        Me.GroupControl1.Controls.Add(Me.cbEstado)
        Me.GroupControl1.Controls.Add(Me.LabelControl15)
        Me.GroupControl1.Controls.Add(Me.cbGerencia)
        Me.GroupControl1.Controls.Add(Me.LabelControl11)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.cbDivision)
        Me.GroupControl1.Controls.Add(Me.cbEmpresa)
        Me.GroupControl1.Controls.Add(Me.LabelControl14)
        Me.GroupControl1.Controls.Add(Me.cbGenero)
        Me.GroupControl1.Controls.Add(Me.dateFEgreso)
        Me.GroupControl1.Controls.Add(Me.LabelControl13)
        Me.GroupControl1.Controls.Add(Me.dateFIngreso)
        Me.GroupControl1.Controls.Add(Me.LabelControl12)
        Me.GroupControl1.Controls.Add(Me.txtDespedida)
        Me.GroupControl1.Controls.Add(Me.txtBienvenida)
        Me.GroupControl1.Controls.Add(Me.LabelControl10)
        Me.GroupControl1.Controls.Add(Me.LabelControl9)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.cbCargo)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.cbArea)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.checkActivo)
        Me.GroupControl1.Controls.Add(Me.txtNumeroDocumento)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.txtTipoDocumento)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.txtTrabajador)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.LookAndFeel.SkinName = "Blue"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(826, 483)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "Datos Generales"
        '
        'LabelControl19
        '
        Me.LabelControl19.Location = New System.Drawing.Point(48, 398)
        Me.LabelControl19.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(67, 16)
        Me.LabelControl19.TabIndex = 370
        Me.LabelControl19.Text = "Modalidad :"
        '
        'cbModalidad
        '
        Me.cbModalidad.Location = New System.Drawing.Point(120, 395)
        Me.cbModalidad.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbModalidad.MenuManager = Me.BarManager1
        Me.cbModalidad.Name = "cbModalidad"
        Me.cbModalidad.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbModalidad.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbModalidad.Size = New System.Drawing.Size(192, 23)
        Me.cbModalidad.TabIndex = 17
        '
        'cbSede
        '
        Me.cbSede.Enabled = False
        Me.cbSede.Location = New System.Drawing.Point(637, 217)
        Me.cbSede.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbSede.MenuManager = Me.BarManager1
        Me.cbSede.Name = "cbSede"
        Me.cbSede.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbSede.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbSede.Size = New System.Drawing.Size(181, 23)
        Me.cbSede.TabIndex = 11
        '
        'LabelControl18
        '
        Me.LabelControl18.Location = New System.Drawing.Point(605, 220)
        Me.LabelControl18.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(34, 16)
        Me.LabelControl18.TabIndex = 367
        Me.LabelControl18.Text = "Sede:"
        '
        'picTrabajador
        '
        Me.picTrabajador.Location = New System.Drawing.Point(668, 41)
        Me.picTrabajador.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.picTrabajador.MenuManager = Me.BarManager1
        Me.picTrabajador.Name = "picTrabajador"
        Me.picTrabajador.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.picTrabajador.Size = New System.Drawing.Size(150, 118)
        Me.picTrabajador.TabIndex = 3
        '
        'txtMarca
        '
        Me.txtMarca.Enabled = False
        Me.txtMarca.Location = New System.Drawing.Point(390, 38)
        Me.txtMarca.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtMarca.MenuManager = Me.BarManager1
        Me.txtMarca.Name = "txtMarca"
        Me.txtMarca.Properties.Appearance.BackColor = System.Drawing.Color.LightYellow
        Me.txtMarca.Properties.Appearance.Options.UseBackColor = True
        Me.txtMarca.Size = New System.Drawing.Size(210, 22)
        Me.txtMarca.TabIndex = 2
        Me.txtMarca.Visible = False
        '
        'LabelControl17
        '
        Me.LabelControl17.Location = New System.Drawing.Point(348, 42)
        Me.LabelControl17.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(44, 16)
        Me.LabelControl17.TabIndex = 364
        Me.LabelControl17.Text = "Marca: "
        Me.LabelControl17.Visible = False
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(72, 42)
        Me.LabelControl16.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(48, 16)
        Me.LabelControl16.TabIndex = 363
        Me.LabelControl16.Text = "Tienda: "
        Me.LabelControl16.Visible = False
        '
        'cboTienda
        '
        Me.cboTienda.ActivaLimpiarSinBusqueda = False
        Me.cboTienda.Agregar = False
        Me.cboTienda.Appearance.BackColor = System.Drawing.Color.White
        Me.cboTienda.Appearance.Options.UseBackColor = True
        Me.cboTienda.CargarTodo = True
        Me.cboTienda.Codigo = Nothing
        Me.cboTienda.Descripcion = Nothing
        Me.cboTienda.Editar = False
        Me.cboTienda.Enabled = False
        Me.cboTienda.Filtro = Nothing
        Me.cboTienda.Flag_Masivo = False
        Me.cboTienda.Flag_Sede_Central = False
        Me.cboTienda.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboTienda.Location = New System.Drawing.Point(120, 38)
        Me.cboTienda.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.cboTienda.Modulo = TelviZo.BusinessEntities.General.eModulo.RecursosHumanos
        Me.cboTienda.Mostrar_Codigo = False
        Me.cboTienda.Name = "cboTienda"
        Me.cboTienda.Siguiente_Control = True
        Me.cboTienda.Size = New System.Drawing.Size(210, 24)
        Me.cboTienda.TabIndex = 1
        Me.cboTienda.Tabla = Nothing
        Me.cboTienda.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Tiendas_Datos_Complementarios
        Me.cboTienda.VerRegistro = False
        Me.cboTienda.Visible = False
        '
        'cbEstado
        '
        Me.cbEstado.Location = New System.Drawing.Point(490, 106)
        Me.cbEstado.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbEstado.MenuManager = Me.BarManager1
        Me.cbEstado.Name = "cbEstado"
        Me.cbEstado.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbEstado.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbEstado.Size = New System.Drawing.Size(110, 23)
        Me.cbEstado.TabIndex = 5
        '
        'LabelControl15
        '
        Me.LabelControl15.Location = New System.Drawing.Point(444, 110)
        Me.LabelControl15.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(47, 16)
        Me.LabelControl15.TabIndex = 360
        Me.LabelControl15.Text = "Estado: "
        '
        'cbGerencia
        '
        Me.cbGerencia.Location = New System.Drawing.Point(120, 251)
        Me.cbGerencia.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbGerencia.MenuManager = Me.BarManager1
        Me.cbGerencia.Name = "cbGerencia"
        Me.cbGerencia.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbGerencia.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbGerencia.Size = New System.Drawing.Size(210, 23)
        Me.cbGerencia.TabIndex = 12
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(61, 254)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(59, 16)
        Me.LabelControl11.TabIndex = 358
        Me.LabelControl11.Text = "Gerencia: "
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(338, 219)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(52, 16)
        Me.LabelControl8.TabIndex = 357
        Me.LabelControl8.Text = "División: "
        '
        'cbDivision
        '
        Me.cbDivision.Location = New System.Drawing.Point(390, 217)
        Me.cbDivision.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbDivision.MenuManager = Me.BarManager1
        Me.cbDivision.Name = "cbDivision"
        Me.cbDivision.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbDivision.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbDivision.Size = New System.Drawing.Size(192, 23)
        Me.cbDivision.TabIndex = 10
        '
        'cbEmpresa
        '
        Me.cbEmpresa.Location = New System.Drawing.Point(120, 217)
        Me.cbEmpresa.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbEmpresa.MenuManager = Me.BarManager1
        Me.cbEmpresa.Name = "cbEmpresa"
        Me.cbEmpresa.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbEmpresa.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbEmpresa.Size = New System.Drawing.Size(210, 23)
        Me.cbEmpresa.TabIndex = 9
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(61, 217)
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl14.TabIndex = 354
        Me.LabelControl14.Text = "Empresa:"
        '
        'cbGenero
        '
        Me.cbGenero.Location = New System.Drawing.Point(637, 180)
        Me.cbGenero.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbGenero.MenuManager = Me.BarManager1
        Me.cbGenero.Name = "cbGenero"
        Me.cbGenero.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbGenero.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbGenero.Size = New System.Drawing.Size(181, 23)
        Me.cbGenero.TabIndex = 8
        '
        'dateFEgreso
        '
        Me.dateFEgreso.EditValue = Nothing
        Me.dateFEgreso.Location = New System.Drawing.Point(678, 395)
        Me.dateFEgreso.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.dateFEgreso.MenuManager = Me.BarManager1
        Me.dateFEgreso.Name = "dateFEgreso"
        Me.dateFEgreso.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateFEgreso.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateFEgreso.Size = New System.Drawing.Size(139, 23)
        Me.dateFEgreso.TabIndex = 19
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(588, 398)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(86, 16)
        Me.LabelControl13.TabIndex = 351
        Me.LabelControl13.Text = "Fecha Egreso: "
        '
        'dateFIngreso
        '
        Me.dateFIngreso.EditValue = Nothing
        Me.dateFIngreso.Location = New System.Drawing.Point(415, 395)
        Me.dateFIngreso.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.dateFIngreso.MenuManager = Me.BarManager1
        Me.dateFIngreso.Name = "dateFIngreso"
        Me.dateFIngreso.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateFIngreso.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateFIngreso.Size = New System.Drawing.Size(156, 23)
        Me.dateFIngreso.TabIndex = 18
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(325, 398)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(90, 16)
        Me.LabelControl12.TabIndex = 349
        Me.LabelControl12.Text = "Fecha Ingreso: "
        '
        'txtDespedida
        '
        Me.txtDespedida.Location = New System.Drawing.Point(120, 341)
        Me.txtDespedida.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtDespedida.MenuManager = Me.BarManager1
        Me.txtDespedida.Name = "txtDespedida"
        Me.txtDespedida.Size = New System.Drawing.Size(698, 22)
        Me.txtDespedida.TabIndex = 16
        '
        'txtBienvenida
        '
        Me.txtBienvenida.Location = New System.Drawing.Point(120, 305)
        Me.txtBienvenida.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtBienvenida.MenuManager = Me.BarManager1
        Me.txtBienvenida.Name = "txtBienvenida"
        Me.txtBienvenida.Size = New System.Drawing.Size(698, 22)
        Me.txtBienvenida.TabIndex = 15
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(9, 345)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(111, 16)
        Me.LabelControl10.TabIndex = 346
        Me.LabelControl10.Text = "Saludo Despedida: "
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(7, 306)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(113, 16)
        Me.LabelControl9.TabIndex = 345
        Me.LabelControl9.Text = "Saludo Bienvenida: "
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(589, 183)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(50, 16)
        Me.LabelControl7.TabIndex = 344
        Me.LabelControl7.Text = "Género: "
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(632, 44)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(30, 16)
        Me.LabelControl6.TabIndex = 343
        Me.LabelControl6.Text = "Foto:"
        '
        'cbCargo
        '
        Me.cbCargo.Location = New System.Drawing.Point(637, 252)
        Me.cbCargo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbCargo.MenuManager = Me.BarManager1
        Me.cbCargo.Name = "cbCargo"
        Me.cbCargo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbCargo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbCargo.Size = New System.Drawing.Size(181, 23)
        Me.cbCargo.TabIndex = 14
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(596, 256)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(43, 16)
        Me.LabelControl5.TabIndex = 341
        Me.LabelControl5.Text = "Cargo: "
        '
        'cbArea
        '
        Me.cbArea.Location = New System.Drawing.Point(390, 251)
        Me.cbArea.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbArea.MenuManager = Me.BarManager1
        Me.cbArea.Name = "cbArea"
        Me.cbArea.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbArea.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbArea.Size = New System.Drawing.Size(192, 23)
        Me.cbArea.TabIndex = 13
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(353, 258)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(36, 16)
        Me.LabelControl4.TabIndex = 339
        Me.LabelControl4.Text = "Area: "
        '
        'checkActivo
        '
        Me.checkActivo.Location = New System.Drawing.Point(579, 373)
        Me.checkActivo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.checkActivo.MenuManager = Me.BarManager1
        Me.checkActivo.Name = "checkActivo"
        Me.checkActivo.Properties.Caption = "  Egreso: "
        Me.checkActivo.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.checkActivo.Properties.ValueChecked = "S"
        Me.checkActivo.Properties.ValueUnchecked = "N"
        Me.checkActivo.Size = New System.Drawing.Size(78, 20)
        Me.checkActivo.TabIndex = 338
        '
        'txtNumeroDocumento
        '
        Me.txtNumeroDocumento.Location = New System.Drawing.Point(390, 180)
        Me.txtNumeroDocumento.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNumeroDocumento.MenuManager = Me.BarManager1
        Me.txtNumeroDocumento.Name = "txtNumeroDocumento"
        Me.txtNumeroDocumento.Size = New System.Drawing.Size(192, 22)
        Me.txtNumeroDocumento.TabIndex = 7
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(269, 182)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(122, 16)
        Me.LabelControl3.TabIndex = 336
        Me.LabelControl3.Text = "Numero Documento: "
        '
        'txtTipoDocumento
        '
        Me.txtTipoDocumento.Location = New System.Drawing.Point(120, 180)
        Me.txtTipoDocumento.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtTipoDocumento.MenuManager = Me.BarManager1
        Me.txtTipoDocumento.Name = "txtTipoDocumento"
        Me.txtTipoDocumento.Size = New System.Drawing.Size(69, 22)
        Me.txtTipoDocumento.TabIndex = 6
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(17, 182)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(102, 16)
        Me.LabelControl2.TabIndex = 334
        Me.LabelControl2.Text = "Tipo Documento: "
        '
        'txtTrabajador
        '
        Me.txtTrabajador.Location = New System.Drawing.Point(120, 107)
        Me.txtTrabajador.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtTrabajador.MenuManager = Me.BarManager1
        Me.txtTrabajador.Name = "txtTrabajador"
        Me.txtTrabajador.Size = New System.Drawing.Size(310, 22)
        Me.txtTrabajador.TabIndex = 4
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(47, 108)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(73, 16)
        Me.LabelControl1.TabIndex = 332
        Me.LabelControl1.Text = "Trabajador: "
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupControl2)
        Me.Panel1.Location = New System.Drawing.Point(829, -1)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(320, 476)
        Me.Panel1.TabIndex = 372
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.GridSplitContainer1)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl2.LookAndFeel.SkinName = "Blue"
        Me.GroupControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(320, 476)
        Me.GroupControl2.TabIndex = 371
        Me.GroupControl2.Text = "Marcas"
        '
        'GridSplitContainer1
        '
        Me.GridSplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridSplitContainer1.Grid = Me.gcMarcas
        Me.GridSplitContainer1.Location = New System.Drawing.Point(2, 27)
        Me.GridSplitContainer1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridSplitContainer1.Name = "GridSplitContainer1"
        '
        'GridSplitContainer1.Panel1
        '
        Me.GridSplitContainer1.Panel1.Controls.Add(Me.gcMarcas)
        Me.GridSplitContainer1.Size = New System.Drawing.Size(316, 447)
        Me.GridSplitContainer1.TabIndex = 0
        '
        'gcMarcas
        '
        Me.gcMarcas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcMarcas.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcMarcas.Location = New System.Drawing.Point(0, 0)
        Me.gcMarcas.LookAndFeel.SkinName = "Blue"
        Me.gcMarcas.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcMarcas.MainView = Me.gvMarcas
        Me.gcMarcas.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcMarcas.Name = "gcMarcas"
        Me.gcMarcas.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkMarca_Activo, Me.RepositoryItemCheckEdit2})
        Me.gcMarcas.Size = New System.Drawing.Size(316, 447)
        Me.gcMarcas.TabIndex = 176
        Me.gcMarcas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvMarcas})
        '
        'gvMarcas
        '
        Me.gvMarcas.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvMarcas.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvMarcas.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvMarcas.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvMarcas.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn4, Me.GridColumn5, Me.GridColumn6})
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
        Me.GridColumn4.Caption = "Activo"
        Me.GridColumn4.ColumnEdit = Me.chkMarca_Activo
        Me.GridColumn4.FieldName = "ok"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 0
        '
        'chkMarca_Activo
        '
        Me.chkMarca_Activo.AutoHeight = False
        Me.chkMarca_Activo.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkMarca_Activo.Name = "chkMarca_Activo"
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Marca"
        Me.GridColumn5.FieldName = "marca"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 1
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "codigo_marca"
        Me.GridColumn6.FieldName = "codigo_marca"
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
        'DatosComplementariosTrabajadorEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1612, 586)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.BarDockControl2)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.SkinName = "Black"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "DatosComplementariosTrabajadorEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DatosComplementariosTrabajadorEdit"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.GridSplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GridSplitContainer2.ResumeLayout(False)
        CType(Me.gcTienda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvTienda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkLocal_Activo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.cbModalidad.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbSede.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTrabajador.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMarca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbEstado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbGerencia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbDivision.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbEmpresa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbGenero.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateFEgreso.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateFEgreso.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateFIngreso.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateFIngreso.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDespedida.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBienvenida.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbCargo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbArea.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkActivo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumeroDocumento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTipoDocumento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTrabajador.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.GridSplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GridSplitContainer1.ResumeLayout(False)
        CType(Me.gcMarcas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvMarcas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMarca_Activo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents btnGrabar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents lblDCT As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl2 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents RepositoryItemRichTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit
    Friend WithEvents RepositoryItemMarqueeProgressBar2 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcTienda As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvTienda As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkLocal_Activo As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbModalidad As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cbSede As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents picTrabajador As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents txtMarca As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboTienda As UC_Buscador_Nuevo
    Friend WithEvents cbEstado As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbGerencia As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbDivision As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cbEmpresa As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbGenero As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents dateFEgreso As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dateFIngreso As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDespedida As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBienvenida As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbCargo As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbArea As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents checkActivo As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtNumeroDocumento As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTipoDocumento As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTrabajador As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcMarcas As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvMarcas As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkMarca_Activo As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridSplitContainer2 As DevExpress.XtraGrid.GridSplitContainer
    Friend WithEvents GridSplitContainer1 As DevExpress.XtraGrid.GridSplitContainer
End Class
