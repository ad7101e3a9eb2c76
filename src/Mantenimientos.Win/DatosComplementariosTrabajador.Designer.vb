<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DatosComplementariosTrabajador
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
        Me.btnNuevo = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnEditarr = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnAuditoria = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.beProgreso = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.btnSalirr = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnExportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl1 = New DevExpress.XtraBars.BarDockControl()
        Me.btnNuevoo = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnAnular = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnEliminar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnAprobTecnico = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnConformidad = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.gcPrincipal = New DevExpress.XtraGrid.GridControl()
        Me.gvPrincipal = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.column5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.column1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.column2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.column3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.column4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.column7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Division = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.column8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.column9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.column11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.column12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.column13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.column14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.column18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Gerencia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.column6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.column10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.column15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.column16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.column17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.column19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkEstado = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.chkFlag = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btnBuscar = New DevExpress.XtraEditors.SimpleButton()
        Me.cbEmpresa = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.dateHasta = New DevExpress.XtraEditors.DateEdit()
        Me.dateDesde = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEstado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFlag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.cbEmpresa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateHasta.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateHasta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateDesde.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateDesde.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar3})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.BarDockControl1)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnNuevoo, Me.btnEditarr, Me.btnAnular, Me.btnEliminar, Me.btnAprobTecnico, Me.btnConformidad, Me.btnAuditoria, Me.btnSalirr, Me.beProgreso, Me.btnExportar, Me.btnNuevo})
        Me.BarManager1.MaxItemId = 14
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
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnNuevo, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnEditarr), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAuditoria, True), New DevExpress.XtraBars.LinkPersistInfo(Me.beProgreso), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalirr), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportar, True)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnNuevo
        '
        Me.btnNuevo.Caption = "Nuevo [F1]"
        Me.btnNuevo.Id = 13
        Me.btnNuevo.Name = "btnNuevo"
        Me.btnNuevo.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnEditarr
        '
        Me.btnEditarr.Caption = "Editar [F2]"
        Me.btnEditarr.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnEditarr.Id = 1
        Me.btnEditarr.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F2)
        Me.btnEditarr.LargeGlyph = My.Resources.Resources.edit
        Me.btnEditarr.Name = "btnEditarr"
        '
        'btnAuditoria
        '
        Me.btnAuditoria.Caption = "Auditoria"
        Me.btnAuditoria.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnAuditoria.Id = 6
        Me.btnAuditoria.LargeGlyph = My.Resources.Resources.database_lock
        Me.btnAuditoria.Name = "btnAuditoria"
        Me.btnAuditoria.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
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
        Me.btnSalirr.LargeGlyph = My.Resources.Resources._next
        Me.btnSalirr.Name = "btnSalirr"
        '
        'btnExportar
        '
        Me.btnExportar.Caption = "Exportar [F4]"
        Me.btnExportar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnExportar.Id = 12
        Me.btnExportar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F4)
        Me.btnExportar.LargeGlyph = My.Resources.Resources.excel_24
        Me.btnExportar.Name = "btnExportar"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlTop.Size = New System.Drawing.Size(1608, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 537)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1608, 41)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 537)
        '
        'BarDockControl1
        '
        Me.BarDockControl1.CausesValidation = False
        Me.BarDockControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl1.Location = New System.Drawing.Point(1608, 0)
        Me.BarDockControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BarDockControl1.Size = New System.Drawing.Size(0, 537)
        '
        'btnNuevoo
        '
        Me.btnNuevoo.Caption = "Nuevo [F1]"
        Me.btnNuevoo.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnNuevoo.Id = 0
        Me.btnNuevoo.LargeGlyph = My.Resources.Resources.add3
        Me.btnNuevoo.Name = "btnNuevoo"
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
        Me.btnEliminar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnAprobTecnico
        '
        Me.btnAprobTecnico.Caption = "Aprob Técnico"
        Me.btnAprobTecnico.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnAprobTecnico.Id = 4
        Me.btnAprobTecnico.LargeGlyph = My.Resources.Resources.accept1
        Me.btnAprobTecnico.Name = "btnAprobTecnico"
        '
        'btnConformidad
        '
        Me.btnConformidad.Caption = "Conformidad"
        Me.btnConformidad.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnConformidad.Id = 5
        Me.btnConformidad.LargeGlyph = My.Resources.Resources.phone_book_edit
        Me.btnConformidad.Name = "btnConformidad"
        '
        'BarAndDockingController1
        '
        Me.BarAndDockingController1.LookAndFeel.SkinName = "Blue"
        Me.BarAndDockingController1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BarAndDockingController1.PropertiesBar.AllowLinkLighting = False
        Me.BarAndDockingController1.PropertiesBar.DefaultGlyphSize = New System.Drawing.Size(16, 16)
        Me.BarAndDockingController1.PropertiesBar.DefaultLargeGlyphSize = New System.Drawing.Size(32, 32)
        '
        'gcPrincipal
        '
        Me.gcPrincipal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcPrincipal.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcPrincipal.Location = New System.Drawing.Point(0, 37)
        Me.gcPrincipal.LookAndFeel.SkinName = "Blue"
        Me.gcPrincipal.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcPrincipal.MainView = Me.gvPrincipal
        Me.gcPrincipal.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcPrincipal.Name = "gcPrincipal"
        Me.gcPrincipal.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkEstado, Me.chkFlag})
        Me.gcPrincipal.Size = New System.Drawing.Size(1608, 500)
        Me.gcPrincipal.TabIndex = 20
        Me.gcPrincipal.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvPrincipal})
        '
        'gvPrincipal
        '
        Me.gvPrincipal.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvPrincipal.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvPrincipal.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvPrincipal.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvPrincipal.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn4, Me.column5, Me.GridColumn3, Me.column1, Me.column2, Me.column3, Me.column4, Me.column7, Me.Division, Me.column8, Me.column9, Me.column11, Me.column12, Me.column13, Me.column14, Me.column18, Me.Gerencia, Me.column6, Me.column10, Me.column15, Me.column16, Me.column17, Me.column19, Me.GridColumn1, Me.GridColumn2})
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
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Modalidad"
        Me.GridColumn4.FieldName = "MODALIDAD"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 12
        '
        'column5
        '
        Me.column5.Caption = "Estado"
        Me.column5.FieldName = "CODIGO_ESTADO"
        Me.column5.Name = "column5"
        Me.column5.Visible = True
        Me.column5.VisibleIndex = 4
        Me.column5.Width = 59
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "idliquidacion"
        Me.GridColumn3.FieldName = "idliquidacion"
        Me.GridColumn3.Name = "GridColumn3"
        '
        'column1
        '
        Me.column1.Caption = "F. Ingreso"
        Me.column1.FieldName = "FECHA_INGRESO"
        Me.column1.Name = "column1"
        Me.column1.Visible = True
        Me.column1.VisibleIndex = 0
        Me.column1.Width = 66
        '
        'column2
        '
        Me.column2.Caption = "Trabaj"
        Me.column2.FieldName = "PERSONA"
        Me.column2.Name = "column2"
        Me.column2.Visible = True
        Me.column2.VisibleIndex = 1
        Me.column2.Width = 62
        '
        'column3
        '
        Me.column3.Caption = "T. Doc"
        Me.column3.FieldName = "TIPO_IDENTIDAD"
        Me.column3.Name = "column3"
        Me.column3.Width = 58
        '
        'column4
        '
        Me.column4.Caption = "No. Doc"
        Me.column4.FieldName = "NUMERO_IDENTIDAD"
        Me.column4.Name = "column4"
        Me.column4.Visible = True
        Me.column4.VisibleIndex = 3
        Me.column4.Width = 59
        '
        'column7
        '
        Me.column7.Caption = "Empresa"
        Me.column7.FieldName = "EMPRESA"
        Me.column7.Name = "column7"
        Me.column7.Visible = True
        Me.column7.VisibleIndex = 6
        Me.column7.Width = 55
        '
        'Division
        '
        Me.Division.Caption = "División"
        Me.Division.FieldName = "DIVISION"
        Me.Division.Name = "Division"
        Me.Division.Visible = True
        Me.Division.VisibleIndex = 7
        '
        'column8
        '
        Me.column8.Caption = "Area"
        Me.column8.FieldName = "AREA"
        Me.column8.Name = "column8"
        Me.column8.Visible = True
        Me.column8.VisibleIndex = 10
        Me.column8.Width = 47
        '
        'column9
        '
        Me.column9.Caption = "Cargo"
        Me.column9.FieldName = "CARGO"
        Me.column9.Name = "column9"
        Me.column9.Visible = True
        Me.column9.VisibleIndex = 11
        Me.column9.Width = 52
        '
        'column11
        '
        Me.column11.Caption = "Saludo Bienv"
        Me.column11.FieldName = "SALUDO_BIENVENIDA"
        Me.column11.Name = "column11"
        Me.column11.Visible = True
        Me.column11.VisibleIndex = 13
        Me.column11.Width = 81
        '
        'column12
        '
        Me.column12.Caption = "Saludo Desp"
        Me.column12.FieldName = "SALUDO_DESPEDIDA"
        Me.column12.Name = "column12"
        Me.column12.Visible = True
        Me.column12.VisibleIndex = 14
        Me.column12.Width = 81
        '
        'column13
        '
        Me.column13.Caption = "Foto"
        Me.column13.FieldName = "FOTO"
        Me.column13.Name = "column13"
        Me.column13.Visible = True
        Me.column13.VisibleIndex = 15
        Me.column13.Width = 55
        '
        'column14
        '
        Me.column14.Caption = "Genero"
        Me.column14.FieldName = "GENERO"
        Me.column14.Name = "column14"
        Me.column14.Visible = True
        Me.column14.VisibleIndex = 5
        Me.column14.Width = 60
        '
        'column18
        '
        Me.column18.Caption = "F. Egreso"
        Me.column18.FieldName = "FECHA_EGRESO"
        Me.column18.Name = "column18"
        Me.column18.Visible = True
        Me.column18.VisibleIndex = 16
        '
        'Gerencia
        '
        Me.Gerencia.Caption = "Gerencia"
        Me.Gerencia.FieldName = "GERENCIA"
        Me.Gerencia.Name = "Gerencia"
        Me.Gerencia.Visible = True
        Me.Gerencia.VisibleIndex = 9
        '
        'column6
        '
        Me.column6.Caption = "Honor."
        Me.column6.FieldName = "FLAG_HONORARIO"
        Me.column6.Name = "column6"
        Me.column6.Visible = True
        Me.column6.VisibleIndex = 22
        Me.column6.Width = 55
        '
        'column10
        '
        Me.column10.Caption = "F. Nac"
        Me.column10.FieldName = "FECHA_NACIMIENTO"
        Me.column10.Name = "column10"
        Me.column10.Visible = True
        Me.column10.VisibleIndex = 17
        Me.column10.Width = 57
        '
        'column15
        '
        Me.column15.Caption = "Madre"
        Me.column15.FieldName = "FLAG_MADRE"
        Me.column15.Name = "column15"
        Me.column15.Visible = True
        Me.column15.VisibleIndex = 18
        Me.column15.Width = 64
        '
        'column16
        '
        Me.column16.Caption = "Padre"
        Me.column16.FieldName = "FLAG_PADRE"
        Me.column16.Name = "column16"
        Me.column16.Visible = True
        Me.column16.VisibleIndex = 19
        '
        'column17
        '
        Me.column17.Caption = "Hijos"
        Me.column17.FieldName = "CANTIDAD_HIJOS"
        Me.column17.Name = "column17"
        Me.column17.Visible = True
        Me.column17.VisibleIndex = 20
        '
        'column19
        '
        Me.column19.Caption = "Asig. Fam"
        Me.column19.FieldName = "FLAG_ASIGNACION_FAMILIAR"
        Me.column19.Name = "column19"
        Me.column19.Visible = True
        Me.column19.VisibleIndex = 21
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "T. Doc."
        Me.GridColumn1.FieldName = "tipo_documento"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 2
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Sede"
        Me.GridColumn2.FieldName = "SEDE"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 8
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
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.btnBuscar)
        Me.PanelControl1.Controls.Add(Me.cbEmpresa)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.dateHasta)
        Me.PanelControl1.Controls.Add(Me.dateDesde)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1608, 37)
        Me.PanelControl1.TabIndex = 21
        '
        'btnBuscar
        '
        Me.btnBuscar.Image = My.Resources.Resources.search
        Me.btnBuscar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnBuscar.Location = New System.Drawing.Point(1078, 5)
        Me.btnBuscar.LookAndFeel.SkinName = "Black"
        Me.btnBuscar.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnBuscar.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(48, 28)
        Me.btnBuscar.TabIndex = 16
        '
        'cbEmpresa
        '
        Me.cbEmpresa.Location = New System.Drawing.Point(762, 9)
        Me.cbEmpresa.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbEmpresa.MenuManager = Me.BarManager1
        Me.cbEmpresa.Name = "cbEmpresa"
        Me.cbEmpresa.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbEmpresa.Size = New System.Drawing.Size(245, 22)
        Me.cbEmpresa.TabIndex = 15
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(699, 12)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(59, 16)
        Me.LabelControl3.TabIndex = 14
        Me.LabelControl3.Text = "Empresa: "
        '
        'dateHasta
        '
        Me.dateHasta.EditValue = Nothing
        Me.dateHasta.Location = New System.Drawing.Point(325, 9)
        Me.dateHasta.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.dateHasta.MenuManager = Me.BarManager1
        Me.dateHasta.Name = "dateHasta"
        Me.dateHasta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateHasta.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateHasta.Size = New System.Drawing.Size(176, 22)
        Me.dateHasta.TabIndex = 12
        '
        'dateDesde
        '
        Me.dateDesde.EditValue = Nothing
        Me.dateDesde.Location = New System.Drawing.Point(64, 9)
        Me.dateDesde.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.dateDesde.MenuManager = Me.BarManager1
        Me.dateDesde.Name = "dateDesde"
        Me.dateDesde.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateDesde.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateDesde.Size = New System.Drawing.Size(176, 22)
        Me.dateDesde.TabIndex = 13
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(14, 12)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(44, 16)
        Me.LabelControl1.TabIndex = 10
        Me.LabelControl1.Text = "Desde :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(278, 12)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(41, 16)
        Me.LabelControl2.TabIndex = 11
        Me.LabelControl2.Text = "Hasta :"
        '
        'DatosComplementariosTrabajador
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1608, 578)
        Me.Controls.Add(Me.gcPrincipal)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.BarDockControl1)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "DatosComplementariosTrabajador"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DatosComplementariosTrabajador"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEstado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFlag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.cbEmpresa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateHasta.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateHasta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateDesde.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateDesde.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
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
    Friend WithEvents gcPrincipal As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvPrincipal As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents column5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents column1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents column2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents column3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents column4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents column7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkEstado As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents chkFlag As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cbEmpresa As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dateHasta As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dateDesde As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnBuscar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents column8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents column9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents column11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents column12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents column13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents column14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents column18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnExportar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents column19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents column17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents column16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents column15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents column6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents column10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Division As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Gerencia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnNuevo As DevExpress.XtraBars.BarLargeButtonItem
End Class
