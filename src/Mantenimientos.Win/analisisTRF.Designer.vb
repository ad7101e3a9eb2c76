<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class analisisTRF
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(analisisTRF))
    Me.components = New System.ComponentModel.Container()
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
    Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController()
    Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
    Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
    Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
    Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
    Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
    Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
    Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
    Me.cboInterface = New DevExpress.XtraEditors.LookUpEdit()
    Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
    Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
    Me.deFechaFin = New DevExpress.XtraEditors.DateEdit()
    Me.deFechaInicio = New DevExpress.XtraEditors.DateEdit()
    Me.btnBuscar = New DevExpress.XtraEditors.SimpleButton()
    Me.chkEstado = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
    Me.chkFlag = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
    Me.gvPrincipal = New DevExpress.XtraGrid.Views.Grid.GridView()
    Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn32 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn35 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn36 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn37 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn33 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn34 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn38 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn39 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn40 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn41 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn42 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn43 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn44 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn45 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.gcPrincipal = New DevExpress.XtraGrid.GridControl()
    Me.GridColumn46 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn47 = New DevExpress.XtraGrid.Columns.GridColumn()
    CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl1.SuspendLayout()
    CType(Me.cboInterface.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.deFechaFin.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.deFechaFin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.deFechaInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.deFechaInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.chkEstado, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.chkFlag, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.gvPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.gcPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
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
    Me.btnNuevo.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Left
    Me.btnNuevo.Id = 0
    Me.btnNuevo.LargeGlyph = My.Resources.Resources.add3
    Me.btnNuevo.Name = "btnNuevo"
    Me.btnNuevo.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
    '
    'btnEditar
    '
    Me.btnEditar.Caption = "Editar [F2]"
    Me.btnEditar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Left
    Me.btnEditar.Id = 1
    Me.btnEditar.LargeGlyph = My.Resources.Resources.edit
    Me.btnEditar.Name = "btnEditar"
    Me.btnEditar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
    '
    'btnAnular
    '
    Me.btnAnular.Caption = "Anular [F3]"
    Me.btnAnular.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Left
    Me.btnAnular.Id = 2
    Me.btnAnular.LargeGlyph = My.Resources.Resources.block2
    Me.btnAnular.Name = "btnAnular"
    Me.btnAnular.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
    '
    'btnEliminar
    '
    Me.btnEliminar.Caption = "Eliminar"
    Me.btnEliminar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Left
    Me.btnEliminar.Id = 3
    Me.btnEliminar.LargeGlyph = My.Resources.Resources.delete1
    Me.btnEliminar.Name = "btnEliminar"
    Me.btnEliminar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
    '
    'btnExportar
    '
    Me.btnExportar.Caption = "Exportar [F4]"
    Me.btnExportar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Left
    Me.btnExportar.Id = 4
    Me.btnExportar.LargeGlyph = My.Resources.Resources.excel_24
    Me.btnExportar.Name = "btnExportar"
    '
    'btnActualizar
    '
    Me.btnActualizar.Caption = "Actualizar [F5]"
    Me.btnActualizar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Left
    Me.btnActualizar.Id = 5
    Me.btnActualizar.LargeGlyph = My.Resources.Resources.refresh
    Me.btnActualizar.Name = "btnActualizar"
    '
    'btnAuditoria
    '
    Me.btnAuditoria.Caption = "Auditoria"
    Me.btnAuditoria.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Left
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
    'btnSalir
    '
    Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
    Me.btnSalir.Caption = "Salir"
    Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Left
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
    Me.barDockControlTop.Size = New System.Drawing.Size(1083, 0)
    '
    'barDockControlBottom
    '
    Me.barDockControlBottom.CausesValidation = False
    Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.barDockControlBottom.Location = New System.Drawing.Point(0, 300)
    Me.barDockControlBottom.Size = New System.Drawing.Size(1083, 34)
    '
    'barDockControlLeft
    '
    Me.barDockControlLeft.CausesValidation = False
    Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
    Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
    Me.barDockControlLeft.Size = New System.Drawing.Size(0, 300)
    '
    'barDockControlRight
    '
    Me.barDockControlRight.CausesValidation = False
    Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
    Me.barDockControlRight.Location = New System.Drawing.Point(1083, 0)
    Me.barDockControlRight.Size = New System.Drawing.Size(0, 300)
    '
    'AlertControl1
    '
    '
    'GroupControl1
    '
    Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.GroupControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
    Me.GroupControl1.Controls.Add(Me.LabelControl1)
    Me.GroupControl1.Controls.Add(Me.cboInterface)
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
    Me.GroupControl1.Size = New System.Drawing.Size(1085, 38)
    Me.GroupControl1.TabIndex = 8
    '
    'LabelControl1
    '
    Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelControl1.Location = New System.Drawing.Point(312, 11)
    Me.LabelControl1.Margin = New System.Windows.Forms.Padding(2)
    Me.LabelControl1.Name = "LabelControl1"
    Me.LabelControl1.Size = New System.Drawing.Size(94, 15)
    Me.LabelControl1.TabIndex = 252
    Me.LabelControl1.Text = "Tipo de Interface:"
    '
    'cboInterface
    '
    Me.cboInterface.EnterMoveNextControl = True
    Me.cboInterface.Location = New System.Drawing.Point(422, 8)
    Me.cboInterface.Name = "cboInterface"
    Me.cboInterface.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cboInterface.Properties.Appearance.Options.UseFont = True
    Me.cboInterface.Properties.Appearance.Options.UseTextOptions = True
    Me.cboInterface.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
    Me.cboInterface.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cboInterface.Properties.AppearanceDropDown.Options.UseFont = True
    Me.cboInterface.Properties.AppearanceDropDown.Options.UseTextOptions = True
    Me.cboInterface.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
    Me.cboInterface.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.cboInterface.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idinterfaces", "idinterfaces", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("interface", "interface")})
    Me.cboInterface.Properties.DisplayMember = "interface"
    Me.cboInterface.Properties.LookAndFeel.SkinName = "Black"
    Me.cboInterface.Properties.LookAndFeel.UseDefaultLookAndFeel = False
    Me.cboInterface.Properties.NullText = ""
    Me.cboInterface.Properties.ShowFooter = False
    Me.cboInterface.Properties.ShowHeader = False
    Me.cboInterface.Properties.ValueMember = "idinterfaces"
    Me.cboInterface.Size = New System.Drawing.Size(195, 22)
    Me.cboInterface.TabIndex = 251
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
    Me.deFechaFin.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Vista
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
    Me.deFechaInicio.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Vista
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
    Me.btnBuscar.Location = New System.Drawing.Point(637, 2)
    Me.btnBuscar.LookAndFeel.SkinName = "Blue"
    Me.btnBuscar.LookAndFeel.UseDefaultLookAndFeel = False
    Me.btnBuscar.Name = "btnBuscar"
    Me.btnBuscar.Size = New System.Drawing.Size(33, 30)
    Me.btnBuscar.TabIndex = 3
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
    Me.gvPrincipal.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn32, Me.GridColumn12, Me.GridColumn26, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn25, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn19, Me.GridColumn20, Me.GridColumn23, Me.GridColumn24, Me.GridColumn28, Me.GridColumn29, Me.GridColumn21, Me.GridColumn22, Me.GridColumn27, Me.GridColumn35, Me.GridColumn30, Me.GridColumn36, Me.GridColumn37, Me.GridColumn31, Me.GridColumn33, Me.GridColumn34, Me.GridColumn38, Me.GridColumn39, Me.GridColumn40, Me.GridColumn41, Me.GridColumn42, Me.GridColumn43, Me.GridColumn44, Me.GridColumn45, Me.GridColumn46, Me.GridColumn47})
    Me.gvPrincipal.GridControl = Me.gcPrincipal
    Me.gvPrincipal.Name = "gvPrincipal"
    Me.gvPrincipal.OptionsBehavior.Editable = False
    Me.gvPrincipal.OptionsMenu.EnableFooterMenu = False
    Me.gvPrincipal.OptionsMenu.EnableGroupPanelMenu = False
    Me.gvPrincipal.OptionsView.ColumnAutoWidth = False
    Me.gvPrincipal.OptionsView.ShowAutoFilterRow = True
    Me.gvPrincipal.OptionsView.ShowFooter = True
    Me.gvPrincipal.OptionsView.ShowGroupPanel = False
    '
    'GridColumn1
    '
    Me.GridColumn1.Caption = "Activo"
    Me.GridColumn1.ColumnEdit = Me.chkEstado
    Me.GridColumn1.FieldName = "CODIGO_ESTADO"
    Me.GridColumn1.Name = "GridColumn1"
    '
    'GridColumn2
    '
    Me.GridColumn2.Caption = "GridColumn2"
    Me.GridColumn2.ColumnEdit = Me.chkFlag
    Me.GridColumn2.Name = "GridColumn2"
    '
    'GridColumn3
    '
    Me.GridColumn3.Caption = "id"
    Me.GridColumn3.Name = "GridColumn3"
    '
    'GridColumn4
    '
    Me.GridColumn4.Caption = "Nro TRF"
    Me.GridColumn4.FieldName = "idreposicion"
    Me.GridColumn4.Name = "GridColumn4"
    Me.GridColumn4.Visible = True
    Me.GridColumn4.VisibleIndex = 0
    '
    'GridColumn5
    '
    Me.GridColumn5.Caption = "Fecha Emisión"
    Me.GridColumn5.FieldName = "fecha_emision"
    Me.GridColumn5.Name = "GridColumn5"
    Me.GridColumn5.Visible = True
    Me.GridColumn5.VisibleIndex = 1
    '
    'GridColumn6
    '
    Me.GridColumn6.Caption = "Fecha Vencimiento"
    Me.GridColumn6.FieldName = "fecha_vence"
    Me.GridColumn6.Name = "GridColumn6"
    Me.GridColumn6.Visible = True
    Me.GridColumn6.VisibleIndex = 2
    '
    'GridColumn7
    '
    Me.GridColumn7.Caption = "Código"
    Me.GridColumn7.FieldName = "codigo_producto"
    Me.GridColumn7.Name = "GridColumn7"
    Me.GridColumn7.Visible = True
    Me.GridColumn7.VisibleIndex = 11
    '
    'GridColumn8
    '
    Me.GridColumn8.Caption = "Producto"
    Me.GridColumn8.FieldName = "producto"
    Me.GridColumn8.Name = "GridColumn8"
    Me.GridColumn8.Visible = True
    Me.GridColumn8.VisibleIndex = 12
    '
    'GridColumn9
    '
    Me.GridColumn9.Caption = "Cantidad Solicitada"
    Me.GridColumn9.DisplayFormat.FormatString = "#,0.00"
    Me.GridColumn9.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.GridColumn9.FieldName = "cantidad"
    Me.GridColumn9.Name = "GridColumn9"
    Me.GridColumn9.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cantidad", "{0:#,0.00}")})
    Me.GridColumn9.Visible = True
    Me.GridColumn9.VisibleIndex = 13
    '
    'GridColumn10
    '
    Me.GridColumn10.Caption = "Cantidad Replicada"
    Me.GridColumn10.DisplayFormat.FormatString = "#,0.00"
    Me.GridColumn10.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.GridColumn10.FieldName = "cantidad_atendida"
    Me.GridColumn10.Name = "GridColumn10"
    Me.GridColumn10.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cantidad_atendida", "{0:#,0.00}")})
    Me.GridColumn10.Visible = True
    Me.GridColumn10.VisibleIndex = 14
    '
    'GridColumn11
    '
    Me.GridColumn11.Caption = "Cantidad Asignada"
    Me.GridColumn11.DisplayFormat.FormatString = "#,0.00"
    Me.GridColumn11.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.GridColumn11.FieldName = "cantidad_asignada"
    Me.GridColumn11.Name = "GridColumn11"
    Me.GridColumn11.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cantidad_asignada", "{0:#,0.00}")})
    Me.GridColumn11.Visible = True
    Me.GridColumn11.VisibleIndex = 15
    '
    'GridColumn32
    '
    Me.GridColumn32.Caption = "Cantidad Entregada"
    Me.GridColumn32.DisplayFormat.FormatString = "#,0.00"
    Me.GridColumn32.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.GridColumn32.FieldName = "cantidad_entregada"
    Me.GridColumn32.Name = "GridColumn32"
    Me.GridColumn32.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cantidad_entregada", "{0:#,0.00}")})
    Me.GridColumn32.Visible = True
    Me.GridColumn32.VisibleIndex = 16
    '
    'GridColumn12
    '
    Me.GridColumn12.Caption = "Cantidad Despachada"
    Me.GridColumn12.DisplayFormat.FormatString = "#,0.00"
    Me.GridColumn12.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.GridColumn12.FieldName = "cantidad_despachada"
    Me.GridColumn12.Name = "GridColumn12"
    Me.GridColumn12.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cantidad_despachada", "{0:#,0.00}")})
    Me.GridColumn12.Visible = True
    Me.GridColumn12.VisibleIndex = 17
    '
    'GridColumn26
    '
    Me.GridColumn26.Caption = "GR"
    Me.GridColumn26.FieldName = "Guia"
    Me.GridColumn26.Name = "GridColumn26"
    Me.GridColumn26.Visible = True
    Me.GridColumn26.VisibleIndex = 21
    '
    'GridColumn13
    '
    Me.GridColumn13.Caption = "Almacén Origen"
    Me.GridColumn13.FieldName = "almacenOrigen"
    Me.GridColumn13.Name = "GridColumn13"
    Me.GridColumn13.Visible = True
    Me.GridColumn13.VisibleIndex = 18
    '
    'GridColumn14
    '
    Me.GridColumn14.Caption = "Almacén Destino"
    Me.GridColumn14.FieldName = "AlmacenDestino"
    Me.GridColumn14.Name = "GridColumn14"
    Me.GridColumn14.Visible = True
    Me.GridColumn14.VisibleIndex = 19
    '
    'GridColumn15
    '
    Me.GridColumn15.Caption = "Local"
    Me.GridColumn15.FieldName = "local"
    Me.GridColumn15.Name = "GridColumn15"
    Me.GridColumn15.Visible = True
    Me.GridColumn15.VisibleIndex = 22
    '
    'GridColumn25
    '
    Me.GridColumn25.Caption = "Local Destino"
    Me.GridColumn25.FieldName = "LocalDestino"
    Me.GridColumn25.Name = "GridColumn25"
    Me.GridColumn25.Visible = True
    Me.GridColumn25.VisibleIndex = 24
    '
    'GridColumn16
    '
    Me.GridColumn16.Caption = "Tipo"
    Me.GridColumn16.FieldName = "tipo"
    Me.GridColumn16.Name = "GridColumn16"
    Me.GridColumn16.Visible = True
    Me.GridColumn16.VisibleIndex = 23
    '
    'GridColumn17
    '
    Me.GridColumn17.Caption = "Estado"
    Me.GridColumn17.FieldName = "estado"
    Me.GridColumn17.Name = "GridColumn17"
    Me.GridColumn17.Visible = True
    Me.GridColumn17.VisibleIndex = 26
    '
    'GridColumn18
    '
    Me.GridColumn18.Caption = "Empresa"
    Me.GridColumn18.FieldName = "empresa"
    Me.GridColumn18.Name = "GridColumn18"
    Me.GridColumn18.Visible = True
    Me.GridColumn18.VisibleIndex = 27
    '
    'GridColumn19
    '
    Me.GridColumn19.Caption = "Predistribuido"
    Me.GridColumn19.ColumnEdit = Me.chkFlag
    Me.GridColumn19.FieldName = "FLAG_PREDISTRIBUIDA"
    Me.GridColumn19.Name = "GridColumn19"
    Me.GridColumn19.Visible = True
    Me.GridColumn19.VisibleIndex = 34
    '
    'GridColumn20
    '
    Me.GridColumn20.Caption = "Enviado Torbetor"
    Me.GridColumn20.ColumnEdit = Me.chkFlag
    Me.GridColumn20.FieldName = "FLAG_ENVIADO"
    Me.GridColumn20.Name = "GridColumn20"
    Me.GridColumn20.Visible = True
    Me.GridColumn20.VisibleIndex = 35
    '
    'GridColumn23
    '
    Me.GridColumn23.Caption = "Nro Orden"
    Me.GridColumn23.FieldName = "numero_orden"
    Me.GridColumn23.Name = "GridColumn23"
    Me.GridColumn23.Visible = True
    Me.GridColumn23.VisibleIndex = 29
    '
    'GridColumn24
    '
    Me.GridColumn24.Caption = "Proveedor"
    Me.GridColumn24.FieldName = "proveedor"
    Me.GridColumn24.Name = "GridColumn24"
    Me.GridColumn24.Visible = True
    Me.GridColumn24.VisibleIndex = 28
    '
    'GridColumn28
    '
    Me.GridColumn28.Caption = "PE"
    Me.GridColumn28.FieldName = "pe"
    Me.GridColumn28.Name = "GridColumn28"
    Me.GridColumn28.Visible = True
    Me.GridColumn28.VisibleIndex = 30
    '
    'GridColumn29
    '
    Me.GridColumn29.Caption = "Cant. PE"
    Me.GridColumn29.DisplayFormat.FormatString = "#,0.00"
    Me.GridColumn29.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.GridColumn29.FieldName = "cantidad_pe"
    Me.GridColumn29.Name = "GridColumn29"
    Me.GridColumn29.Visible = True
    Me.GridColumn29.VisibleIndex = 31
    '
    'GridColumn21
    '
    Me.GridColumn21.Caption = "Usuario Creación"
    Me.GridColumn21.FieldName = "usuario_creacion"
    Me.GridColumn21.Name = "GridColumn21"
    Me.GridColumn21.Visible = True
    Me.GridColumn21.VisibleIndex = 33
    '
    'GridColumn22
    '
    Me.GridColumn22.Caption = "Fecha Creación"
    Me.GridColumn22.FieldName = "fecha_creacion"
    Me.GridColumn22.Name = "GridColumn22"
    Me.GridColumn22.Visible = True
    Me.GridColumn22.VisibleIndex = 32
    '
    'GridColumn27
    '
    Me.GridColumn27.Caption = "Automático"
    Me.GridColumn27.ColumnEdit = Me.chkFlag
    Me.GridColumn27.FieldName = "flag_automatico"
    Me.GridColumn27.Name = "GridColumn27"
    Me.GridColumn27.Visible = True
    Me.GridColumn27.VisibleIndex = 36
    '
    'GridColumn35
    '
    Me.GridColumn35.Caption = "Temporada"
    Me.GridColumn35.FieldName = "TEMPORADA"
    Me.GridColumn35.Name = "GridColumn35"
    Me.GridColumn35.Visible = True
    Me.GridColumn35.VisibleIndex = 3
    '
    'GridColumn30
    '
    Me.GridColumn30.Caption = "Marca"
    Me.GridColumn30.FieldName = "marca"
    Me.GridColumn30.Name = "GridColumn30"
    Me.GridColumn30.Visible = True
    Me.GridColumn30.VisibleIndex = 4
    '
    'GridColumn36
    '
    Me.GridColumn36.Caption = "Categoria"
    Me.GridColumn36.FieldName = "CATEGORIA"
    Me.GridColumn36.Name = "GridColumn36"
    Me.GridColumn36.Visible = True
    Me.GridColumn36.VisibleIndex = 6
    '
    'GridColumn37
    '
    Me.GridColumn37.Caption = "Linea"
    Me.GridColumn37.FieldName = "LINEA"
    Me.GridColumn37.Name = "GridColumn37"
    Me.GridColumn37.Visible = True
    Me.GridColumn37.VisibleIndex = 7
    '
    'GridColumn31
    '
    Me.GridColumn31.Caption = "Rol Pedido"
    Me.GridColumn31.FieldName = "ROL_PEDIDO"
    Me.GridColumn31.Name = "GridColumn31"
    Me.GridColumn31.Visible = True
    Me.GridColumn31.VisibleIndex = 37
    '
    'GridColumn33
    '
    Me.GridColumn33.Caption = "Fecha Atendido"
    Me.GridColumn33.DisplayFormat.FormatString = "d"
    Me.GridColumn33.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
    Me.GridColumn33.FieldName = "fecha_atentido"
    Me.GridColumn33.Name = "GridColumn33"
    Me.GridColumn33.Visible = True
    Me.GridColumn33.VisibleIndex = 20
    '
    'GridColumn34
    '
    Me.GridColumn34.Caption = "Glosa"
    Me.GridColumn34.FieldName = "glosa"
    Me.GridColumn34.Name = "GridColumn34"
    Me.GridColumn34.Visible = True
    Me.GridColumn34.VisibleIndex = 25
    '
    'GridColumn38
    '
    Me.GridColumn38.Caption = "Estado GR"
    Me.GridColumn38.FieldName = "estado_gr"
    Me.GridColumn38.Name = "GridColumn38"
    Me.GridColumn38.Visible = True
    Me.GridColumn38.VisibleIndex = 38
    '
    'GridColumn39
    '
    Me.GridColumn39.Caption = "Fecha GR"
    Me.GridColumn39.FieldName = "fecha_creacion_gr"
    Me.GridColumn39.Name = "GridColumn39"
    Me.GridColumn39.Visible = True
    Me.GridColumn39.VisibleIndex = 39
    '
    'GridColumn40
    '
    Me.GridColumn40.Caption = "Coleccion"
    Me.GridColumn40.FieldName = "COLECCION"
    Me.GridColumn40.Name = "GridColumn40"
    Me.GridColumn40.Visible = True
    Me.GridColumn40.VisibleIndex = 9
    '
    'GridColumn41
    '
    Me.GridColumn41.Caption = "SubCategoria"
    Me.GridColumn41.FieldName = "SUBCATEGORIA"
    Me.GridColumn41.Name = "GridColumn41"
    Me.GridColumn41.Visible = True
    Me.GridColumn41.VisibleIndex = 10
    Me.GridColumn41.Width = 86
    '
    'GridColumn42
    '
    Me.GridColumn42.Caption = "SubLinea"
    Me.GridColumn42.FieldName = "SUBLINEA"
    Me.GridColumn42.Name = "GridColumn42"
    Me.GridColumn42.Visible = True
    Me.GridColumn42.VisibleIndex = 8
    '
    'GridColumn43
    '
    Me.GridColumn43.Caption = "Marca Tienda"
    Me.GridColumn43.FieldName = "marca_tienda"
    Me.GridColumn43.Name = "GridColumn43"
    Me.GridColumn43.Visible = True
    Me.GridColumn43.VisibleIndex = 5
    Me.GridColumn43.Width = 86
    '
    'GridColumn44
    '
    Me.GridColumn44.Caption = "Cliente"
    Me.GridColumn44.FieldName = "persona"
    Me.GridColumn44.Name = "GridColumn44"
    '
    'GridColumn45
    '
    Me.GridColumn45.Caption = "Dirección Cliente"
    Me.GridColumn45.FieldName = "direccion_cliente"
    Me.GridColumn45.Name = "GridColumn45"
    '
    'gcPrincipal
    '
    Me.gcPrincipal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.gcPrincipal.Location = New System.Drawing.Point(0, 38)
    Me.gcPrincipal.LookAndFeel.SkinName = "Blue"
    Me.gcPrincipal.LookAndFeel.UseDefaultLookAndFeel = False
    Me.gcPrincipal.MainView = Me.gvPrincipal
    Me.gcPrincipal.Name = "gcPrincipal"
    Me.gcPrincipal.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkEstado, Me.chkFlag})
    Me.gcPrincipal.Size = New System.Drawing.Size(1083, 263)
    Me.gcPrincipal.TabIndex = 1
    Me.gcPrincipal.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvPrincipal})
    '
    'GridColumn46
    '
    Me.GridColumn46.Caption = "idcliente"
    Me.GridColumn46.FieldName = "idpersona"
    Me.GridColumn46.Name = "GridColumn46"
    '
    'GridColumn47
    '
    Me.GridColumn47.Caption = "ubigeo"
    Me.GridColumn47.FieldName = "ubigeo"
    Me.GridColumn47.Name = "GridColumn47"
    '
    'analisisTRF
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(1083, 334)
    Me.Controls.Add(Me.GroupControl1)
    Me.Controls.Add(Me.gcPrincipal)
    Me.Controls.Add(Me.barDockControlLeft)
    Me.Controls.Add(Me.barDockControlRight)
    Me.Controls.Add(Me.barDockControlBottom)
    Me.Controls.Add(Me.barDockControlTop)
    Me.Name = "analisisTRF"
    Me.Text = "Análisis de TRF"
    CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupControl1.ResumeLayout(False)
    Me.GroupControl1.PerformLayout()
    CType(Me.cboInterface.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.deFechaFin.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.deFechaFin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.deFechaInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.deFechaInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.chkEstado, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.chkFlag, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.gvPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.gcPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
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
  Friend WithEvents deFechaFin As DevExpress.XtraEditors.DateEdit
  Friend WithEvents deFechaInicio As DevExpress.XtraEditors.DateEdit
  Friend WithEvents btnBuscar As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents gcPrincipal As DevExpress.XtraGrid.GridControl
  Friend WithEvents gvPrincipal As DevExpress.XtraGrid.Views.Grid.GridView
  Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents chkEstado As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
  Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents chkFlag As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
  Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn27 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn29 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn30 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn31 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn32 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn33 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn34 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
  Friend WithEvents cboInterface As DevExpress.XtraEditors.LookUpEdit
  Friend WithEvents GridColumn35 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn36 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn37 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn38 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn39 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn40 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn41 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn42 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn43 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn44 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn45 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn46 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn47 As DevExpress.XtraGrid.Columns.GridColumn
End Class
