<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Man_Incidente_Ticket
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Man_Incidente_Ticket))
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Me.ESTADO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnNuevo = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnEditar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnExportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnActualizar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.gcPrincipal = New DevExpress.XtraGrid.GridControl()
        Me.gvPrincipal = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.FECHA_EMISION = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LOCALIZACIONGRUPO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LOCALIZACIONZONA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LOCALIZACIONSUCURSAL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.TIPO_INCIDENTE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DESCRIPCION_EMISION = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.EMPRESA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Desc_Estado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.TICKET = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Desc_Aceptacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Desc_Atencion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Fecha_Fin_Tecnico = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Fecha_Estimada_Fin = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Fecha_Aceptacion_Solicitud = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Empleado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkEstado = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.chkFlag = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnNuevoo = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnEditarr = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnAnular = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnAprobTecnico = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnConformidad = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnAuditoria = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnUpdate = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.beProgreso = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.btnSalirr = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl1 = New DevExpress.XtraBars.BarDockControl()
        Me.btnEliminar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarLargeButtonItem1 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.dateHasta = New DevExpress.XtraEditors.DateEdit()
        Me.dateDesde = New DevExpress.XtraEditors.DateEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btnBuscar = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        CType(Me.gcPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEstado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFlag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateHasta.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateHasta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateDesde.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateDesde.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ESTADO
        '
        Me.ESTADO.Caption = "GridColumn1"
        Me.ESTADO.FieldName = "ESTADO"
        Me.ESTADO.Name = "ESTADO"
        '
        'btnNuevo
        '
        Me.btnNuevo.Caption = "Nuevo [F1]"
        Me.btnNuevo.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnNuevo.Id = 79
        Me.btnNuevo.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnNuevo.ItemAppearance.Normal.Options.UseFont = True
        Me.btnNuevo.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F1)
        Me.btnNuevo.LargeGlyph = CType(resources.GetObject("btnNuevo.LargeGlyph"), System.Drawing.Image)
        Me.btnNuevo.Name = "btnNuevo"
        '
        'btnEditar
        '
        Me.btnEditar.Caption = "Editar [F2]"
        Me.btnEditar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnEditar.Id = 81
        Me.btnEditar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEditar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnEditar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F2)
        Me.btnEditar.LargeGlyph = CType(resources.GetObject("btnEditar.LargeGlyph"), System.Drawing.Image)
        Me.btnEditar.Name = "btnEditar"
        '
        'btnExportar
        '
        Me.btnExportar.Caption = "Exportar [F4]"
        Me.btnExportar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnExportar.Id = 76
        Me.btnExportar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnExportar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnExportar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F4)
        Me.btnExportar.LargeGlyph = CType(resources.GetObject("btnExportar.LargeGlyph"), System.Drawing.Image)
        Me.btnExportar.Name = "btnExportar"
        '
        'btnActualizar
        '
        Me.btnActualizar.Caption = "Actualizar [F5]"
        Me.btnActualizar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnActualizar.Id = 83
        Me.btnActualizar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnActualizar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnActualizar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.btnActualizar.LargeGlyph = CType(resources.GetObject("btnActualizar.LargeGlyph"), System.Drawing.Image)
        Me.btnActualizar.Name = "btnActualizar"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnSalir.Caption = "Salir [ESC]"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnSalir.Id = 74
        Me.btnSalir.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalir.ItemAppearance.Normal.Options.UseFont = True
        Me.btnSalir.LargeGlyph = CType(resources.GetObject("btnSalir.LargeGlyph"), System.Drawing.Image)
        Me.btnSalir.Name = "btnSalir"
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(980, 0)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 343)
        '
        'gcPrincipal
        '
        Me.gcPrincipal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcPrincipal.Location = New System.Drawing.Point(2, 2)
        Me.gcPrincipal.LookAndFeel.SkinName = "Blue"
        Me.gcPrincipal.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcPrincipal.MainView = Me.gvPrincipal
        Me.gcPrincipal.Name = "gcPrincipal"
        Me.gcPrincipal.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkEstado, Me.chkFlag})
        Me.gcPrincipal.Size = New System.Drawing.Size(976, 309)
        Me.gcPrincipal.TabIndex = 4
        Me.gcPrincipal.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvPrincipal})
        '
        'gvPrincipal
        '
        Me.gvPrincipal.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvPrincipal.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvPrincipal.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvPrincipal.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvPrincipal.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.FECHA_EMISION, Me.GridColumn3, Me.LOCALIZACIONGRUPO, Me.LOCALIZACIONZONA, Me.LOCALIZACIONSUCURSAL, Me.TIPO_INCIDENTE, Me.DESCRIPCION_EMISION, Me.EMPRESA, Me.ESTADO, Me.Desc_Estado, Me.TICKET, Me.Desc_Aceptacion, Me.Desc_Atencion, Me.Fecha_Fin_Tecnico, Me.Fecha_Estimada_Fin, Me.Fecha_Aceptacion_Solicitud, Me.Empleado})
        GridFormatRule1.ApplyToRow = True
        GridFormatRule1.Column = Me.ESTADO
        GridFormatRule1.Name = "Color_Estado"
        FormatConditionRuleValue1.Appearance.BackColor = System.Drawing.Color.Silver
        FormatConditionRuleValue1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Strikeout)
        FormatConditionRuleValue1.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue1.Appearance.Options.UseFont = True
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue1.Value1 = "05"
        GridFormatRule1.Rule = FormatConditionRuleValue1
        Me.gvPrincipal.FormatRules.Add(GridFormatRule1)
        Me.gvPrincipal.GridControl = Me.gcPrincipal
        Me.gvPrincipal.Name = "gvPrincipal"
        Me.gvPrincipal.OptionsBehavior.Editable = False
        Me.gvPrincipal.OptionsCustomization.AllowFilter = False
        Me.gvPrincipal.OptionsMenu.EnableColumnMenu = False
        Me.gvPrincipal.OptionsMenu.EnableFooterMenu = False
        Me.gvPrincipal.OptionsMenu.EnableGroupPanelMenu = False
        Me.gvPrincipal.OptionsView.ColumnAutoWidth = False
        Me.gvPrincipal.OptionsView.ShowAutoFilterRow = True
        Me.gvPrincipal.OptionsView.ShowGroupPanel = False
        '
        'FECHA_EMISION
        '
        Me.FECHA_EMISION.Caption = "Fecha Emision"
        Me.FECHA_EMISION.FieldName = "FECHA_EMISION"
        Me.FECHA_EMISION.Name = "FECHA_EMISION"
        Me.FECHA_EMISION.Visible = True
        Me.FECHA_EMISION.VisibleIndex = 7
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "idliquidacion"
        Me.GridColumn3.FieldName = "idliquidacion"
        Me.GridColumn3.Name = "GridColumn3"
        '
        'LOCALIZACIONGRUPO
        '
        Me.LOCALIZACIONGRUPO.Caption = "Grupo"
        Me.LOCALIZACIONGRUPO.FieldName = "GRUPO"
        Me.LOCALIZACIONGRUPO.Name = "LOCALIZACIONGRUPO"
        Me.LOCALIZACIONGRUPO.Visible = True
        Me.LOCALIZACIONGRUPO.VisibleIndex = 0
        '
        'LOCALIZACIONZONA
        '
        Me.LOCALIZACIONZONA.Caption = "Zona"
        Me.LOCALIZACIONZONA.FieldName = "ZONA"
        Me.LOCALIZACIONZONA.Name = "LOCALIZACIONZONA"
        Me.LOCALIZACIONZONA.Visible = True
        Me.LOCALIZACIONZONA.VisibleIndex = 1
        '
        'LOCALIZACIONSUCURSAL
        '
        Me.LOCALIZACIONSUCURSAL.Caption = "Sucursal"
        Me.LOCALIZACIONSUCURSAL.FieldName = "SUCURSAL"
        Me.LOCALIZACIONSUCURSAL.Name = "LOCALIZACIONSUCURSAL"
        Me.LOCALIZACIONSUCURSAL.Visible = True
        Me.LOCALIZACIONSUCURSAL.VisibleIndex = 2
        '
        'TIPO_INCIDENTE
        '
        Me.TIPO_INCIDENTE.Caption = "Tipo Incidente"
        Me.TIPO_INCIDENTE.FieldName = "TIPO_INCIDENTE"
        Me.TIPO_INCIDENTE.Name = "TIPO_INCIDENTE"
        Me.TIPO_INCIDENTE.Visible = True
        Me.TIPO_INCIDENTE.VisibleIndex = 5
        '
        'DESCRIPCION_EMISION
        '
        Me.DESCRIPCION_EMISION.Caption = "Descripcion Emision"
        Me.DESCRIPCION_EMISION.FieldName = "DESCRIPCION_FECHA_EMISION"
        Me.DESCRIPCION_EMISION.Name = "DESCRIPCION_EMISION"
        Me.DESCRIPCION_EMISION.Visible = True
        Me.DESCRIPCION_EMISION.VisibleIndex = 11
        Me.DESCRIPCION_EMISION.Width = 138
        '
        'EMPRESA
        '
        Me.EMPRESA.Caption = "Empresa"
        Me.EMPRESA.FieldName = "EMPRESA"
        Me.EMPRESA.Name = "EMPRESA"
        Me.EMPRESA.Visible = True
        Me.EMPRESA.VisibleIndex = 14
        '
        'Desc_Estado
        '
        Me.Desc_Estado.Caption = "Estado"
        Me.Desc_Estado.FieldName = "TIPO_ESTADO"
        Me.Desc_Estado.Name = "Desc_Estado"
        Me.Desc_Estado.Visible = True
        Me.Desc_Estado.VisibleIndex = 6
        '
        'TICKET
        '
        Me.TICKET.Caption = "Ticket"
        Me.TICKET.FieldName = "TICKET"
        Me.TICKET.Name = "TICKET"
        Me.TICKET.Visible = True
        Me.TICKET.VisibleIndex = 4
        '
        'Desc_Aceptacion
        '
        Me.Desc_Aceptacion.Caption = "Descripción Aceptación"
        Me.Desc_Aceptacion.FieldName = "DESCRIPCION_ACEPTACION_SOLIC"
        Me.Desc_Aceptacion.Name = "Desc_Aceptacion"
        Me.Desc_Aceptacion.Visible = True
        Me.Desc_Aceptacion.VisibleIndex = 13
        '
        'Desc_Atencion
        '
        Me.Desc_Atencion.Caption = "Descripción Atención"
        Me.Desc_Atencion.FieldName = "DESCRIPCION_FIN_TECNICO"
        Me.Desc_Atencion.Name = "Desc_Atencion"
        Me.Desc_Atencion.Visible = True
        Me.Desc_Atencion.VisibleIndex = 12
        '
        'Fecha_Fin_Tecnico
        '
        Me.Fecha_Fin_Tecnico.Caption = "Fecha Fin Tecnico"
        Me.Fecha_Fin_Tecnico.FieldName = "FECHA_FIN_TECNICO"
        Me.Fecha_Fin_Tecnico.Name = "Fecha_Fin_Tecnico"
        Me.Fecha_Fin_Tecnico.Visible = True
        Me.Fecha_Fin_Tecnico.VisibleIndex = 9
        '
        'Fecha_Estimada_Fin
        '
        Me.Fecha_Estimada_Fin.Caption = "Fecha Fin Estimada"
        Me.Fecha_Estimada_Fin.FieldName = "FECHA_ESTIMADA_FIN"
        Me.Fecha_Estimada_Fin.Name = "Fecha_Estimada_Fin"
        Me.Fecha_Estimada_Fin.Visible = True
        Me.Fecha_Estimada_Fin.VisibleIndex = 8
        '
        'Fecha_Aceptacion_Solicitud
        '
        Me.Fecha_Aceptacion_Solicitud.Caption = "Fecha Conformidad"
        Me.Fecha_Aceptacion_Solicitud.FieldName = "FECHA_ACEPTACION_SOLIC"
        Me.Fecha_Aceptacion_Solicitud.Name = "Fecha_Aceptacion_Solicitud"
        Me.Fecha_Aceptacion_Solicitud.UnboundType = DevExpress.Data.UnboundColumnType.DateTime
        Me.Fecha_Aceptacion_Solicitud.Visible = True
        Me.Fecha_Aceptacion_Solicitud.VisibleIndex = 10
        '
        'Empleado
        '
        Me.Empleado.Caption = "Reportado Por"
        Me.Empleado.FieldName = "EMPLEADO"
        Me.Empleado.Name = "Empleado"
        Me.Empleado.Visible = True
        Me.Empleado.VisibleIndex = 3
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
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar3})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.BarDockControl1)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnNuevoo, Me.btnEditarr, Me.btnAnular, Me.btnEliminar, Me.btnAprobTecnico, Me.btnConformidad, Me.btnAuditoria, Me.btnSalirr, Me.beProgreso, Me.BarLargeButtonItem1, Me.btnUpdate, Me.btnExportar})
        Me.BarManager1.MaxItemId = 15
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
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnNuevoo), New DevExpress.XtraBars.LinkPersistInfo(Me.btnEditarr, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAnular, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAprobTecnico, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnConformidad, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAuditoria, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnUpdate), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportar), New DevExpress.XtraBars.LinkPersistInfo(Me.beProgreso), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalirr)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnNuevoo
        '
        Me.btnNuevoo.Caption = "Nuevo [F1]"
        Me.btnNuevoo.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnNuevoo.Id = 0
        Me.btnNuevoo.LargeGlyph = Global.Mantenimientos.Win.My.Resources.Resources.add3
        Me.btnNuevoo.Name = "btnNuevoo"
        '
        'btnEditarr
        '
        Me.btnEditarr.Caption = "Editar [F2]"
        Me.btnEditarr.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnEditarr.Id = 1
        Me.btnEditarr.LargeGlyph = Global.Mantenimientos.Win.My.Resources.Resources.edit
        Me.btnEditarr.Name = "btnEditarr"
        '
        'btnAnular
        '
        Me.btnAnular.Caption = "Anular [F3]"
        Me.btnAnular.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnAnular.Id = 2
        Me.btnAnular.LargeGlyph = Global.Mantenimientos.Win.My.Resources.Resources.block2
        Me.btnAnular.Name = "btnAnular"
        '
        'btnAprobTecnico
        '
        Me.btnAprobTecnico.Caption = "Aprob Técnico"
        Me.btnAprobTecnico.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnAprobTecnico.Id = 4
        Me.btnAprobTecnico.LargeGlyph = Global.Mantenimientos.Win.My.Resources.Resources.accept1
        Me.btnAprobTecnico.Name = "btnAprobTecnico"
        '
        'btnConformidad
        '
        Me.btnConformidad.Caption = "Conformidad"
        Me.btnConformidad.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnConformidad.Id = 5
        Me.btnConformidad.LargeGlyph = Global.Mantenimientos.Win.My.Resources.Resources.phone_book_edit
        Me.btnConformidad.Name = "btnConformidad"
        '
        'btnAuditoria
        '
        Me.btnAuditoria.Caption = "Auditoria"
        Me.btnAuditoria.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnAuditoria.Id = 6
        Me.btnAuditoria.LargeGlyph = Global.Mantenimientos.Win.My.Resources.Resources.database_lock
        Me.btnAuditoria.Name = "btnAuditoria"
        Me.btnAuditoria.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnUpdate
        '
        Me.btnUpdate.Caption = "Actualizar [F5]"
        Me.btnUpdate.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnUpdate.Id = 12
        Me.btnUpdate.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.btnUpdate.LargeGlyph = Global.Mantenimientos.Win.My.Resources.Resources.refresh
        Me.btnUpdate.Name = "btnUpdate"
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
        'btnSalirr
        '
        Me.btnSalirr.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnSalirr.Caption = "Salir"
        Me.btnSalirr.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnSalirr.Id = 7
        Me.btnSalirr.LargeGlyph = Global.Mantenimientos.Win.My.Resources.Resources._next
        Me.btnSalirr.Name = "btnSalirr"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(980, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 343)
        Me.barDockControlBottom.Size = New System.Drawing.Size(980, 35)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 343)
        '
        'BarDockControl1
        '
        Me.BarDockControl1.CausesValidation = False
        Me.BarDockControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl1.Location = New System.Drawing.Point(980, 0)
        Me.BarDockControl1.Size = New System.Drawing.Size(0, 343)
        '
        'btnEliminar
        '
        Me.btnEliminar.Caption = "Eliminar"
        Me.btnEliminar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnEliminar.Id = 3
        Me.btnEliminar.LargeGlyph = Global.Mantenimientos.Win.My.Resources.Resources.delete1
        Me.btnEliminar.Name = "btnEliminar"
        '
        'BarLargeButtonItem1
        '
        Me.BarLargeButtonItem1.Caption = "Actualizar"
        Me.BarLargeButtonItem1.Id = 11
        Me.BarLargeButtonItem1.Name = "BarLargeButtonItem1"
        '
        'BarAndDockingController1
        '
        Me.BarAndDockingController1.LookAndFeel.SkinName = "Blue"
        Me.BarAndDockingController1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BarAndDockingController1.PropertiesBar.AllowLinkLighting = False
        Me.BarAndDockingController1.PropertiesBar.DefaultGlyphSize = New System.Drawing.Size(16, 16)
        Me.BarAndDockingController1.PropertiesBar.DefaultLargeGlyphSize = New System.Drawing.Size(32, 32)
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 10)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl1.TabIndex = 10
        Me.LabelControl1.Text = "Desde :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(238, 10)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(35, 13)
        Me.LabelControl2.TabIndex = 11
        Me.LabelControl2.Text = "Hasta :"
        '
        'dateHasta
        '
        Me.dateHasta.EditValue = Nothing
        Me.dateHasta.Location = New System.Drawing.Point(279, 7)
        Me.dateHasta.MenuManager = Me.BarManager1
        Me.dateHasta.Name = "dateHasta"
        Me.dateHasta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateHasta.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateHasta.Size = New System.Drawing.Size(151, 20)
        Me.dateHasta.TabIndex = 12
        '
        'dateDesde
        '
        Me.dateDesde.EditValue = Nothing
        Me.dateDesde.Location = New System.Drawing.Point(55, 7)
        Me.dateDesde.MenuManager = Me.BarManager1
        Me.dateDesde.Name = "dateDesde"
        Me.dateDesde.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateDesde.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateDesde.Size = New System.Drawing.Size(151, 20)
        Me.dateDesde.TabIndex = 13
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.btnBuscar)
        Me.PanelControl1.Controls.Add(Me.dateHasta)
        Me.PanelControl1.Controls.Add(Me.dateDesde)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(980, 30)
        Me.PanelControl1.TabIndex = 19
        '
        'btnBuscar
        '
        Me.btnBuscar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnBuscar.Appearance.Options.UseFont = True
        Me.btnBuscar.Image = CType(resources.GetObject("btnBuscar.Image"), System.Drawing.Image)
        Me.btnBuscar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnBuscar.Location = New System.Drawing.Point(436, 7)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(26, 20)
        Me.btnBuscar.TabIndex = 14
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.gcPrincipal)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 30)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(980, 313)
        Me.PanelControl2.TabIndex = 20
        '
        'Man_Incidente_Ticket
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(980, 378)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.BarDockControl1)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Man_Incidente_Ticket"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Incidente Ticket"
        CType(Me.gcPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEstado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFlag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateHasta.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateHasta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateDesde.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateDesde.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnNuevo As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnEditar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnExportar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnActualizar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents gcPrincipal As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvPrincipal As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents FECHA_EMISION As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkEstado As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LOCALIZACIONGRUPO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LOCALIZACIONZONA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LOCALIZACIONSUCURSAL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TIPO_INCIDENTE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkFlag As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents btnNuevoo As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnEditarr As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnAnular As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnEliminar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnAprobTecnico As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnConformidad As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnAuditoria As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents beProgreso As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents btnSalirr As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl1 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents DESCRIPCION_EMISION As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents EMPRESA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents dateHasta As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dateDesde As DevExpress.XtraEditors.DateEdit
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ESTADO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnBuscar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BarLargeButtonItem1 As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnUpdate As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents Desc_Estado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TICKET As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Desc_Aceptacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Desc_Atencion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Fecha_Fin_Tecnico As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Fecha_Estimada_Fin As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Fecha_Aceptacion_Solicitud As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Empleado As DevExpress.XtraGrid.Columns.GridColumn
End Class
