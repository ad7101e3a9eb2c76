<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AuditoriaCosto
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
        Dim StyleFormatCondition1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim StyleFormatCondition2 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AuditoriaCosto))
        Me.coef = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.hiloDatos = New System.ComponentModel.BackgroundWorker()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnVerKardex = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnActualizar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.beProgreso = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnVerEstadistica = New DevExpress.XtraBars.BarLargeButtonItem()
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
        Me.lblProceso = New DevExpress.XtraEditors.LabelControl()
        Me.chkIniciarProceso = New DevExpress.XtraEditors.CheckEdit()
        Me.SpMinutos = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.deFechaFin = New DevExpress.XtraEditors.DateEdit()
        Me.deFechaInicio = New DevExpress.XtraEditors.DateEdit()
        Me.btnBuscar = New DevExpress.XtraEditors.SimpleButton()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.btnExportarCab = New DevExpress.XtraEditors.SimpleButton()
        Me.gcPrincipal = New DevExpress.XtraGrid.GridControl()
        Me.gvPrincipal = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.marca = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.categoria = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.linea = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColCant = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.std = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMediana = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnExportDet = New DevExpress.XtraEditors.SimpleButton()
        Me.gcDetalle = New DevExpress.XtraGrid.GridControl()
        Me.gvDetalle = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.Item = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodigoProd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProducto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMinCosto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMaxCosto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostomovimiento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostoUnitKardex = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcosto_promedio = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHechoEn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.EsparaReprocesar = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPVPPublico = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMKP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlmacen = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIdAlmacen = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStockfecha = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.HiloDetalle = New System.ComponentModel.BackgroundWorker()
        Me.TimerProceso = New System.Windows.Forms.Timer(Me.components)
        Me.HiloAutomatico = New System.ComponentModel.BackgroundWorker()
        Me.HiloAutomaticoDet = New System.ComponentModel.BackgroundWorker()
        Me.TimerDetalle = New System.Windows.Forms.Timer(Me.components)
        Me.TimerDetalleAuto = New System.Windows.Forms.Timer(Me.components)
        Me.HiloEstadisticaCostoUnitario = New System.ComponentModel.BackgroundWorker()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.chkIniciarProceso.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpMinutos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaFin.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaFin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.gcPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'coef
        '
        Me.coef.Caption = "Coeficiente"
        Me.coef.DisplayFormat.FormatString = "#,0.##"
        Me.coef.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coef.FieldName = "coef"
        Me.coef.Name = "coef"
        Me.coef.Visible = True
        Me.coef.VisibleIndex = 6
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnVerKardex, Me.btnEditar, Me.btnAnular, Me.btnEliminar, Me.btnExportar, Me.btnActualizar, Me.btnAuditoria, Me.btnSalir, Me.beProgreso, Me.btnExportarDetalle, Me.btnVerEstadistica})
        Me.BarManager1.MaxItemId = 11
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
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnVerKardex), New DevExpress.XtraBars.LinkPersistInfo(Me.btnActualizar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.beProgreso), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir), New DevExpress.XtraBars.LinkPersistInfo(Me.btnVerEstadistica)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnVerKardex
        '
        Me.btnVerKardex.Caption = "Ver Kardex [F2]"
        Me.btnVerKardex.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnVerKardex.Id = 0
        Me.btnVerKardex.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F2)
        Me.btnVerKardex.LargeGlyph = My.Resources.Resources.edit
        Me.btnVerKardex.Name = "btnVerKardex"
        '
        'btnActualizar
        '
        Me.btnActualizar.Caption = "Reprocesar Costos [F5]"
        Me.btnActualizar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnActualizar.Id = 5
        Me.btnActualizar.LargeGlyph = My.Resources.Resources.refresh
        Me.btnActualizar.Name = "btnActualizar"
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
        'btnVerEstadistica
        '
        Me.btnVerEstadistica.Caption = "Ver Estadística [F4]"
        Me.btnVerEstadistica.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnVerEstadistica.Id = 10
        Me.btnVerEstadistica.LargeGlyph = My.Resources.Resources.accept_page2
        Me.btnVerEstadistica.Name = "btnVerEstadistica"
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
        Me.barDockControlTop.Size = New System.Drawing.Size(1604, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 524)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1604, 34)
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
        Me.barDockControlRight.Location = New System.Drawing.Point(1604, 0)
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
        Me.GroupControl1.Controls.Add(Me.lblProceso)
        Me.GroupControl1.Controls.Add(Me.chkIniciarProceso)
        Me.GroupControl1.Controls.Add(Me.SpMinutos)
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
        Me.GroupControl1.Size = New System.Drawing.Size(1606, 38)
        Me.GroupControl1.TabIndex = 8
        '
        'lblProceso
        '
        Me.lblProceso.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblProceso.Location = New System.Drawing.Point(997, 14)
        Me.lblProceso.Name = "lblProceso"
        Me.lblProceso.Size = New System.Drawing.Size(0, 16)
        Me.lblProceso.TabIndex = 234
        '
        'chkIniciarProceso
        '
        Me.chkIniciarProceso.Location = New System.Drawing.Point(881, 11)
        Me.chkIniciarProceso.MenuManager = Me.BarManager1
        Me.chkIniciarProceso.Name = "chkIniciarProceso"
        Me.chkIniciarProceso.Properties.Caption = "Iniciar Proceso "
        Me.chkIniciarProceso.Size = New System.Drawing.Size(116, 19)
        Me.chkIniciarProceso.TabIndex = 233
        '
        'SpMinutos
        '
        Me.SpMinutos.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpMinutos.EnterMoveNextControl = True
        Me.SpMinutos.Location = New System.Drawing.Point(1194, 8)
        Me.SpMinutos.Margin = New System.Windows.Forms.Padding(4)
        Me.SpMinutos.MenuManager = Me.BarManager1
        Me.SpMinutos.Name = "SpMinutos"
        Me.SpMinutos.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.SpMinutos.Properties.Appearance.Options.UseFont = True
        Me.SpMinutos.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SpMinutos.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpMinutos.Properties.EditFormat.FormatString = "f0"
        Me.SpMinutos.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpMinutos.Properties.Mask.EditMask = "n"
        Me.SpMinutos.Properties.MaxValue = New Decimal(New Integer() {59, 0, 0, 0})
        Me.SpMinutos.Size = New System.Drawing.Size(60, 22)
        Me.SpMinutos.TabIndex = 231
        Me.SpMinutos.Visible = False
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
        Me.SplitContainerControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainerControl1.Collapsed = True
        Me.SplitContainerControl1.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.None
        Me.SplitContainerControl1.Horizontal = False
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 40)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.btnExportarCab)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.gcPrincipal)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.btnExportDet)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.gcDetalle)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1604, 484)
        Me.SplitContainerControl1.SplitterPosition = 155
        Me.SplitContainerControl1.TabIndex = 13
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'btnExportarCab
        '
        Me.btnExportarCab.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExportarCab.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnExportarCab.Appearance.Options.UseFont = True
        Me.btnExportarCab.Image = My.Resources.Resources.excel_24
        Me.btnExportarCab.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnExportarCab.Location = New System.Drawing.Point(1553, 3)
        Me.btnExportarCab.LookAndFeel.SkinName = "Blue"
        Me.btnExportarCab.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnExportarCab.Name = "btnExportarCab"
        Me.btnExportarCab.Size = New System.Drawing.Size(48, 34)
        Me.btnExportarCab.TabIndex = 6
        '
        'gcPrincipal
        '
        Me.gcPrincipal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcPrincipal.Location = New System.Drawing.Point(2, 0)
        Me.gcPrincipal.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.gcPrincipal.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcPrincipal.MainView = Me.gvPrincipal
        Me.gcPrincipal.MenuManager = Me.BarManager1
        Me.gcPrincipal.Name = "gcPrincipal"
        Me.gcPrincipal.Size = New System.Drawing.Size(1545, 154)
        Me.gcPrincipal.TabIndex = 2
        Me.gcPrincipal.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvPrincipal})
        '
        'gvPrincipal
        '
        Me.gvPrincipal.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvPrincipal.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvPrincipal.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvPrincipal.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvPrincipal.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.marca, Me.categoria, Me.linea, Me.ColCant, Me.std, Me.colMediana, Me.coef})
        GridFormatRule1.ApplyToRow = True
        GridFormatRule1.Column = Me.coef
        GridFormatRule1.Name = "Format0"
        StyleFormatCondition1.Condition = DevExpress.XtraEditors.FormatCondition.Less
        StyleFormatCondition1.Value1 = New Decimal(New Integer() {20, 0, 0, 0})
        GridFormatRule1.Rule = StyleFormatCondition1
        GridFormatRule2.ApplyToRow = True
        GridFormatRule2.Column = Me.coef
        GridFormatRule2.Name = "Format1"
        StyleFormatCondition2.Condition = DevExpress.XtraEditors.FormatCondition.GreaterOrEqual
        StyleFormatCondition2.Value1 = New Decimal(New Integer() {20, 0, 0, 0})
        GridFormatRule2.Rule = StyleFormatCondition2
        Me.gvPrincipal.FormatRules.Add(GridFormatRule1)
        Me.gvPrincipal.FormatRules.Add(GridFormatRule2)
        Me.gvPrincipal.GridControl = Me.gcPrincipal
        Me.gvPrincipal.Name = "gvPrincipal"
        Me.gvPrincipal.OptionsBehavior.Editable = False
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
        Me.marca.OptionsFilter.AllowFilterModeChanging = DevExpress.Utils.DefaultBoolean.[True]
        Me.marca.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.marca.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.marca.OptionsFilter.ShowBlanksFilterItems = DevExpress.Utils.DefaultBoolean.[True]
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
        Me.linea.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.linea.Name = "linea"
        Me.linea.OptionsFilter.AllowFilterModeChanging = DevExpress.Utils.DefaultBoolean.[True]
        Me.linea.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.linea.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "linea", "Total de registros: {0: #,#0}")})
        Me.linea.Visible = True
        Me.linea.VisibleIndex = 2
        '
        'ColCant
        '
        Me.ColCant.Caption = "Cant."
        Me.ColCant.FieldName = "poblacion"
        Me.ColCant.Name = "ColCant"
        Me.ColCant.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "poblacion", "Total de productos: {0: #,#0}")})
        Me.ColCant.Visible = True
        Me.ColCant.VisibleIndex = 3
        Me.ColCant.Width = 50
        '
        'std
        '
        Me.std.Caption = "STD"
        Me.std.DisplayFormat.FormatString = "#,0.##"
        Me.std.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.std.FieldName = "std"
        Me.std.Name = "std"
        Me.std.Visible = True
        Me.std.VisibleIndex = 4
        Me.std.Width = 50
        '
        'colMediana
        '
        Me.colMediana.Caption = "Mediana"
        Me.colMediana.DisplayFormat.FormatString = "#,0.##"
        Me.colMediana.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMediana.FieldName = "mediana"
        Me.colMediana.Name = "colMediana"
        Me.colMediana.Visible = True
        Me.colMediana.VisibleIndex = 5
        '
        'btnExportDet
        '
        Me.btnExportDet.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExportDet.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnExportDet.Appearance.Options.UseFont = True
        Me.btnExportDet.Image = My.Resources.Resources.excel_24
        Me.btnExportDet.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnExportDet.Location = New System.Drawing.Point(1553, 0)
        Me.btnExportDet.LookAndFeel.SkinName = "Blue"
        Me.btnExportDet.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnExportDet.Name = "btnExportDet"
        Me.btnExportDet.Size = New System.Drawing.Size(48, 34)
        Me.btnExportDet.TabIndex = 7
        '
        'gcDetalle
        '
        Me.gcDetalle.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcDetalle.Location = New System.Drawing.Point(0, 0)
        Me.gcDetalle.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.gcDetalle.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcDetalle.MainView = Me.gvDetalle
        Me.gcDetalle.MenuManager = Me.BarManager1
        Me.gcDetalle.Name = "gcDetalle"
        Me.gcDetalle.Size = New System.Drawing.Size(1547, 321)
        Me.gcDetalle.TabIndex = 2
        Me.gcDetalle.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvDetalle})
        '
        'gvDetalle
        '
        Me.gvDetalle.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvDetalle.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvDetalle.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvDetalle.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvDetalle.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.Item, Me.colCodigoProd, Me.colProducto, Me.colMinCosto, Me.colMaxCosto, Me.colCostomovimiento, Me.colCostoUnitKardex, Me.colcosto_promedio, Me.colHechoEn, Me.EsparaReprocesar, Me.colPVPPublico, Me.colMKP, Me.colAlmacen, Me.colIdAlmacen, Me.colStockfecha})
        Me.gvDetalle.GridControl = Me.gcDetalle
        Me.gvDetalle.Name = "gvDetalle"
        Me.gvDetalle.OptionsBehavior.Editable = False
        Me.gvDetalle.OptionsCustomization.AllowFilter = False
        Me.gvDetalle.OptionsCustomization.AllowSort = False
        Me.gvDetalle.OptionsMenu.EnableColumnMenu = False
        Me.gvDetalle.OptionsView.ColumnAutoWidth = False
        Me.gvDetalle.OptionsView.ShowAutoFilterRow = True
        Me.gvDetalle.OptionsView.ShowFooter = True
        Me.gvDetalle.OptionsView.ShowGroupPanel = False
        '
        'Item
        '
        Me.Item.Caption = "Item"
        Me.Item.FieldName = "item"
        Me.Item.Name = "Item"
        Me.Item.Visible = True
        Me.Item.VisibleIndex = 0
        '
        'colCodigoProd
        '
        Me.colCodigoProd.Caption = "Código Prod."
        Me.colCodigoProd.FieldName = "codigo_producto"
        Me.colCodigoProd.Name = "colCodigoProd"
        Me.colCodigoProd.OptionsColumn.AllowEdit = False
        Me.colCodigoProd.Visible = True
        Me.colCodigoProd.VisibleIndex = 1
        '
        'colProducto
        '
        Me.colProducto.Caption = "Producto"
        Me.colProducto.FieldName = "producto"
        Me.colProducto.Name = "colProducto"
        Me.colProducto.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "producto", "Total de registros: {0: #,#0}")})
        Me.colProducto.Visible = True
        Me.colProducto.VisibleIndex = 2
        '
        'colMinCosto
        '
        Me.colMinCosto.Caption = "Min. Costo OC  S/"
        Me.colMinCosto.DisplayFormat.FormatString = "#,0.00##"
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
        Me.colMaxCosto.DisplayFormat.FormatString = "#,0.00##"
        Me.colMaxCosto.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMaxCosto.FieldName = "max_costo_oc"
        Me.colMaxCosto.Name = "colMaxCosto"
        Me.colMaxCosto.OptionsColumn.AllowEdit = False
        Me.colMaxCosto.Visible = True
        Me.colMaxCosto.VisibleIndex = 4
        '
        'colCostomovimiento
        '
        Me.colCostomovimiento.Caption = "Costo Kardex. S/"
        Me.colCostomovimiento.DisplayFormat.FormatString = "#,0.00##"
        Me.colCostomovimiento.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCostomovimiento.FieldName = "costo_movimiento"
        Me.colCostomovimiento.Name = "colCostomovimiento"
        Me.colCostomovimiento.Visible = True
        Me.colCostomovimiento.VisibleIndex = 5
        '
        'colCostoUnitKardex
        '
        Me.colCostoUnitKardex.Caption = "Costo P.C.  S/"
        Me.colCostoUnitKardex.DisplayFormat.FormatString = "#,0.00##"
        Me.colCostoUnitKardex.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCostoUnitKardex.FieldName = "costo_pc"
        Me.colCostoUnitKardex.Name = "colCostoUnitKardex"
        Me.colCostoUnitKardex.Visible = True
        Me.colCostoUnitKardex.VisibleIndex = 7
        '
        'colcosto_promedio
        '
        Me.colcosto_promedio.Caption = "Costo Prom."
        Me.colcosto_promedio.DisplayFormat.FormatString = "#,0.##"
        Me.colcosto_promedio.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colcosto_promedio.FieldName = "costo_promedio"
        Me.colcosto_promedio.Name = "colcosto_promedio"
        Me.colcosto_promedio.Visible = True
        Me.colcosto_promedio.VisibleIndex = 6
        '
        'colHechoEn
        '
        Me.colHechoEn.Caption = "Hecho En"
        Me.colHechoEn.FieldName = "hecho_en"
        Me.colHechoEn.Name = "colHechoEn"
        Me.colHechoEn.Visible = True
        Me.colHechoEn.VisibleIndex = 8
        '
        'EsparaReprocesar
        '
        Me.EsparaReprocesar.Caption = "Reprocesar"
        Me.EsparaReprocesar.FieldName = "flag_Reprocesar"
        Me.EsparaReprocesar.Name = "EsparaReprocesar"
        Me.EsparaReprocesar.Visible = True
        Me.EsparaReprocesar.VisibleIndex = 9
        '
        'colPVPPublico
        '
        Me.colPVPPublico.Caption = "P.V. Público  S/"
        Me.colPVPPublico.FieldName = "pvp_publico"
        Me.colPVPPublico.Name = "colPVPPublico"
        Me.colPVPPublico.Visible = True
        Me.colPVPPublico.VisibleIndex = 10
        '
        'colMKP
        '
        Me.colMKP.Caption = "MKP"
        Me.colMKP.DisplayFormat.FormatString = "#,0.##"
        Me.colMKP.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMKP.FieldName = "mkp"
        Me.colMKP.Name = "colMKP"
        Me.colMKP.Visible = True
        Me.colMKP.VisibleIndex = 11
        '
        'colAlmacen
        '
        Me.colAlmacen.Caption = "Almacén"
        Me.colAlmacen.FieldName = "almacen"
        Me.colAlmacen.Name = "colAlmacen"
        Me.colAlmacen.Visible = True
        Me.colAlmacen.VisibleIndex = 12
        '
        'colIdAlmacen
        '
        Me.colIdAlmacen.Caption = "idalmacen"
        Me.colIdAlmacen.FieldName = "idalmacen"
        Me.colIdAlmacen.Name = "colIdAlmacen"
        '
        'colStockfecha
        '
        Me.colStockfecha.Caption = "Stock Fecha"
        Me.colStockfecha.DisplayFormat.FormatString = "#,0.##"
        Me.colStockfecha.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colStockfecha.FieldName = "stock_fecha"
        Me.colStockfecha.Name = "colStockfecha"
        Me.colStockfecha.Visible = True
        Me.colStockfecha.VisibleIndex = 13
        '
        'AuditoriaCosto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1604, 558)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "AuditoriaCosto"
        Me.Text = "Auditoria de Costos"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.chkIniciarProceso.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpMinutos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaFin.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaFin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.gcPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents hiloDatos As System.ComponentModel.BackgroundWorker
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents btnVerKardex As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnEditar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnAnular As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnEliminar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnExportar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnActualizar As DevExpress.XtraBars.BarLargeButtonItem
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
    Friend WithEvents colCostoUnitKardex As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents gcPrincipal As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvPrincipal As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents categoria As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents linea As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents std As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coef As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents marca As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnExportarDetalle As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents colMKP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlmacen As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIdAlmacen As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHechoEn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPVPPublico As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProducto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStockfecha As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents EsparaReprocesar As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents HiloDetalle As System.ComponentModel.BackgroundWorker
    Friend WithEvents TimerProceso As System.Windows.Forms.Timer
    Friend WithEvents SpMinutos As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents HiloAutomatico As System.ComponentModel.BackgroundWorker
    Friend WithEvents HiloAutomaticoDet As System.ComponentModel.BackgroundWorker
    Friend WithEvents chkIniciarProceso As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnVerEstadistica As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents colCostomovimiento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TimerDetalle As System.Windows.Forms.Timer
    Friend WithEvents lblProceso As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TimerDetalleAuto As System.Windows.Forms.Timer
    Friend WithEvents HiloEstadisticaCostoUnitario As System.ComponentModel.BackgroundWorker
    Friend WithEvents ColCant As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcosto_promedio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Item As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnExportarCab As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExportDet As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colMediana As DevExpress.XtraGrid.Columns.GridColumn
End Class
