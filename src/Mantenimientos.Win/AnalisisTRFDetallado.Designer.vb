<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AnalisisTRFDetallado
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AnalisisTRFDetallado))
        Me.hiloDatos = New System.ComponentModel.BackgroundWorker()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnNuevo = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnEditar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnAnular = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnEliminar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnExportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnActualizar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnAuditoria = New DevExpress.XtraBars.BarLargeButtonItem()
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
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTrf = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.deFechaFinPE = New DevExpress.XtraEditors.DateEdit()
        Me.deFechaFinGuiaD = New DevExpress.XtraEditors.DateEdit()
        Me.deFechaFinRecepcion = New DevExpress.XtraEditors.DateEdit()
        Me.deFechaFinCreacionG = New DevExpress.XtraEditors.DateEdit()
        Me.deFechaInicioPE = New DevExpress.XtraEditors.DateEdit()
        Me.deFechaInicioGuiaD = New DevExpress.XtraEditors.DateEdit()
        Me.deFechaInicioRecepcion = New DevExpress.XtraEditors.DateEdit()
        Me.deFechaInicioCreacionG = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.deFechaFinEmision = New DevExpress.XtraEditors.DateEdit()
        Me.deFechaInicioEmision = New DevExpress.XtraEditors.DateEdit()
        Me.btnBuscar = New DevExpress.XtraEditors.SimpleButton()
        Me.cboTipoTransferencia = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.cboAlmacenOrigen = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.cboAlmacenDestino = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.cboEstado = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.cboRolDespacho = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.chkEstado = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.chkFlag = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.gvPrincipal = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gcPrincipal = New DevExpress.XtraGrid.GridControl()
        Me.GridSplitContainer1 = New DevExpress.XtraGrid.GridSplitContainer()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtTrf.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaFinPE.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaFinPE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaFinGuiaD.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaFinGuiaD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaFinRecepcion.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaFinRecepcion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaFinCreacionG.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaFinCreacionG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaInicioPE.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaInicioPE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaInicioGuiaD.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaInicioGuiaD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaInicioRecepcion.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaInicioRecepcion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaInicioCreacionG.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaInicioCreacionG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaFinEmision.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaFinEmision.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaInicioEmision.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaInicioEmision.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTipoTransferencia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboAlmacenOrigen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboAlmacenDestino.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboEstado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboRolDespacho.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEstado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFlag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridSplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GridSplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'hiloDatos
        '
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnNuevo, Me.btnEditar, Me.btnAnular, Me.btnEliminar, Me.btnExportar, Me.btnActualizar, Me.btnAuditoria, Me.btnSalir, Me.beProgreso})
        Me.BarManager1.MaxItemId = 9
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
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnNuevo), New DevExpress.XtraBars.LinkPersistInfo(Me.btnEditar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAnular, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnEliminar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnActualizar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAuditoria, True), New DevExpress.XtraBars.LinkPersistInfo(Me.beProgreso), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnNuevo
        '
        Me.btnNuevo.Caption = "Nuevo [F1]"
        Me.btnNuevo.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnNuevo.Enabled = False
        Me.btnNuevo.Id = 0
        Me.btnNuevo.LargeGlyph = My.Resources.add3
        Me.btnNuevo.Name = "btnNuevo"
        Me.btnNuevo.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnEditar
        '
        Me.btnEditar.Caption = "Editar [F2]"
        Me.btnEditar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnEditar.Enabled = False
        Me.btnEditar.Id = 1
        Me.btnEditar.LargeGlyph = My.Resources.edit
        Me.btnEditar.Name = "btnEditar"
        Me.btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnAnular
        '
        Me.btnAnular.Caption = "Anular [F3]"
        Me.btnAnular.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnAnular.Enabled = False
        Me.btnAnular.Id = 2
        Me.btnAnular.LargeGlyph = My.Resources.block2
        Me.btnAnular.Name = "btnAnular"
        Me.btnAnular.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnEliminar
        '
        Me.btnEliminar.Caption = "Eliminar"
        Me.btnEliminar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnEliminar.Enabled = False
        Me.btnEliminar.Id = 3
        Me.btnEliminar.LargeGlyph = My.Resources.delete1
        Me.btnEliminar.Name = "btnEliminar"
        Me.btnEliminar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnExportar
        '
        Me.btnExportar.Caption = "Exportar [F4]"
        Me.btnExportar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnExportar.Id = 4
        Me.btnExportar.LargeGlyph = My.Resources.excel_24
        Me.btnExportar.Name = "btnExportar"
        '
        'btnActualizar
        '
        Me.btnActualizar.Caption = "Actualizar [F5]"
        Me.btnActualizar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnActualizar.Id = 5
        Me.btnActualizar.LargeGlyph = My.Resources.refresh
        Me.btnActualizar.Name = "btnActualizar"
        '
        'btnAuditoria
        '
        Me.btnAuditoria.Caption = "Auditoria"
        Me.btnAuditoria.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnAuditoria.Enabled = False
        Me.btnAuditoria.Id = 6
        Me.btnAuditoria.LargeGlyph = My.Resources.database_lock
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
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnSalir.Caption = "Salir"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnSalir.Id = 7
        Me.btnSalir.LargeGlyph = My.Resources._next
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
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlTop.Size = New System.Drawing.Size(1211, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 414)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1211, 40)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 414)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1211, 0)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 414)
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl1.Controls.Add(Me.LabelControl13)
        Me.GroupControl1.Controls.Add(Me.txtTrf)
        Me.GroupControl1.Controls.Add(Me.LabelControl12)
        Me.GroupControl1.Controls.Add(Me.LabelControl11)
        Me.GroupControl1.Controls.Add(Me.LabelControl10)
        Me.GroupControl1.Controls.Add(Me.LabelControl9)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.deFechaFinPE)
        Me.GroupControl1.Controls.Add(Me.deFechaFinGuiaD)
        Me.GroupControl1.Controls.Add(Me.deFechaFinRecepcion)
        Me.GroupControl1.Controls.Add(Me.deFechaFinCreacionG)
        Me.GroupControl1.Controls.Add(Me.deFechaInicioPE)
        Me.GroupControl1.Controls.Add(Me.deFechaInicioGuiaD)
        Me.GroupControl1.Controls.Add(Me.deFechaInicioRecepcion)
        Me.GroupControl1.Controls.Add(Me.deFechaInicioCreacionG)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.deFechaFinEmision)
        Me.GroupControl1.Controls.Add(Me.deFechaInicioEmision)
        Me.GroupControl1.Controls.Add(Me.btnBuscar)
        Me.GroupControl1.Controls.Add(Me.cboTipoTransferencia)
        Me.GroupControl1.Controls.Add(Me.cboAlmacenOrigen)
        Me.GroupControl1.Controls.Add(Me.cboAlmacenDestino)
        Me.GroupControl1.Controls.Add(Me.cboEstado)
        Me.GroupControl1.Controls.Add(Me.cboRolDespacho)
        Me.GroupControl1.Location = New System.Drawing.Point(-1, 0)
        Me.GroupControl1.LookAndFeel.SkinName = "Blue"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(1213, 199)
        Me.GroupControl1.TabIndex = 8
        Me.GroupControl1.Tag = ""
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl13.Location = New System.Drawing.Point(862, 155)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(76, 19)
        Me.LabelControl13.TabIndex = 254
        Me.LabelControl13.Text = "Por TRF :"
        '
        'txtTrf
        '
        Me.txtTrf.Location = New System.Drawing.Point(968, 152)
        Me.txtTrf.MenuManager = Me.BarManager1
        Me.txtTrf.Name = "txtTrf"
        Me.txtTrf.Properties.Appearance.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTrf.Properties.Appearance.Options.UseFont = True
        Me.txtTrf.Size = New System.Drawing.Size(209, 22)
        Me.txtTrf.TabIndex = 253
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(862, 48)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(86, 16)
        Me.LabelControl12.TabIndex = 252
        Me.LabelControl12.Text = "Rol Despacho :"
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(508, 155)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(47, 16)
        Me.LabelControl11.TabIndex = 251
        Me.LabelControl11.Text = "Estado :"
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(451, 121)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(104, 16)
        Me.LabelControl10.TabIndex = 250
        Me.LabelControl10.Text = "Almacén Destino :"
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(455, 85)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(100, 16)
        Me.LabelControl9.TabIndex = 249
        Me.LabelControl9.Text = "Almacén Origen :"
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(476, 51)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(79, 16)
        Me.LabelControl8.TabIndex = 248
        Me.LabelControl8.Text = "Tipo de TRF :"
        '
        'deFechaFinPE
        '
        Me.deFechaFinPE.EditValue = Nothing
        Me.deFechaFinPE.Location = New System.Drawing.Point(329, 157)
        Me.deFechaFinPE.MenuManager = Me.BarManager1
        Me.deFechaFinPE.Name = "deFechaFinPE"
        Me.deFechaFinPE.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaFinPE.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaFinPE.Size = New System.Drawing.Size(105, 22)
        Me.deFechaFinPE.TabIndex = 242
        '
        'deFechaFinGuiaD
        '
        Me.deFechaFinGuiaD.EditValue = Nothing
        Me.deFechaFinGuiaD.Location = New System.Drawing.Point(329, 129)
        Me.deFechaFinGuiaD.MenuManager = Me.BarManager1
        Me.deFechaFinGuiaD.Name = "deFechaFinGuiaD"
        Me.deFechaFinGuiaD.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaFinGuiaD.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaFinGuiaD.Size = New System.Drawing.Size(105, 22)
        Me.deFechaFinGuiaD.TabIndex = 241
        '
        'deFechaFinRecepcion
        '
        Me.deFechaFinRecepcion.EditValue = Nothing
        Me.deFechaFinRecepcion.Location = New System.Drawing.Point(329, 101)
        Me.deFechaFinRecepcion.MenuManager = Me.BarManager1
        Me.deFechaFinRecepcion.Name = "deFechaFinRecepcion"
        Me.deFechaFinRecepcion.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaFinRecepcion.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaFinRecepcion.Size = New System.Drawing.Size(105, 22)
        Me.deFechaFinRecepcion.TabIndex = 240
        '
        'deFechaFinCreacionG
        '
        Me.deFechaFinCreacionG.EditValue = Nothing
        Me.deFechaFinCreacionG.Location = New System.Drawing.Point(329, 73)
        Me.deFechaFinCreacionG.MenuManager = Me.BarManager1
        Me.deFechaFinCreacionG.Name = "deFechaFinCreacionG"
        Me.deFechaFinCreacionG.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaFinCreacionG.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaFinCreacionG.Size = New System.Drawing.Size(105, 22)
        Me.deFechaFinCreacionG.TabIndex = 239
        '
        'deFechaInicioPE
        '
        Me.deFechaInicioPE.EditValue = Nothing
        Me.deFechaInicioPE.Location = New System.Drawing.Point(207, 156)
        Me.deFechaInicioPE.MenuManager = Me.BarManager1
        Me.deFechaInicioPE.Name = "deFechaInicioPE"
        Me.deFechaInicioPE.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaInicioPE.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaInicioPE.Size = New System.Drawing.Size(105, 22)
        Me.deFechaInicioPE.TabIndex = 238
        '
        'deFechaInicioGuiaD
        '
        Me.deFechaInicioGuiaD.EditValue = Nothing
        Me.deFechaInicioGuiaD.Location = New System.Drawing.Point(207, 129)
        Me.deFechaInicioGuiaD.MenuManager = Me.BarManager1
        Me.deFechaInicioGuiaD.Name = "deFechaInicioGuiaD"
        Me.deFechaInicioGuiaD.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaInicioGuiaD.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaInicioGuiaD.Size = New System.Drawing.Size(105, 22)
        Me.deFechaInicioGuiaD.TabIndex = 237
        '
        'deFechaInicioRecepcion
        '
        Me.deFechaInicioRecepcion.EditValue = Nothing
        Me.deFechaInicioRecepcion.Location = New System.Drawing.Point(207, 101)
        Me.deFechaInicioRecepcion.MenuManager = Me.BarManager1
        Me.deFechaInicioRecepcion.Name = "deFechaInicioRecepcion"
        Me.deFechaInicioRecepcion.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaInicioRecepcion.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaInicioRecepcion.Size = New System.Drawing.Size(105, 22)
        Me.deFechaInicioRecepcion.TabIndex = 236
        '
        'deFechaInicioCreacionG
        '
        Me.deFechaInicioCreacionG.EditValue = Nothing
        Me.deFechaInicioCreacionG.Location = New System.Drawing.Point(207, 73)
        Me.deFechaInicioCreacionG.MenuManager = Me.BarManager1
        Me.deFechaInicioCreacionG.Name = "deFechaInicioCreacionG"
        Me.deFechaInicioCreacionG.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaInicioCreacionG.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaInicioCreacionG.Size = New System.Drawing.Size(105, 22)
        Me.deFechaInicioCreacionG.TabIndex = 235
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(44, 159)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(115, 16)
        Me.LabelControl7.TabIndex = 234
        Me.LabelControl7.Text = "Fecha P.E. Destino :"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(41, 137)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(118, 16)
        Me.LabelControl4.TabIndex = 233
        Me.LabelControl4.Text = "Fecha Guía Destino :"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(21, 110)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(138, 16)
        Me.LabelControl3.TabIndex = 232
        Me.LabelControl3.Text = "Fecha Recepción Torbetor :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(33, 76)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(126, 16)
        Me.LabelControl2.TabIndex = 231
        Me.LabelControl2.Text = "Fecha Creación Guía :"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(41, 46)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(118, 16)
        Me.LabelControl1.TabIndex = 230
        Me.LabelControl1.Text = "Fecha Emisión TRF :"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Location = New System.Drawing.Point(369, 11)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(20, 17)
        Me.LabelControl6.TabIndex = 229
        Me.LabelControl6.Text = "Al :"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Location = New System.Drawing.Point(243, 12)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(30, 17)
        Me.LabelControl5.TabIndex = 228
        Me.LabelControl5.Text = "Del :"
        '
        'deFechaFinEmision
        '
        Me.deFechaFinEmision.EditValue = Nothing
        Me.deFechaFinEmision.EnterMoveNextControl = True
        Me.deFechaFinEmision.Location = New System.Drawing.Point(329, 43)
        Me.deFechaFinEmision.Margin = New System.Windows.Forms.Padding(2)
        Me.deFechaFinEmision.Name = "deFechaFinEmision"
        Me.deFechaFinEmision.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deFechaFinEmision.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deFechaFinEmision.Properties.Appearance.Options.UseFont = True
        Me.deFechaFinEmision.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaFinEmision.Properties.AppearanceDisabled.Options.UseFont = True
        Me.deFechaFinEmision.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaFinEmision.Properties.AppearanceDropDown.Options.UseFont = True
        Me.deFechaFinEmision.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaFinEmision.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.deFechaFinEmision.Properties.AppearanceDropDownHeaderHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaFinEmision.Properties.AppearanceDropDownHeaderHighlight.Options.UseFont = True
        Me.deFechaFinEmision.Properties.AppearanceDropDownHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaFinEmision.Properties.AppearanceDropDownHighlight.Options.UseFont = True
        Me.deFechaFinEmision.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaFinEmision.Properties.AppearanceFocused.Options.UseFont = True
        Me.deFechaFinEmision.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaFinEmision.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.deFechaFinEmision.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaFinEmision.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.deFechaFinEmision.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.[Classic]
        Me.deFechaFinEmision.Properties.LookAndFeel.SkinName = "Blue"
        Me.deFechaFinEmision.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deFechaFinEmision.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.deFechaFinEmision.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.deFechaFinEmision.Size = New System.Drawing.Size(105, 24)
        Me.deFechaFinEmision.TabIndex = 2
        '
        'deFechaInicioEmision
        '
        Me.deFechaInicioEmision.EditValue = Nothing
        Me.deFechaInicioEmision.EnterMoveNextControl = True
        Me.deFechaInicioEmision.Location = New System.Drawing.Point(207, 42)
        Me.deFechaInicioEmision.Margin = New System.Windows.Forms.Padding(2)
        Me.deFechaInicioEmision.Name = "deFechaInicioEmision"
        Me.deFechaInicioEmision.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deFechaInicioEmision.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deFechaInicioEmision.Properties.Appearance.Options.UseFont = True
        Me.deFechaInicioEmision.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaInicioEmision.Properties.AppearanceDisabled.Options.UseFont = True
        Me.deFechaInicioEmision.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaInicioEmision.Properties.AppearanceDropDown.Options.UseFont = True
        Me.deFechaInicioEmision.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaInicioEmision.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.deFechaInicioEmision.Properties.AppearanceDropDownHeaderHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaInicioEmision.Properties.AppearanceDropDownHeaderHighlight.Options.UseFont = True
        Me.deFechaInicioEmision.Properties.AppearanceDropDownHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaInicioEmision.Properties.AppearanceDropDownHighlight.Options.UseFont = True
        Me.deFechaInicioEmision.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaInicioEmision.Properties.AppearanceFocused.Options.UseFont = True
        Me.deFechaInicioEmision.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deFechaInicioEmision.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.deFechaInicioEmision.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaInicioEmision.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.deFechaInicioEmision.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.[Classic]
        Me.deFechaInicioEmision.Properties.LookAndFeel.SkinName = "Blue"
        Me.deFechaInicioEmision.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deFechaInicioEmision.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.deFechaInicioEmision.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.deFechaInicioEmision.Size = New System.Drawing.Size(105, 24)
        Me.deFechaInicioEmision.TabIndex = 1
        '
        'btnBuscar
        '
        Me.btnBuscar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnBuscar.Appearance.Options.UseFont = True
        Me.btnBuscar.Image = CType(resources.GetObject("btnBuscar.Image"), System.Drawing.Image)
        Me.btnBuscar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnBuscar.Location = New System.Drawing.Point(862, 84)
        Me.btnBuscar.LookAndFeel.SkinName = "Blue"
        Me.btnBuscar.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnBuscar.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(38, 37)
        Me.btnBuscar.TabIndex = 3
        '
        'cboTipoTransferencia
        '
        Me.cboTipoTransferencia.Location = New System.Drawing.Point(591, 45)
        Me.cboTipoTransferencia.MenuManager = Me.BarManager1
        Me.cboTipoTransferencia.Name = "cboTipoTransferencia"
        Me.cboTipoTransferencia.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboTipoTransferencia.Properties.DisplayMember = "tipo"
        Me.cboTipoTransferencia.Properties.NullText = "[ Todos los Tipos de TRFs ]"
        Me.cboTipoTransferencia.Properties.ValueMember = "idtipo"
        Me.cboTipoTransferencia.Size = New System.Drawing.Size(226, 22)
        Me.cboTipoTransferencia.TabIndex = 243
        '
        'cboAlmacenOrigen
        '
        Me.cboAlmacenOrigen.Location = New System.Drawing.Point(591, 81)
        Me.cboAlmacenOrigen.MenuManager = Me.BarManager1
        Me.cboAlmacenOrigen.Name = "cboAlmacenOrigen"
        Me.cboAlmacenOrigen.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboAlmacenOrigen.Properties.DisplayMember = "almacen"
        Me.cboAlmacenOrigen.Properties.NullText = "[SELEC. ALMACÉN ORIGEN]"
        Me.cboAlmacenOrigen.Properties.ValueMember = "idalmacen"
        Me.cboAlmacenOrigen.Size = New System.Drawing.Size(226, 22)
        Me.cboAlmacenOrigen.TabIndex = 244
        '
        'cboAlmacenDestino
        '
        Me.cboAlmacenDestino.Location = New System.Drawing.Point(591, 118)
        Me.cboAlmacenDestino.MenuManager = Me.BarManager1
        Me.cboAlmacenDestino.Name = "cboAlmacenDestino"
        Me.cboAlmacenDestino.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboAlmacenDestino.Properties.DisplayMember = "almacen"
        Me.cboAlmacenDestino.Properties.NullText = "[SELEC. ALMACÉN DESTINO]"
        Me.cboAlmacenDestino.Properties.ValueMember = "idalmacen"
        Me.cboAlmacenDestino.Size = New System.Drawing.Size(226, 22)
        Me.cboAlmacenDestino.TabIndex = 245
        '
        'cboEstado
        '
        Me.cboEstado.Location = New System.Drawing.Point(591, 152)
        Me.cboEstado.MenuManager = Me.BarManager1
        Me.cboEstado.Name = "cboEstado"
        Me.cboEstado.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboEstado.Properties.DisplayMember = "estado"
        Me.cboEstado.Properties.NullText = "[SELECCIONE UN ESTADO]"
        Me.cboEstado.Properties.ValueMember = "codigo_estado"
        Me.cboEstado.Size = New System.Drawing.Size(226, 22)
        Me.cboEstado.TabIndex = 246
        '
        'cboRolDespacho
        '
        Me.cboRolDespacho.Location = New System.Drawing.Point(968, 44)
        Me.cboRolDespacho.MenuManager = Me.BarManager1
        Me.cboRolDespacho.Name = "cboRolDespacho"
        Me.cboRolDespacho.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboRolDespacho.Properties.DisplayMember = "rol"
        Me.cboRolDespacho.Properties.NullText = "[SELECCIONAR DIA]"
        Me.cboRolDespacho.Properties.ValueMember = "flag"
        Me.cboRolDespacho.Size = New System.Drawing.Size(209, 22)
        Me.cboRolDespacho.TabIndex = 247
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
        'gvPrincipal
        '
        Me.gvPrincipal.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvPrincipal.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvPrincipal.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvPrincipal.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvPrincipal.GridControl = Me.gcPrincipal
        Me.gvPrincipal.Name = "gvPrincipal"
        Me.gvPrincipal.OptionsBehavior.Editable = False
        Me.gvPrincipal.OptionsMenu.EnableColumnMenu = False
        Me.gvPrincipal.OptionsMenu.EnableGroupPanelMenu = False
        Me.gvPrincipal.OptionsView.ColumnAutoWidth = False
        Me.gvPrincipal.OptionsView.ShowAutoFilterRow = True
        Me.gvPrincipal.OptionsView.ShowFooter = True
        Me.gvPrincipal.OptionsView.ShowGroupPanel = False
        '
        'gcPrincipal
        '
        Me.gcPrincipal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcPrincipal.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcPrincipal.Location = New System.Drawing.Point(0, 0)
        Me.gcPrincipal.LookAndFeel.SkinName = "Blue"
        Me.gcPrincipal.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcPrincipal.MainView = Me.gvPrincipal
        Me.gcPrincipal.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcPrincipal.Name = "gcPrincipal"
        Me.gcPrincipal.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkEstado, Me.chkFlag})
        Me.gcPrincipal.Size = New System.Drawing.Size(1211, 215)
        Me.gcPrincipal.TabIndex = 1
        Me.gcPrincipal.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvPrincipal})
        '
        'GridSplitContainer1
        '
        Me.GridSplitContainer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridSplitContainer1.Grid = Me.gcPrincipal
        Me.GridSplitContainer1.Location = New System.Drawing.Point(0, 197)
        Me.GridSplitContainer1.Name = "GridSplitContainer1"
        Me.GridSplitContainer1.Panel1.Controls.Add(Me.gcPrincipal)
        Me.GridSplitContainer1.Size = New System.Drawing.Size(1211, 215)
        Me.GridSplitContainer1.TabIndex = 13
        '
        'AnalisisTRFDetallado
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1211, 454)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.GridSplitContainer1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "AnalisisTRFDetallado"
        Me.Tag = "Seguimiento de TRF"
        Me.Text = "Seguimiento de TRF"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txtTrf.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaFinPE.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaFinPE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaFinGuiaD.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaFinGuiaD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaFinRecepcion.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaFinRecepcion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaFinCreacionG.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaFinCreacionG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaInicioPE.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaInicioPE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaInicioGuiaD.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaInicioGuiaD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaInicioRecepcion.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaInicioRecepcion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaInicioCreacionG.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaInicioCreacionG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaFinEmision.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaFinEmision.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaInicioEmision.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaInicioEmision.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTipoTransferencia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboAlmacenOrigen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboAlmacenDestino.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboEstado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboRolDespacho.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEstado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFlag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridSplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GridSplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents hiloDatos As System.ComponentModel.BackgroundWorker
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents btnNuevo As DevExpress.XtraBars.BarLargeButtonItem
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
    Friend WithEvents deFechaFinEmision As DevExpress.XtraEditors.DateEdit
    Friend WithEvents deFechaInicioEmision As DevExpress.XtraEditors.DateEdit
    Friend WithEvents btnBuscar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gcPrincipal As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvPrincipal As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents chkEstado As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents chkFlag As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deFechaFinPE As DevExpress.XtraEditors.DateEdit
    Friend WithEvents deFechaFinGuiaD As DevExpress.XtraEditors.DateEdit
    Friend WithEvents deFechaFinRecepcion As DevExpress.XtraEditors.DateEdit
    Friend WithEvents deFechaFinCreacionG As DevExpress.XtraEditors.DateEdit
    Friend WithEvents deFechaInicioPE As DevExpress.XtraEditors.DateEdit
    Friend WithEvents deFechaInicioGuiaD As DevExpress.XtraEditors.DateEdit
    Friend WithEvents deFechaInicioRecepcion As DevExpress.XtraEditors.DateEdit
    Friend WithEvents deFechaInicioCreacionG As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GridSplitContainer1 As DevExpress.XtraGrid.GridSplitContainer
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboTipoTransferencia As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents cboAlmacenOrigen As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents cboAlmacenDestino As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents cboEstado As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents cboRolDespacho As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTrf As DevExpress.XtraEditors.TextEdit
End Class
