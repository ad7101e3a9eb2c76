<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OrdenDistribucionEdit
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
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.deFechaEmision = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.UC_Buscador_Nuevo1 = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.cboVendedores = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtObservacion = New DevExpress.XtraEditors.TextEdit()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkOK = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnGuardar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnVer = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnActivar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnTranferencia = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnNuevaOD = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarLargeButtonItem2 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.ilyfl = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarLargeButtonItem1 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.cboZona = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.deFechaEmision.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaEmision.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObservacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl1.Location = New System.Drawing.Point(30, 13)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(89, 15)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Fecha Emisión :"
        '
        'deFechaEmision
        '
        Me.deFechaEmision.EditValue = Nothing
        Me.deFechaEmision.EnterMoveNextControl = True
        Me.deFechaEmision.Location = New System.Drawing.Point(125, 10)
        Me.deFechaEmision.Margin = New System.Windows.Forms.Padding(2)
        Me.deFechaEmision.Name = "deFechaEmision"
        Me.deFechaEmision.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deFechaEmision.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.deFechaEmision.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deFechaEmision.Properties.Appearance.Options.UseBackColor = True
        Me.deFechaEmision.Properties.Appearance.Options.UseFont = True
        Me.deFechaEmision.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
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
        Me.deFechaEmision.Properties.LookAndFeel.SkinName = "Blue"
        Me.deFechaEmision.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deFechaEmision.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.deFechaEmision.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.deFechaEmision.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFechaEmision.Size = New System.Drawing.Size(105, 21)
        Me.deFechaEmision.TabIndex = 3
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl2.Location = New System.Drawing.Point(60, 40)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(59, 15)
        Me.LabelControl2.TabIndex = 4
        Me.LabelControl2.Text = "Vendedor :"
        '
        'UC_Buscador_Nuevo1
        '
        Me.UC_Buscador_Nuevo1.Agregar = False
        Me.UC_Buscador_Nuevo1.CargarTodo = False
        Me.UC_Buscador_Nuevo1.Codigo = Nothing
        Me.UC_Buscador_Nuevo1.Descripcion = Nothing
        Me.UC_Buscador_Nuevo1.Editar = False
        Me.UC_Buscador_Nuevo1.Filtro = Nothing
        Me.UC_Buscador_Nuevo1.Flag_Masivo = False
        Me.UC_Buscador_Nuevo1.Flag_Sede_Central = False
        Me.UC_Buscador_Nuevo1.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.UC_Buscador_Nuevo1.Location = New System.Drawing.Point(116, 50)
        Me.UC_Buscador_Nuevo1.Modulo = TelviZo.BusinessEntities.General.eModulo.PreVenta
        Me.UC_Buscador_Nuevo1.Mostrar_Codigo = False
        Me.UC_Buscador_Nuevo1.Name = "UC_Buscador_Nuevo1"
        Me.UC_Buscador_Nuevo1.Siguiente_Control = True
        Me.UC_Buscador_Nuevo1.Size = New System.Drawing.Size(300, 23)
        Me.UC_Buscador_Nuevo1.TabIndex = 5
        Me.UC_Buscador_Nuevo1.Tabla = Nothing
        Me.UC_Buscador_Nuevo1.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Vendedor
        Me.UC_Buscador_Nuevo1.VerRegistro = False
        '
        'cboVendedores
        '
        Me.cboVendedores.Agregar = False
        Me.cboVendedores.CargarTodo = True
        Me.cboVendedores.Codigo = Nothing
        Me.cboVendedores.Descripcion = Nothing
        Me.cboVendedores.Editar = False
        Me.cboVendedores.Filtro = Nothing
        Me.cboVendedores.Flag_Masivo = False
        Me.cboVendedores.Flag_Sede_Central = False
        Me.cboVendedores.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboVendedores.Location = New System.Drawing.Point(125, 40)
        Me.cboVendedores.Modulo = TelviZo.BusinessEntities.General.eModulo.PreVenta
        Me.cboVendedores.Mostrar_Codigo = False
        Me.cboVendedores.Name = "cboVendedores"
        Me.cboVendedores.Siguiente_Control = True
        Me.cboVendedores.Size = New System.Drawing.Size(455, 22)
        Me.cboVendedores.TabIndex = 5
        Me.cboVendedores.Tabla = Nothing
        Me.cboVendedores.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Vendedor
        Me.cboVendedores.VerRegistro = False
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl3.Location = New System.Drawing.Point(44, 71)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(75, 15)
        Me.LabelControl3.TabIndex = 6
        Me.LabelControl3.Text = "Observación :"
        '
        'txtObservacion
        '
        Me.txtObservacion.Location = New System.Drawing.Point(125, 68)
        Me.txtObservacion.Name = "txtObservacion"
        Me.txtObservacion.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtObservacion.Size = New System.Drawing.Size(455, 20)
        Me.txtObservacion.TabIndex = 7
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridControl1.Location = New System.Drawing.Point(0, 94)
        Me.GridControl1.LookAndFeel.SkinName = "iMaginary"
        Me.GridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkOK})
        Me.GridControl1.Size = New System.Drawing.Size(835, 276)
        Me.GridControl1.TabIndex = 8
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn2, Me.GridColumn1, Me.GridColumn3, Me.GridColumn5, Me.GridColumn4, Me.GridColumn6, Me.GridColumn7})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Doc."
        Me.GridColumn2.FieldName = "tipo_documento"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 2
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Nro Documento"
        Me.GridColumn1.FieldName = "numero_documento"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 3
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Fecha Emisión"
        Me.GridColumn3.FieldName = "fecha_emision"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 1
        Me.GridColumn3.Width = 81
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Razón Social"
        Me.GridColumn5.FieldName = "nombre"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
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
        Me.chkOK.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Checked
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "idkardex"
        Me.GridColumn6.FieldName = "idkardex"
        Me.GridColumn6.Name = "GridColumn6"
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "codigo_documento"
        Me.GridColumn7.FieldName = "codigo_documento"
        Me.GridColumn7.Name = "GridColumn7"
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnVer, Me.BarLargeButtonItem2, Me.btnGuardar, Me.btnTranferencia, Me.btnNuevaOD, Me.btnActivar})
        Me.BarManager1.MaxItemId = 8
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar3
        '
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnGuardar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnVer, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnActivar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnTranferencia, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnNuevaOD, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarLargeButtonItem2)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnGuardar
        '
        Me.btnGuardar.Appearance.Font = New System.Drawing.Font("Arial", 9.7!)
        Me.btnGuardar.Appearance.Options.UseFont = True
        Me.btnGuardar.Caption = "Guardar"
        Me.btnGuardar.Id = 3
        Me.btnGuardar.LargeGlyph = My.Resources.Resources.save
        Me.btnGuardar.Name = "btnGuardar"
        '
        'btnVer
        '
        Me.btnVer.Appearance.Font = New System.Drawing.Font("Arial", 9.7!)
        Me.btnVer.Appearance.Options.UseFont = True
        Me.btnVer.Caption = "Ver Documento"
        Me.btnVer.Id = 0
        Me.btnVer.LargeGlyph = My.Resources.Resources.folder_search
        Me.btnVer.Name = "btnVer"
        '
        'btnActivar
        '
        Me.btnActivar.Appearance.Font = New System.Drawing.Font("Arial", 9.7!)
        Me.btnActivar.Appearance.Options.UseFont = True
        Me.btnActivar.Caption = "Activar OD"
        Me.btnActivar.Id = 7
        Me.btnActivar.LargeGlyph = My.Resources.Resources.accept2
        Me.btnActivar.Name = "btnActivar"
        '
        'btnTranferencia
        '
        Me.btnTranferencia.Appearance.Font = New System.Drawing.Font("Arial", 9.7!)
        Me.btnTranferencia.Appearance.Options.UseFont = True
        Me.btnTranferencia.Caption = "Transferir  Documento"
        Me.btnTranferencia.Id = 4
        Me.btnTranferencia.LargeGlyph = My.Resources.Resources.add_pages
        Me.btnTranferencia.Name = "btnTranferencia"
        '
        'btnNuevaOD
        '
        Me.btnNuevaOD.Appearance.Font = New System.Drawing.Font("Arial", 9.7!)
        Me.btnNuevaOD.Appearance.Options.UseFont = True
        Me.btnNuevaOD.Caption = "Nueva OD"
        Me.btnNuevaOD.Id = 6
        Me.btnNuevaOD.LargeGlyph = My.Resources.Resources.add3
        Me.btnNuevaOD.Name = "btnNuevaOD"
        '
        'BarLargeButtonItem2
        '
        Me.BarLargeButtonItem2.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarLargeButtonItem2.Appearance.Font = New System.Drawing.Font("Arial", 9.7!)
        Me.BarLargeButtonItem2.Appearance.Options.UseFont = True
        Me.BarLargeButtonItem2.Caption = "Salir"
        Me.BarLargeButtonItem2.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.BarLargeButtonItem2.Id = 1
        Me.BarLargeButtonItem2.LargeGlyph = My.Resources.Resources._next
        Me.BarLargeButtonItem2.Name = "BarLargeButtonItem2"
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
        Me.barDockControlTop.Size = New System.Drawing.Size(835, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 367)
        Me.barDockControlBottom.Size = New System.Drawing.Size(835, 53)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 367)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(835, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 367)
        '
        'ilyfl
        '
        Me.ilyfl.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ilyfl.Appearance.Options.UseFont = True
        Me.ilyfl.Caption = "Nueva OD"
        Me.ilyfl.Id = 5
        Me.ilyfl.LargeGlyph = My.Resources.Resources.add3
        Me.ilyfl.Name = "ilyfl"
        '
        'BarLargeButtonItem1
        '
        Me.BarLargeButtonItem1.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarLargeButtonItem1.Appearance.Options.UseFont = True
        Me.BarLargeButtonItem1.Caption = "Nueva OD"
        Me.BarLargeButtonItem1.Id = 5
        Me.BarLargeButtonItem1.LargeGlyph = My.Resources.Resources.add3
        Me.BarLargeButtonItem1.Name = "BarLargeButtonItem1"
        '
        'cboZona
        '
        Me.cboZona.Agregar = False
        Me.cboZona.CargarTodo = True
        Me.cboZona.Codigo = Nothing
        Me.cboZona.Descripcion = Nothing
        Me.cboZona.Editar = False
        Me.cboZona.Filtro = Nothing
        Me.cboZona.Flag_Masivo = False
        Me.cboZona.Flag_Sede_Central = False
        Me.cboZona.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboZona.Location = New System.Drawing.Point(282, 10)
        Me.cboZona.Modulo = TelviZo.BusinessEntities.General.eModulo.PreVenta
        Me.cboZona.Mostrar_Codigo = False
        Me.cboZona.Name = "cboZona"
        Me.cboZona.Siguiente_Control = True
        Me.cboZona.Size = New System.Drawing.Size(168, 22)
        Me.cboZona.TabIndex = 13
        Me.cboZona.Tabla = Nothing
        Me.cboZona.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Zona
        Me.cboZona.VerRegistro = False
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl4.Location = New System.Drawing.Point(244, 13)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(34, 15)
        Me.LabelControl4.TabIndex = 14
        Me.LabelControl4.Text = "Zona :"
        '
        'OrdenDistribucionEdit
        '
        Me.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(835, 420)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.cboZona)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.txtObservacion)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.cboVendedores)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.deFechaEmision)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.UseWindowsXPTheme = True
        Me.Name = "OrdenDistribucionEdit"
        Me.Text = "Orden de Distribución"
        CType(Me.deFechaEmision.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaEmision.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObservacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deFechaEmision As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents UC_Buscador_Nuevo1 As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents cboVendedores As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtObservacion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents btnVer As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarLargeButtonItem2 As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnGuardar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkOK As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnTranferencia As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnNuevaOD As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents ilyfl As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarLargeButtonItem1 As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnActivar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboZona As Mantenimientos.Win.UC_Buscador_Nuevo
End Class
