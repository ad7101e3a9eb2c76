<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AuditoriaCostoEstadistica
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AuditoriaCostoEstadistica))
        Dim cond1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim fcrv1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim cond2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim fcrv2 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Me.corregido = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.hiloDatos = New System.ComponentModel.BackgroundWorker()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.beProgreso = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btnEditar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnAnular = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnEliminar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnExportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnAuditoria = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnExportarDetalle = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.deFechaFin = New DevExpress.XtraEditors.DateEdit()
        Me.deFechaInicio = New DevExpress.XtraEditors.DateEdit()
        Me.btnBuscar = New DevExpress.XtraEditors.SimpleButton()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.gcPrincipal = New DevExpress.XtraGrid.GridControl()
        Me.gvPrincipal = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.marca = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.categoria = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.linea = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cantcodigo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.nro_proceso = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkEstado = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.chkFlag = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.gcDetalle = New DevExpress.XtraGrid.GridControl()
        Me.gvDetalle = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCodigoProd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProducto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlmacen = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMinCosto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMaxCosto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostopc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNroInteracciones = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcosto_actual = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfecha_creacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorker2 = New System.ComponentModel.BackgroundWorker()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.btnExportarCab = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExportDet = New DevExpress.XtraEditors.SimpleButton()
        Me.HiloAutomatico = New System.ComponentModel.BackgroundWorker()
        Me.HiloAutomaticoDet = New System.ComponentModel.BackgroundWorker()
        Me.colCostoKardex = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcosto_promedio = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.deFechaFin.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaFin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.gcPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEstado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFlag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'corregido
        '
        Me.corregido.Caption = "Corregido"
        Me.corregido.DisplayFormat.FormatString = "#,0.##"
        Me.corregido.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.corregido.FieldName = "corregido"
        Me.corregido.Name = "corregido"
        Me.corregido.Visible = True
        Me.corregido.VisibleIndex = 4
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnEditar, Me.btnAnular, Me.btnEliminar, Me.btnExportar, Me.btnAuditoria, Me.btnSalir, Me.beProgreso, Me.btnExportarDetalle})
        Me.BarManager1.MaxItemId = 10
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
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.beProgreso), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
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
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnSalir.Id = 7
        Me.btnSalir.LargeGlyph = My.Resources.Resources._next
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
        Me.barDockControlTop.Size = New System.Drawing.Size(1533, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 524)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1533, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 524)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1533, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 524)
        '
        'btnEditar
        '
        Me.btnEditar.Caption = "Editar [F2]"
        Me.btnEditar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnEditar.Id = 1
        Me.btnEditar.LargeGlyph = My.Resources.Resources.edit
        Me.btnEditar.Name = "btnEditar"
        '
        'btnAnular
        '
        Me.btnAnular.Caption = "Anular [F3]"
        Me.btnAnular.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnAnular.Id = 2
        Me.btnAnular.LargeGlyph = My.Resources.Resources.block2
        Me.btnAnular.Name = "btnAnular"
        '
        'btnEliminar
        '
        Me.btnEliminar.Caption = "Eliminar"
        Me.btnEliminar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnEliminar.Id = 3
        Me.btnEliminar.LargeGlyph = My.Resources.Resources.delete1
        Me.btnEliminar.Name = "btnEliminar"
        '
        'btnExportar
        '
        Me.btnExportar.Caption = "Exportar [F4]"
        Me.btnExportar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnExportar.Id = 4
        Me.btnExportar.LargeGlyph = My.Resources.Resources.excel_24
        Me.btnExportar.Name = "btnExportar"
        '
        'btnAuditoria
        '
        Me.btnAuditoria.Caption = "Auditoria"
        Me.btnAuditoria.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnAuditoria.Id = 6
        Me.btnAuditoria.LargeGlyph = My.Resources.Resources.database_lock
        Me.btnAuditoria.Name = "btnAuditoria"
        '
        'btnExportarDetalle
        '
        Me.btnExportarDetalle.Caption = "Exportar"
        Me.btnExportarDetalle.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnExportarDetalle.Glyph = My.Resources.Resources.excel_24
        Me.btnExportarDetalle.Id = 9
        Me.btnExportarDetalle.LargeGlyph = My.Resources.Resources.excel_24
        Me.btnExportarDetalle.Name = "btnExportarDetalle"
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.deFechaFin)
        Me.GroupControl1.Controls.Add(Me.deFechaInicio)
        Me.GroupControl1.Controls.Add(Me.btnBuscar)
        Me.GroupControl1.Location = New System.Drawing.Point(-1, 0)
        Me.GroupControl1.LookAndFeel.SkinName = "Blue"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(1535, 38)
        Me.GroupControl1.TabIndex = 8
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Location = New System.Drawing.Point(165, 11)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(16, 15)
        Me.LabelControl6.TabIndex = 229
        Me.LabelControl6.Text = "Al :"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Location = New System.Drawing.Point(16, 11)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(25, 15)
        Me.LabelControl5.TabIndex = 228
        Me.LabelControl5.Text = "Del :"
        '
        'deFechaFin
        '
        Me.deFechaFin.EditValue = Nothing
        Me.deFechaFin.EnterMoveNextControl = True
        Me.deFechaFin.Location = New System.Drawing.Point(185, 8)
        Me.deFechaFin.Margin = New System.Windows.Forms.Padding(2)
        Me.deFechaFin.Name = "deFechaFin"
        Me.deFechaFin.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deFechaFin.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deFechaFin.Properties.Appearance.Options.UseFont = True
        Me.deFechaFin.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaFin.Properties.AppearanceDisabled.Options.UseFont = True
        Me.deFechaFin.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaFin.Properties.AppearanceDropDown.Options.UseFont = True
        Me.deFechaFin.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaFin.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.deFechaFin.Properties.AppearanceDropDownHeaderHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaFin.Properties.AppearanceDropDownHeaderHighlight.Options.UseFont = True
        Me.deFechaFin.Properties.AppearanceDropDownHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaFin.Properties.AppearanceDropDownHighlight.Options.UseFont = True
        Me.deFechaFin.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaFin.Properties.AppearanceFocused.Options.UseFont = True
        Me.deFechaFin.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaFin.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.deFechaFin.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaFin.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFechaFin.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Classic
        Me.deFechaFin.Properties.LookAndFeel.SkinName = "Blue"
        Me.deFechaFin.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deFechaFin.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.deFechaFin.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.deFechaFin.Size = New System.Drawing.Size(90, 22)
        Me.deFechaFin.TabIndex = 2
        '
        'deFechaInicio
        '
        Me.deFechaInicio.EditValue = Nothing
        Me.deFechaInicio.EnterMoveNextControl = True
        Me.deFechaInicio.Location = New System.Drawing.Point(45, 8)
        Me.deFechaInicio.Margin = New System.Windows.Forms.Padding(2)
        Me.deFechaInicio.Name = "deFechaInicio"
        Me.deFechaInicio.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deFechaInicio.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deFechaInicio.Properties.Appearance.Options.UseFont = True
        Me.deFechaInicio.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaInicio.Properties.AppearanceDisabled.Options.UseFont = True
        Me.deFechaInicio.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaInicio.Properties.AppearanceDropDown.Options.UseFont = True
        Me.deFechaInicio.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaInicio.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.deFechaInicio.Properties.AppearanceDropDownHeaderHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaInicio.Properties.AppearanceDropDownHeaderHighlight.Options.UseFont = True
        Me.deFechaInicio.Properties.AppearanceDropDownHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaInicio.Properties.AppearanceDropDownHighlight.Options.UseFont = True
        Me.deFechaInicio.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaInicio.Properties.AppearanceFocused.Options.UseFont = True
        Me.deFechaInicio.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaInicio.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.deFechaInicio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaInicio.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFechaInicio.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Classic
        Me.deFechaInicio.Properties.LookAndFeel.SkinName = "Blue"
        Me.deFechaInicio.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deFechaInicio.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.deFechaInicio.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.deFechaInicio.Size = New System.Drawing.Size(90, 22)
        Me.deFechaInicio.TabIndex = 1
        '
        'btnBuscar
        '
        Me.btnBuscar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnBuscar.Appearance.Options.UseFont = True
        Me.btnBuscar.Image = CType(resources.GetObject("btnBuscar.Image"), System.Drawing.Image)
        Me.btnBuscar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnBuscar.Location = New System.Drawing.Point(300, 4)
        Me.btnBuscar.LookAndFeel.SkinName = "Blue"
        Me.btnBuscar.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(33, 30)
        Me.btnBuscar.TabIndex = 3
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.SplitContainerControl1.Collapsed = True
        Me.SplitContainerControl1.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.None
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 40)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.gcPrincipal)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.gcDetalle)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1749, 440)
        Me.SplitContainerControl1.SplitterPosition = 550
        Me.SplitContainerControl1.TabIndex = 13
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'gcPrincipal
        '
        Me.gcPrincipal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gcPrincipal.Location = New System.Drawing.Point(0, 0)
        Me.gcPrincipal.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.gcPrincipal.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcPrincipal.MainView = Me.gvPrincipal
        Me.gcPrincipal.Name = "gcPrincipal"
        Me.gcPrincipal.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkEstado, Me.chkFlag})
        Me.gcPrincipal.Size = New System.Drawing.Size(550, 440)
        Me.gcPrincipal.TabIndex = 2
        Me.gcPrincipal.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvPrincipal})
        '
        'gvPrincipal
        '
        Me.gvPrincipal.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvPrincipal.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvPrincipal.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvPrincipal.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvPrincipal.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.marca, Me.categoria, Me.linea, Me.cantcodigo, Me.corregido, Me.nro_proceso})
        cond1.ApplyToRow = True
        cond1.Column = Me.corregido
        cond1.Name = "Format0"
        fcrv1.Condition = DevExpress.XtraEditors.FormatCondition.Less
        fcrv1.Value1 = New Decimal(New Integer() {20, 0, 0, 0})
        cond1.Rule = fcrv1
        cond2.ApplyToRow = True
        cond2.Column = Me.corregido
        cond2.Name = "Format1"
        fcrv2.Condition = DevExpress.XtraEditors.FormatCondition.GreaterOrEqual
        fcrv2.Value1 = New Decimal(New Integer() {20, 0, 0, 0})
        cond2.Rule = fcrv2
        Me.gvPrincipal.FormatRules.Add(cond1)
        Me.gvPrincipal.FormatRules.Add(cond2)
        Me.gvPrincipal.GridControl = Me.gcPrincipal
        Me.gvPrincipal.Name = "gvPrincipal"
        Me.gvPrincipal.OptionsBehavior.Editable = False
        Me.gvPrincipal.OptionsCustomization.AllowFilter = False
        Me.gvPrincipal.OptionsMenu.EnableColumnMenu = False
        Me.gvPrincipal.OptionsMenu.EnableFooterMenu = False
        Me.gvPrincipal.OptionsMenu.EnableGroupPanelMenu = False
        Me.gvPrincipal.OptionsMenu.ShowConditionalFormattingItem = True
        Me.gvPrincipal.OptionsView.ColumnAutoWidth = False
        Me.gvPrincipal.OptionsView.ShowAutoFilterRow = True
        Me.gvPrincipal.OptionsView.ShowFooter = True
        Me.gvPrincipal.OptionsView.ShowGroupPanel = False
        '
        'marca
        '
        Me.marca.Caption = "Marca"
        Me.marca.FieldName = "marca"
        Me.marca.Name = "marca"
        Me.marca.Visible = True
        Me.marca.VisibleIndex = 0
        '
        'categoria
        '
        Me.categoria.Caption = "Categoría"
        Me.categoria.FieldName = "categoria"
        Me.categoria.Name = "categoria"
        Me.categoria.Visible = True
        Me.categoria.VisibleIndex = 1
        '
        'linea
        '
        Me.linea.Caption = "Linea"
        Me.linea.FieldName = "linea"
        Me.linea.Name = "linea"
        Me.linea.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "linea", "Total de registros: {0: #,#0}")})
        Me.linea.Visible = True
        Me.linea.VisibleIndex = 2
        '
        'cantcodigo
        '
        Me.cantcodigo.Caption = "Cant."
        Me.cantcodigo.DisplayFormat.FormatString = "#,0.##"
        Me.cantcodigo.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cantcodigo.FieldName = "cantcodigo"
        Me.cantcodigo.Name = "cantcodigo"
        Me.cantcodigo.Visible = True
        Me.cantcodigo.VisibleIndex = 3
        '
        'nro_proceso
        '
        Me.nro_proceso.Caption = "Nro Proceso"
        Me.nro_proceso.FieldName = "nro_proceso"
        Me.nro_proceso.Name = "nro_proceso"
        Me.nro_proceso.Visible = True
        Me.nro_proceso.VisibleIndex = 5
        '
        'chkEstado
        '
        Me.chkEstado.AutoHeight = False
        Me.chkEstado.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkEstado.Name = "chkEstado"
        Me.chkEstado.ValueChecked = "01"
        Me.chkEstado.ValueUnchecked = "02"
        '
        'chkFlag
        '
        Me.chkFlag.AutoHeight = False
        Me.chkFlag.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkFlag.Name = "chkFlag"
        Me.chkFlag.ValueChecked = "S"
        Me.chkFlag.ValueUnchecked = "N"
        '
        'gcDetalle
        '
        Me.gcDetalle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gcDetalle.Location = New System.Drawing.Point(1, 0)
        Me.gcDetalle.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.gcDetalle.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcDetalle.MainView = Me.gvDetalle
        Me.gcDetalle.MenuManager = Me.BarManager1
        Me.gcDetalle.Name = "gcDetalle"
        Me.gcDetalle.Size = New System.Drawing.Size(980, 440)
        Me.gcDetalle.TabIndex = 2
        Me.gcDetalle.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvDetalle})
        '
        'gvDetalle
        '
        Me.gvDetalle.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvDetalle.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvDetalle.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvDetalle.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvDetalle.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCodigoProd, Me.colProducto, Me.colAlmacen, Me.colMinCosto, Me.colMaxCosto, Me.colCostoKardex, Me.colcosto_promedio, Me.colCostopc, Me.colNroInteracciones, Me.colcosto_actual, Me.colfecha_creacion})
        Me.gvDetalle.GridControl = Me.gcDetalle
        Me.gvDetalle.Name = "gvDetalle"
        Me.gvDetalle.OptionsBehavior.Editable = False
        Me.gvDetalle.OptionsCustomization.AllowFilter = False
        Me.gvDetalle.OptionsView.ColumnAutoWidth = False
        Me.gvDetalle.OptionsView.ShowAutoFilterRow = True
        Me.gvDetalle.OptionsView.ShowFooter = True
        Me.gvDetalle.OptionsView.ShowGroupPanel = False
        '
        'colCodigoProd
        '
        Me.colCodigoProd.Caption = "Código Prod."
        Me.colCodigoProd.FieldName = "codigo_producto"
        Me.colCodigoProd.Name = "colCodigoProd"
        Me.colCodigoProd.OptionsColumn.AllowEdit = False
        Me.colCodigoProd.Visible = True
        Me.colCodigoProd.VisibleIndex = 0
        '
        'colProducto
        '
        Me.colProducto.Caption = "Producto"
        Me.colProducto.FieldName = "producto"
        Me.colProducto.Name = "colProducto"
        Me.colProducto.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "producto", "Total de registros: {0: #,#0}")})
        Me.colProducto.Visible = True
        Me.colProducto.VisibleIndex = 1
        '
        'colAlmacen
        '
        Me.colAlmacen.Caption = "Almacén"
        Me.colAlmacen.FieldName = "almacen"
        Me.colAlmacen.Name = "colAlmacen"
        Me.colAlmacen.Visible = True
        Me.colAlmacen.VisibleIndex = 2
        '
        'colMinCosto
        '
        Me.colMinCosto.Caption = "Min. Costo OC  S/"
        Me.colMinCosto.DisplayFormat.FormatString = "#,0.##"
        Me.colMinCosto.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMinCosto.FieldName = "min_costo_oc"
        Me.colMinCosto.Name = "colMinCosto"
        Me.colMinCosto.OptionsColumn.AllowEdit = False
        Me.colMinCosto.Visible = True
        Me.colMinCosto.VisibleIndex = 3
        '
        'colMaxCosto
        '
        Me.colMaxCosto.Caption = "Max Costo OC  S/"
        Me.colMaxCosto.DisplayFormat.FormatString = "#,0.##"
        Me.colMaxCosto.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMaxCosto.FieldName = "max_costo_oc"
        Me.colMaxCosto.Name = "colMaxCosto"
        Me.colMaxCosto.OptionsColumn.AllowEdit = False
        Me.colMaxCosto.Visible = True
        Me.colMaxCosto.VisibleIndex = 4
        '
        'colCostopc
        '
        Me.colCostopc.Caption = "Costo PC  S/"
        Me.colCostopc.DisplayFormat.FormatString = "#,0.##"
        Me.colCostopc.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCostopc.FieldName = "costo_pc"
        Me.colCostopc.Name = "colCostopc"
        Me.colCostopc.Visible = True
        Me.colCostopc.VisibleIndex = 7
        '
        'colNroInteracciones
        '
        Me.colNroInteracciones.Caption = "Interacciones"
        Me.colNroInteracciones.DisplayFormat.FormatString = "#,0.##"
        Me.colNroInteracciones.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNroInteracciones.FieldName = "NroInteracciones"
        Me.colNroInteracciones.Name = "colNroInteracciones"
        Me.colNroInteracciones.Visible = True
        Me.colNroInteracciones.VisibleIndex = 8
        '
        'colcosto_actual
        '
        Me.colcosto_actual.Caption = "Costo Actual"
        Me.colcosto_actual.DisplayFormat.FormatString = "#,0.##"
        Me.colcosto_actual.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colcosto_actual.FieldName = "costo_actual"
        Me.colcosto_actual.Name = "colcosto_actual"
        '
        'colfecha_creacion
        '
        Me.colfecha_creacion.Caption = "Fecha Proceso"
        Me.colfecha_creacion.DisplayFormat.FormatString = "d"
        Me.colfecha_creacion.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colfecha_creacion.FieldName = "fecha_creacion"
        Me.colfecha_creacion.Name = "colfecha_creacion"
        Me.colfecha_creacion.Visible = True
        Me.colfecha_creacion.VisibleIndex = 9
        '
        'BackgroundWorker1
        '
        '
        'BackgroundWorker2
        '
        '
        'GroupControl2
        '
        Me.GroupControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl2.Controls.Add(Me.SplitContainerControl2)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupControl2.Location = New System.Drawing.Point(0, 486)
        Me.GroupControl2.LookAndFeel.SkinName = "Blue"
        Me.GroupControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.ShowCaption = False
        Me.GroupControl2.Size = New System.Drawing.Size(1533, 38)
        Me.GroupControl2.TabIndex = 19
        '
        'SplitContainerControl2
        '
        Me.SplitContainerControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl2.Location = New System.Drawing.Point(2, 2)
        Me.SplitContainerControl2.Name = "SplitContainerControl2"
        '
        'SplitContainerControl2.Panel1
        '
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.btnExportarCab)
        Me.SplitContainerControl2.Panel1.Text = "Panel1"
        '
        'SplitContainerControl2.Panel2
        '
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.btnExportDet)
        Me.SplitContainerControl2.Panel2.Text = "Panel2"
        Me.SplitContainerControl2.Size = New System.Drawing.Size(1529, 34)
        Me.SplitContainerControl2.SplitterPosition = 420
        Me.SplitContainerControl2.TabIndex = 19
        Me.SplitContainerControl2.Text = "SplitContainerControl2"
        '
        'btnExportarCab
        '
        Me.btnExportarCab.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnExportarCab.Appearance.Options.UseFont = True
        Me.btnExportarCab.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnExportarCab.Image = My.Resources.Resources.excel_24
        Me.btnExportarCab.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnExportarCab.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.RightBottom
        Me.btnExportarCab.Location = New System.Drawing.Point(0, 0)
        Me.btnExportarCab.LookAndFeel.SkinName = "Blue"
        Me.btnExportarCab.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnExportarCab.Name = "btnExportarCab"
        Me.btnExportarCab.Size = New System.Drawing.Size(89, 34)
        Me.btnExportarCab.TabIndex = 5
        Me.btnExportarCab.Text = "Exportar"
        '
        'btnExportDet
        '
        Me.btnExportDet.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnExportDet.Appearance.Options.UseFont = True
        Me.btnExportDet.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnExportDet.Image = My.Resources.Resources.excel_24
        Me.btnExportDet.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnExportDet.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.RightBottom
        Me.btnExportDet.Location = New System.Drawing.Point(1015, 0)
        Me.btnExportDet.LookAndFeel.SkinName = "Blue"
        Me.btnExportDet.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnExportDet.Name = "btnExportDet"
        Me.btnExportDet.Size = New System.Drawing.Size(89, 34)
        Me.btnExportDet.TabIndex = 6
        Me.btnExportDet.Text = "Exportar"
        '
        'HiloAutomatico
        '
        '
        'HiloAutomaticoDet
        '
        '
        'colCostoKardex
        '
        Me.colCostoKardex.Caption = "Costo Kardex S/"
        Me.colCostoKardex.DisplayFormat.FormatString = "#,0.##"
        Me.colCostoKardex.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCostoKardex.FieldName = "costo_movimiento"
        Me.colCostoKardex.Name = "colCostoKardex"
        Me.colCostoKardex.Visible = True
        Me.colCostoKardex.VisibleIndex = 5
        '
        'colcosto_promedio
        '
        Me.colcosto_promedio.Caption = "Costo prom."
        Me.colcosto_promedio.DisplayFormat.FormatString = "#,0.##"
        Me.colcosto_promedio.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colcosto_promedio.FieldName = "costo_promedio"
        Me.colcosto_promedio.Name = "colcosto_promedio"
        Me.colcosto_promedio.Visible = True
        Me.colcosto_promedio.VisibleIndex = 6
        '
        'AuditoriaCostoEstadistica
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1533, 558)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "AuditoriaCostoEstadistica"
        Me.Text = "Estadística Auditoria de Saldos"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.deFechaFin.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaFin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.gcPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEstado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFlag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents hiloDatos As System.ComponentModel.BackgroundWorker
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents btnEditar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnAnular As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnEliminar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnExportar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnAuditoria As DevExpress.XtraBars.BarLargeButtonItem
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
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deFechaFin As DevExpress.XtraEditors.DateEdit
    Friend WithEvents deFechaInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents btnBuscar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents gcDetalle As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvDetalle As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCodigoProd As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMinCosto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMaxCosto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostopc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents gcPrincipal As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvPrincipal As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents categoria As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents linea As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cantcodigo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents corregido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkEstado As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents chkFlag As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents marca As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnExportarDetalle As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents colNroInteracciones As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlmacen As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProducto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcosto_actual As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfecha_creacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BackgroundWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SplitContainerControl2 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents btnExportarCab As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExportDet As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents HiloAutomatico As System.ComponentModel.BackgroundWorker
    Friend WithEvents HiloAutomaticoDet As System.ComponentModel.BackgroundWorker
    Friend WithEvents nro_proceso As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostoKardex As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcosto_promedio As DevExpress.XtraGrid.Columns.GridColumn
End Class
