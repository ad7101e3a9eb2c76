<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ContabilizarVentasCredito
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
        Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition2 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ContabilizarVentasCredito))
        Me.colCodigoEstado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPeriodo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkFlag = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.gcPrincipal = New DevExpress.XtraGrid.GridControl()
        Me.gvPrincipal = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkOK = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.hiloDatos = New System.ComponentModel.BackgroundWorker()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.bar = New DevExpress.XtraBars.Bar()
        Me.btnMarcaDesmarca = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnVerDocumento = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnAsientoCobranza = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnContabilizar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnExportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnActualizar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.beProgreso = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.chkNoContabilizados = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.cboMes = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.rgTipoCatabilizacion = New DevExpress.XtraEditors.RadioGroup()
        Me.lblProgreso = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.deFechaFin = New DevExpress.XtraEditors.DateEdit()
        Me.deFechaInicio = New DevExpress.XtraEditors.DateEdit()
        Me.btnBuscar = New DevExpress.XtraEditors.SimpleButton()
        Me.hiloContabilizar = New System.ComponentModel.BackgroundWorker()
        CType(Me.chkFlag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.chkNoContabilizados.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboMes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgTipoCatabilizacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaFin.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaFin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaInicio.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colCodigoEstado
        '
        Me.colCodigoEstado.Caption = "codigo_estado"
        Me.colCodigoEstado.FieldName = "codigo_estado"
        Me.colCodigoEstado.Name = "colCodigoEstado"
        Me.colCodigoEstado.OptionsColumn.AllowEdit = False
        '
        'colPeriodo
        '
        Me.colPeriodo.Caption = "Periodo Cerrado"
        Me.colPeriodo.ColumnEdit = Me.chkFlag
        Me.colPeriodo.FieldName = "flag_periodo_cerrado"
        Me.colPeriodo.Name = "colPeriodo"
        Me.colPeriodo.OptionsColumn.AllowEdit = False
        '
        'chkFlag
        '
        Me.chkFlag.AutoHeight = False
        Me.chkFlag.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.chkFlag.Name = "chkFlag"
        Me.chkFlag.ValueChecked = "S"
        Me.chkFlag.ValueUnchecked = "N"
        '
        'gcPrincipal
        '
        Me.gcPrincipal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcPrincipal.Location = New System.Drawing.Point(0, 49)
        Me.gcPrincipal.LookAndFeel.SkinName = "Blue"
        Me.gcPrincipal.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcPrincipal.MainView = Me.gvPrincipal
        Me.gcPrincipal.Name = "gcPrincipal"
        Me.gcPrincipal.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkOK, Me.chkFlag})
        Me.gcPrincipal.Size = New System.Drawing.Size(1110, 223)
        Me.gcPrincipal.TabIndex = 1
        Me.gcPrincipal.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvPrincipal})
        '
        'gvPrincipal
        '
        Me.gvPrincipal.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvPrincipal.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvPrincipal.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvPrincipal.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.gvPrincipal.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn17, Me.GridColumn18, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn16, Me.GridColumn9, Me.colCodigoEstado, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.colPeriodo, Me.GridColumn14, Me.GridColumn15})
        StyleFormatCondition1.Appearance.BackColor = System.Drawing.Color.Silver
        StyleFormatCondition1.Appearance.Options.UseBackColor = True
        StyleFormatCondition1.ApplyToRow = True
        StyleFormatCondition1.Column = Me.colCodigoEstado
        StyleFormatCondition1.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition1.Value1 = "05"
        StyleFormatCondition2.Appearance.BackColor = System.Drawing.Color.Red
        StyleFormatCondition2.Appearance.Options.UseBackColor = True
        StyleFormatCondition2.ApplyToRow = True
        StyleFormatCondition2.Column = Me.colPeriodo
        StyleFormatCondition2.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition2.Value1 = "S"
        Me.gvPrincipal.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition1, StyleFormatCondition2})
        Me.gvPrincipal.GridControl = Me.gcPrincipal
        Me.gvPrincipal.Name = "gvPrincipal"
        Me.gvPrincipal.OptionsCustomization.AllowFilter = False
        Me.gvPrincipal.OptionsView.ColumnAutoWidth = False
        Me.gvPrincipal.OptionsView.ShowAutoFilterRow = True
        Me.gvPrincipal.OptionsView.ShowFooter = True
        Me.gvPrincipal.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "idtransaccion"
        Me.GridColumn1.FieldName = "idtransaccion"
        Me.GridColumn1.Name = "GridColumn1"
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Nro Documento"
        Me.GridColumn2.FieldName = "doc"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "doc", "Total de registros: {0:0}")})
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Fecha Venta"
        Me.GridColumn17.FieldName = "fecha_venta"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 3
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Fecha Cobranza"
        Me.GridColumn18.FieldName = "fecha_cobranza"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 4
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Fecha Emisión"
        Me.GridColumn3.FieldName = "fecha_documento"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Moneda"
        Me.GridColumn4.FieldName = "mon"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 5
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GridColumn5.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn5.Caption = "Importe S/."
        Me.GridColumn5.DisplayFormat.FormatString = "#,#0.00"
        Me.GridColumn5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn5.FieldName = "importe_total_soles"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 7
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GridColumn6.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn6.Caption = "Importe US$"
        Me.GridColumn6.DisplayFormat.FormatString = "#,#0.00"
        Me.GridColumn6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn6.FieldName = "importe_total_dolares"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 8
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "-"
        Me.GridColumn7.ColumnEdit = Me.chkOK
        Me.GridColumn7.FieldName = "ok"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 0
        '
        'chkOK
        '
        Me.chkOK.AutoHeight = False
        Me.chkOK.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.chkOK.Name = "chkOK"
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Comprobante"
        Me.GridColumn8.FieldName = "comprobante"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowEdit = False
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Comprobante Cobranza"
        Me.GridColumn16.FieldName = "comprobante_cobranza"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.OptionsColumn.AllowEdit = False
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 9
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Estado"
        Me.GridColumn9.FieldName = "estado"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.AllowEdit = False
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Tipo Cambio"
        Me.GridColumn10.DisplayFormat.FormatString = "0.00##"
        Me.GridColumn10.FieldName = "tipo_cambio"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.AllowEdit = False
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 6
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Razon Social / Nombre"
        Me.GridColumn11.FieldName = "persona"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.OptionsColumn.AllowEdit = False
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 2
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Numero Indentidad"
        Me.GridColumn12.FieldName = "numero_identidad"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.OptionsColumn.AllowEdit = False
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Sucursal"
        Me.GridColumn13.FieldName = "sucursal"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.OptionsColumn.AllowEdit = False
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "GridColumn14"
        Me.GridColumn14.Name = "GridColumn14"
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Centro Costo"
        Me.GridColumn15.FieldName = "centro_costo"
        Me.GridColumn15.Name = "GridColumn15"
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.bar})
        Me.BarManager1.Controller = Me.BarAndDockingController1
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnExportar, Me.btnActualizar, Me.btnSalir, Me.beProgreso, Me.btnContabilizar, Me.btnMarcaDesmarca, Me.btnVerDocumento, Me.btnAsientoCobranza})
        Me.BarManager1.MaxItemId = 15
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMarqueeProgressBar1})
        Me.BarManager1.StatusBar = Me.bar
        '
        'bar
        '
        Me.bar.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.bar.Appearance.Options.UseFont = True
        Me.bar.BarName = "Status bar"
        Me.bar.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.bar.DockCol = 0
        Me.bar.DockRow = 0
        Me.bar.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.bar.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnMarcaDesmarca, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnVerDocumento, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAsientoCobranza, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnContabilizar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnActualizar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.beProgreso), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.bar.OptionsBar.AllowQuickCustomization = False
        Me.bar.OptionsBar.DrawDragBorder = False
        Me.bar.OptionsBar.UseWholeRow = True
        Me.bar.Text = "Status bar"
        '
        'btnMarcaDesmarca
        '
        Me.btnMarcaDesmarca.Caption = "Marcar Todo"
        Me.btnMarcaDesmarca.Id = 10
        Me.btnMarcaDesmarca.Name = "btnMarcaDesmarca"
        '
        'btnVerDocumento
        '
        Me.btnVerDocumento.Caption = "Ver Documento"
        Me.btnVerDocumento.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnVerDocumento.Id = 11
        Me.btnVerDocumento.LargeGlyph = CType(resources.GetObject("btnVerDocumento.LargeGlyph"), System.Drawing.Image)
        Me.btnVerDocumento.Name = "btnVerDocumento"
        '
        'btnAsientoCobranza
        '
        Me.btnAsientoCobranza.Caption = "Ver Asiento Cobranza"
        Me.btnAsientoCobranza.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnAsientoCobranza.Id = 14
        Me.btnAsientoCobranza.LargeGlyph = CType(resources.GetObject("btnAsientoCobranza.LargeGlyph"), System.Drawing.Image)
        Me.btnAsientoCobranza.Name = "btnAsientoCobranza"
        '
        'btnContabilizar
        '
        Me.btnContabilizar.Caption = "Contabilizar"
        Me.btnContabilizar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnContabilizar.Id = 9
        Me.btnContabilizar.LargeGlyph = CType(resources.GetObject("btnContabilizar.LargeGlyph"), System.Drawing.Image)
        Me.btnContabilizar.Name = "btnContabilizar"
        '
        'btnExportar
        '
        Me.btnExportar.Caption = "Exportar [F4]"
        Me.btnExportar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnExportar.Id = 4
        Me.btnExportar.LargeGlyph = CType(resources.GetObject("btnExportar.LargeGlyph"), System.Drawing.Image)
        Me.btnExportar.Name = "btnExportar"
        '
        'btnActualizar
        '
        Me.btnActualizar.Caption = "Actualizar [F5]"
        Me.btnActualizar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnActualizar.Id = 5
        Me.btnActualizar.LargeGlyph = CType(resources.GetObject("btnActualizar.LargeGlyph"), System.Drawing.Image)
        Me.btnActualizar.Name = "btnActualizar"
        '
        'beProgreso
        '
        Me.beProgreso.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Far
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
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Far
        Me.btnSalir.Caption = "Salir"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnSalir.Id = 7
        Me.btnSalir.LargeGlyph = CType(resources.GetObject("btnSalir.LargeGlyph"), System.Drawing.Image)
        Me.btnSalir.Name = "btnSalir"
        '
        'BarAndDockingController1
        '
        Me.BarAndDockingController1.LookAndFeel.SkinName = "Blue"
        Me.BarAndDockingController1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BarAndDockingController1.PropertiesBar.AllowLinkLighting = False
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(1110, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 272)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1110, 33)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 272)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1110, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 272)
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl1.Controls.Add(Me.chkNoContabilizados)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.cboMes)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.rgTipoCatabilizacion)
        Me.GroupControl1.Controls.Add(Me.lblProgreso)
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
        Me.GroupControl1.Size = New System.Drawing.Size(1112, 49)
        Me.GroupControl1.TabIndex = 8
        '
        'chkNoContabilizados
        '
        Me.chkNoContabilizados.Location = New System.Drawing.Point(324, 14)
        Me.chkNoContabilizados.MenuManager = Me.BarManager1
        Me.chkNoContabilizados.Name = "chkNoContabilizados"
        Me.chkNoContabilizados.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkNoContabilizados.Properties.Appearance.Options.UseFont = True
        Me.chkNoContabilizados.Properties.Caption = "No contabilizados"
        Me.chkNoContabilizados.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkNoContabilizados.Size = New System.Drawing.Size(195, 22)
        Me.chkNoContabilizados.TabIndex = 236
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(-81, 49)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(66, 13)
        Me.LabelControl3.TabIndex = 235
        Me.LabelControl3.Text = "LabelControl3"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Location = New System.Drawing.Point(576, 18)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(29, 15)
        Me.LabelControl2.TabIndex = 234
        Me.LabelControl2.Text = "Mes :"
        Me.LabelControl2.Visible = False
        '
        'cboMes
        '
        Me.cboMes.Location = New System.Drawing.Point(610, 16)
        Me.cboMes.MenuManager = Me.BarManager1
        Me.cboMes.Name = "cboMes"
        Me.cboMes.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboMes.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idmes", "idmes", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("mes", "mes")})
        Me.cboMes.Properties.NullText = ""
        Me.cboMes.Properties.ShowFooter = False
        Me.cboMes.Properties.ShowHeader = False
        Me.cboMes.Properties.ShowLines = False
        Me.cboMes.Size = New System.Drawing.Size(100, 20)
        Me.cboMes.TabIndex = 233
        Me.cboMes.Visible = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(761, 21)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(66, 15)
        Me.LabelControl1.TabIndex = 232
        Me.LabelControl1.Text = "Ventas Por :"
        Me.LabelControl1.Visible = False
        '
        'rgTipoCatabilizacion
        '
        Me.rgTipoCatabilizacion.EditValue = "D"
        Me.rgTipoCatabilizacion.Location = New System.Drawing.Point(832, 18)
        Me.rgTipoCatabilizacion.MenuManager = Me.BarManager1
        Me.rgTipoCatabilizacion.Name = "rgTipoCatabilizacion"
        Me.rgTipoCatabilizacion.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgTipoCatabilizacion.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.rgTipoCatabilizacion.Properties.Appearance.Options.UseBackColor = True
        Me.rgTipoCatabilizacion.Properties.Appearance.Options.UseFont = True
        Me.rgTipoCatabilizacion.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgTipoCatabilizacion.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("D", "Documento"), New DevExpress.XtraEditors.Controls.RadioGroupItem("M", "Mensual", False)})
        Me.rgTipoCatabilizacion.Properties.LookAndFeel.SkinName = "Black"
        Me.rgTipoCatabilizacion.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.rgTipoCatabilizacion.Size = New System.Drawing.Size(209, 21)
        Me.rgTipoCatabilizacion.TabIndex = 231
        Me.rgTipoCatabilizacion.Visible = False
        '
        'lblProgreso
        '
        Me.lblProgreso.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.lblProgreso.Location = New System.Drawing.Point(1029, 177)
        Me.lblProgreso.Name = "lblProgreso"
        Me.lblProgreso.Size = New System.Drawing.Size(37, 14)
        Me.lblProgreso.TabIndex = 230
        Me.lblProgreso.Text = "100 %"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Location = New System.Drawing.Point(153, 15)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(16, 15)
        Me.LabelControl6.TabIndex = 229
        Me.LabelControl6.Text = "Al :"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Location = New System.Drawing.Point(19, 14)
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
        Me.deFechaFin.Location = New System.Drawing.Point(173, 12)
        Me.deFechaFin.Margin = New System.Windows.Forms.Padding(2)
        Me.deFechaFin.Name = "deFechaFin"
        Me.deFechaFin.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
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
        Me.deFechaFin.Properties.LookAndFeel.SkinName = "Blue"
        Me.deFechaFin.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deFechaFin.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.deFechaFin.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[False]
        Me.deFechaFin.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFechaFin.Size = New System.Drawing.Size(90, 21)
        Me.deFechaFin.TabIndex = 2
        '
        'deFechaInicio
        '
        Me.deFechaInicio.EditValue = Nothing
        Me.deFechaInicio.EnterMoveNextControl = True
        Me.deFechaInicio.Location = New System.Drawing.Point(48, 11)
        Me.deFechaInicio.Margin = New System.Windows.Forms.Padding(2)
        Me.deFechaInicio.Name = "deFechaInicio"
        Me.deFechaInicio.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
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
        Me.deFechaInicio.Properties.LookAndFeel.SkinName = "Blue"
        Me.deFechaInicio.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deFechaInicio.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.deFechaInicio.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[False]
        Me.deFechaInicio.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFechaInicio.Size = New System.Drawing.Size(90, 21)
        Me.deFechaInicio.TabIndex = 1
        '
        'btnBuscar
        '
        Me.btnBuscar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnBuscar.Appearance.Options.UseFont = True
        Me.btnBuscar.Image = CType(resources.GetObject("btnBuscar.Image"), System.Drawing.Image)
        Me.btnBuscar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.btnBuscar.Location = New System.Drawing.Point(268, 8)
        Me.btnBuscar.LookAndFeel.SkinName = "Blue"
        Me.btnBuscar.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(33, 30)
        Me.btnBuscar.TabIndex = 3
        '
        'ContabilizarVentasCredito
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1110, 305)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.gcPrincipal)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "ContabilizarVentasCredito"
        Me.Text = "Contabilizar Ventas Crédito"
        CType(Me.chkFlag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.chkNoContabilizados.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboMes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgTipoCatabilizacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaFin.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaFin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaInicio.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gcPrincipal As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvPrincipal As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents hiloDatos As System.ComponentModel.BackgroundWorker
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents bar As DevExpress.XtraBars.Bar
    Friend WithEvents btnExportar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnActualizar As DevExpress.XtraBars.BarLargeButtonItem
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
    Friend WithEvents lblProgreso As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents rgTipoCatabilizacion As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents cboMes As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkOK As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents btnContabilizar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents hiloContabilizar As System.ComponentModel.BackgroundWorker
    Friend WithEvents btnMarcaDesmarca As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnVerDocumento As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCodigoEstado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkNoContabilizados As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPeriodo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkFlag As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents btnAsientoCobranza As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
End Class
