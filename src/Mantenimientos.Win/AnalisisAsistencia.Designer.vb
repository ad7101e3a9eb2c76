<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class AnalisisAsistencia
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AnalisisAsistencia))
        Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition2 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Me.colCodEstado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.btnExportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnActualizar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.btnNuevo = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnEditar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnAuditoria = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarLargeButtonItem1 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnEliminar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.XtraGridBlending1 = New DevExpress.XtraGrid.Blending.XtraGridBlending()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.deFechaFin = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.deFechaInicio = New DevExpress.XtraEditors.DateEdit()
        Me.btnBuscar = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridSplitContainer1 = New DevExpress.XtraGrid.GridSplitContainer()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.deFechaFin.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaFin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.GridSplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GridSplitContainer1.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colCodEstado
        '
        Me.colCodEstado.Caption = "Entró"
        Me.colCodEstado.FieldName = "entro"
        Me.colCodEstado.Name = "colCodEstado"
        Me.colCodEstado.OptionsColumn.AllowEdit = False
        Me.colCodEstado.Visible = True
        Me.colCodEstado.VisibleIndex = 7
        Me.colCodEstado.Width = 72
        '
        'AlertControl1
        '
        Me.AlertControl1.LookAndFeel.SkinName = "Blue"
        Me.AlertControl1.LookAndFeel.UseDefaultLookAndFeel = False
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2})
        Me.BarManager1.Controller = Me.BarAndDockingController1
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnSalir, Me.btnExportar, Me.BarStaticItem1, Me.btnNuevo, Me.btnEditar, Me.btnActualizar, Me.BarEditItem1, Me.btnAuditoria, Me.BarLargeButtonItem1, Me.btnEliminar})
        Me.BarManager1.MaxItemId = 92
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.RepositoryItemMarqueeProgressBar1})
        Me.BarManager1.StatusBar = Me.Bar2
        '
        'Bar2
        '
        Me.Bar2.BarAppearance.Normal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bar2.BarAppearance.Normal.Options.UseFont = True
        Me.Bar2.BarName = "Custom 4"
        Me.Bar2.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnActualizar, True), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Width, Me.BarEditItem1, "", True, True, True, 191), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar2.OptionsBar.AllowQuickCustomization = False
        Me.Bar2.OptionsBar.DrawDragBorder = False
        Me.Bar2.OptionsBar.MultiLine = True
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.Text = "Custom 4"
        '
        'btnExportar
        '
        Me.btnExportar.Caption = "Exportar [F4]"
        Me.btnExportar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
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
        Me.btnActualizar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnActualizar.Id = 83
        Me.btnActualizar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnActualizar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnActualizar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.btnActualizar.LargeGlyph = CType(resources.GetObject("btnActualizar.LargeGlyph"), System.Drawing.Image)
        Me.btnActualizar.Name = "btnActualizar"
        '
        'BarEditItem1
        '
        Me.BarEditItem1.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarEditItem1.Caption = "BarEditItem1"
        Me.BarEditItem1.Edit = Me.RepositoryItemMarqueeProgressBar1
        Me.BarEditItem1.Id = 88
        Me.BarEditItem1.Name = "BarEditItem1"
        Me.BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        '
        'RepositoryItemMarqueeProgressBar1
        '
        Me.RepositoryItemMarqueeProgressBar1.LookAndFeel.SkinName = "VS2010"
        Me.RepositoryItemMarqueeProgressBar1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RepositoryItemMarqueeProgressBar1.Name = "RepositoryItemMarqueeProgressBar1"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnSalir.Caption = "Salir [ESC]"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnSalir.Id = 74
        Me.btnSalir.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalir.ItemAppearance.Normal.Options.UseFont = True
        Me.btnSalir.LargeGlyph = CType(resources.GetObject("btnSalir.LargeGlyph"), System.Drawing.Image)
        Me.btnSalir.Name = "btnSalir"
        '
        'BarAndDockingController1
        '
        Me.BarAndDockingController1.AppearancesDocking.PanelCaption.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarAndDockingController1.AppearancesDocking.PanelCaption.Options.UseFont = True
        Me.BarAndDockingController1.AppearancesDocking.PanelCaption.Options.UseTextOptions = True
        Me.BarAndDockingController1.AppearancesDocking.PanelCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarAndDockingController1.AppearancesDocking.PanelCaptionActive.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarAndDockingController1.AppearancesDocking.PanelCaptionActive.Options.UseFont = True
        Me.BarAndDockingController1.AppearancesDocking.PanelCaptionActive.Options.UseTextOptions = True
        Me.BarAndDockingController1.AppearancesDocking.PanelCaptionActive.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarAndDockingController1.AppearancesRibbon.PageGroupCaption.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarAndDockingController1.AppearancesRibbon.PageGroupCaption.Options.UseFont = True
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
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlTop.Size = New System.Drawing.Size(1030, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 546)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1030, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 546)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1030, 0)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 546)
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Border = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.BarStaticItem1.Caption = "Almacenes"
        Me.BarStaticItem1.Glyph = CType(resources.GetObject("BarStaticItem1.Glyph"), System.Drawing.Image)
        Me.BarStaticItem1.Id = 77
        Me.BarStaticItem1.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarStaticItem1.ItemAppearance.Normal.Options.UseFont = True
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'btnNuevo
        '
        Me.btnNuevo.Caption = "Nuevo [F1]"
        Me.btnNuevo.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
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
        Me.btnEditar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnEditar.Id = 81
        Me.btnEditar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEditar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnEditar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F2)
        Me.btnEditar.LargeGlyph = CType(resources.GetObject("btnEditar.LargeGlyph"), System.Drawing.Image)
        Me.btnEditar.Name = "btnEditar"
        '
        'btnAuditoria
        '
        Me.btnAuditoria.Caption = "Auditoria [F12]"
        Me.btnAuditoria.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnAuditoria.Id = 89
        Me.btnAuditoria.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnAuditoria.ItemAppearance.Normal.Options.UseFont = True
        Me.btnAuditoria.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F12)
        Me.btnAuditoria.LargeGlyph = CType(resources.GetObject("btnAuditoria.LargeGlyph"), System.Drawing.Image)
        Me.btnAuditoria.Name = "btnAuditoria"
        '
        'BarLargeButtonItem1
        '
        Me.BarLargeButtonItem1.Caption = "BarLargeButtonItem1"
        Me.BarLargeButtonItem1.Id = 90
        Me.BarLargeButtonItem1.Name = "BarLargeButtonItem1"
        '
        'btnEliminar
        '
        Me.btnEliminar.Caption = "Eliminar [F3]"
        Me.btnEliminar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnEliminar.Id = 91
        Me.btnEliminar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F3)
        Me.btnEliminar.LargeGlyph = Global.Mantenimientos.Win.My.Resources.Resources.delete2
        Me.btnEliminar.Name = "btnEliminar"
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'XtraGridBlending1
        '
        Me.XtraGridBlending1.AlphaStyles.AddReplace("Empty", 255)
        Me.XtraGridBlending1.AlphaStyles.AddReplace("FocusedRow", 20)
        Me.XtraGridBlending1.AlphaStyles.AddReplace("SelectedRow", 20)
        Me.XtraGridBlending1.AlphaStyles.AddReplace("Row", 255)
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.deFechaFin)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.deFechaInicio)
        Me.GroupControl1.Controls.Add(Me.btnBuscar)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(1030, 60)
        Me.GroupControl1.TabIndex = 12
        Me.GroupControl1.Text = "GroupControl1"
        '
        'deFechaFin
        '
        Me.deFechaFin.EditValue = Nothing
        Me.deFechaFin.EnterMoveNextControl = True
        Me.deFechaFin.Location = New System.Drawing.Point(195, 22)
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
        Me.deFechaFin.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFechaFin.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Vista
        Me.deFechaFin.Properties.LookAndFeel.SkinName = "Black"
        Me.deFechaFin.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deFechaFin.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        Me.deFechaFin.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[False]
        Me.deFechaFin.Size = New System.Drawing.Size(90, 22)
        Me.deFechaFin.TabIndex = 320
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl2.Location = New System.Drawing.Point(26, 24)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(24, 16)
        Me.LabelControl2.TabIndex = 326
        Me.LabelControl2.Text = "De :"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl1.Location = New System.Drawing.Point(170, 24)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(20, 16)
        Me.LabelControl1.TabIndex = 325
        Me.LabelControl1.Text = "Al :"
        '
        'deFechaInicio
        '
        Me.deFechaInicio.EditValue = Nothing
        Me.deFechaInicio.EnterMoveNextControl = True
        Me.deFechaInicio.Location = New System.Drawing.Point(55, 22)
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
        Me.deFechaInicio.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFechaInicio.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Vista
        Me.deFechaInicio.Properties.LookAndFeel.SkinName = "Black"
        Me.deFechaInicio.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deFechaInicio.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        Me.deFechaInicio.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[False]
        Me.deFechaInicio.Size = New System.Drawing.Size(90, 22)
        Me.deFechaInicio.TabIndex = 319
        '
        'btnBuscar
        '
        Me.btnBuscar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnBuscar.Appearance.Options.UseFont = True
        Me.btnBuscar.Image = CType(resources.GetObject("btnBuscar.Image"), System.Drawing.Image)
        Me.btnBuscar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.btnBuscar.Location = New System.Drawing.Point(319, 19)
        Me.btnBuscar.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(37, 29)
        Me.btnBuscar.TabIndex = 323
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 66)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1030, 480)
        Me.XtraTabControl1.TabIndex = 22
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GridSplitContainer1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1025, 454)
        Me.XtraTabPage1.Text = "Análisis de Asistencia"
        '
        'GridSplitContainer1
        '
        Me.GridSplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridSplitContainer1.Grid = Me.GridControl2
        Me.GridSplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.GridSplitContainer1.Name = "GridSplitContainer1"
        '
        'GridSplitContainer1.Panel1
        '
        Me.GridSplitContainer1.Panel1.Controls.Add(Me.GridControl2)
        Me.GridSplitContainer1.Size = New System.Drawing.Size(1025, 454)
        Me.GridSplitContainer1.TabIndex = 0
        '
        'GridControl2
        '
        Me.GridControl2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(1)
        Me.GridControl2.Location = New System.Drawing.Point(0, 0)
        Me.GridControl2.LookAndFeel.SkinName = "Blue"
        Me.GridControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl2.MainView = Me.GridView1
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(1025, 454)
        Me.GridControl2.TabIndex = 9
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn15, Me.GridColumn7, Me.GridColumn2, Me.GridColumn3, Me.GridColumn8, Me.GridColumn5, Me.GridColumn1, Me.colCodEstado, Me.GridColumn6, Me.GridColumn14, Me.GridColumn13, Me.GridColumn12, Me.GridColumn11, Me.GridColumn10, Me.GridColumn9, Me.GridColumn4, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn19, Me.GridColumn20})
        Me.GridView1.FixedLineWidth = 1
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        StyleFormatCondition1.ApplyToRow = True
        StyleFormatCondition1.Column = Me.colCodEstado
        StyleFormatCondition1.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition1.Value1 = "01"
        StyleFormatCondition2.ApplyToRow = True
        StyleFormatCondition2.Column = Me.colCodEstado
        StyleFormatCondition2.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition2.Value1 = "02"
        Me.GridView1.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition1, StyleFormatCondition2})
        Me.GridView1.GridControl = Me.GridControl2
        Me.GridView1.GroupFormat = "{2}  {1}"
        Me.GridView1.GroupPanelText = "Arrastre aqui las columnas que desea agrupar"
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AllowIncrementalSearch = True
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsPrint.AutoWidth = False
        Me.GridView1.OptionsPrint.PrintDetails = True
        Me.GridView1.OptionsPrint.PrintFilterInfo = True
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsView.AutoCalcPreviewLineCount = True
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.Button
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Dia Semana"
        Me.GridColumn15.FieldName = "dia_semana"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 4
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Apellidos"
        Me.GridColumn7.FieldName = "apellidos"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 0
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Nombres"
        Me.GridColumn2.FieldName = "nombres"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "idpersona", "Total de registros: {0: #,#0}")})
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 261
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Num. Doc."
        Me.GridColumn3.FieldName = "num_doc"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 74
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Grupo"
        Me.GridColumn8.FieldName = "grupo"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 3
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Fecha"
        Me.GridColumn5.FieldName = "fecha"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 5
        Me.GridColumn5.Width = 91
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Turno"
        Me.GridColumn1.FieldName = "turno"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 6
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Hora Ingreso"
        Me.GridColumn6.FieldName = "horario_ingreso"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 8
        Me.GridColumn6.Width = 100
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Tardanzas"
        Me.GridColumn14.FieldName = "tardanzas"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 9
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Salió"
        Me.GridColumn13.FieldName = "salio"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 10
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Hora Salida"
        Me.GridColumn12.FieldName = "horario_salida"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 11
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Adelanto"
        Me.GridColumn11.FieldName = "adelanto"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 12
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Horas Extras"
        Me.GridColumn10.FieldName = "horas_extras"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 13
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Horas No Trabajadas"
        Me.GridColumn9.FieldName = "horas_no_trabajadas"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 14
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Horas Trabajadas"
        Me.GridColumn4.FieldName = "horas_trabajadas"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 15
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Tardanzas Decimal"
        Me.GridColumn16.FieldName = "tardanzas_decimal"
        Me.GridColumn16.Name = "GridColumn16"
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Adelanto Decimal"
        Me.GridColumn17.FieldName = "adelanto_decimal"
        Me.GridColumn17.Name = "GridColumn17"
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Horas Extras Decimal"
        Me.GridColumn18.FieldName = "horas_extras_decimal"
        Me.GridColumn18.Name = "GridColumn18"
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "Horas No Trabajadas Decimal"
        Me.GridColumn19.FieldName = "horas_no_trabajadas_decimal"
        Me.GridColumn19.Name = "GridColumn19"
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "Horas Trabajadas Decimal"
        Me.GridColumn20.FieldName = "horas_trabajadas_decimal"
        Me.GridColumn20.Name = "GridColumn20"
        '
        'AnalisisAsistencia
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1030, 580)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookAndFeel.SkinName = "Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "AnalisisAsistencia"
        Me.Text = "Reporte de Marcaciones"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.deFechaFin.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaFin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.GridSplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GridSplitContainer1.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnExportar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents btnNuevo As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnEditar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents btnActualizar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents btnAuditoria As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents XtraGridBlending1 As DevExpress.XtraGrid.Blending.XtraGridBlending
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents deFechaFin As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deFechaInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents btnBuscar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BarLargeButtonItem1 As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCodEstado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridSplitContainer1 As DevExpress.XtraGrid.GridSplitContainer
    Friend WithEvents btnEliminar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn

End Class
