<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RegistrarHorario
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RegistrarHorario))
    Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
    Dim StyleFormatCondition2 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
    Me.horario = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.RepositoryItemTimeEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit()
    Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
    Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
    Me.Bar2 = New DevExpress.XtraBars.Bar()
    Me.btnNuevo = New DevExpress.XtraBars.BarLargeButtonItem()
    Me.btnEliminar = New DevExpress.XtraBars.BarLargeButtonItem()
    Me.btnExportar = New DevExpress.XtraBars.BarLargeButtonItem()
    Me.btnAuditoria = New DevExpress.XtraBars.BarLargeButtonItem()
    Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
    Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
    Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
    Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
    Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
    Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
    Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
    Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
    Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
    Me.btnEditar = New DevExpress.XtraBars.BarLargeButtonItem()
    Me.btnActualizar = New DevExpress.XtraBars.BarLargeButtonItem()
    Me.BarLargeButtonItem1 = New DevExpress.XtraBars.BarLargeButtonItem()
    Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
    Me.XtraGridBlending1 = New DevExpress.XtraGrid.Blending.XtraGridBlending()
    Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
    Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
    Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
    Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.RepositoryItemTimeEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit()
    Me.idauditoria = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.codigo_horario = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
    Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
    Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
    Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
    Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
    Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
    Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
    Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
    Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
    CType(Me.RepositoryItemTimeEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.TableLayoutPanel1.SuspendLayout()
    CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RepositoryItemTimeEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.TableLayoutPanel2.SuspendLayout()
    Me.SuspendLayout()
    '
    'horario
    '
    Me.horario.Caption = "Entrada"
    Me.horario.ColumnEdit = Me.RepositoryItemTimeEdit1
    Me.horario.FieldName = "maring"
    Me.horario.Name = "horario"
    Me.horario.OptionsColumn.AllowEdit = False
    Me.horario.Visible = True
    Me.horario.VisibleIndex = 3
    Me.horario.Width = 77
    '
    'RepositoryItemTimeEdit1
    '
    Me.RepositoryItemTimeEdit1.AutoHeight = False
    Me.RepositoryItemTimeEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.RepositoryItemTimeEdit1.Mask.EditMask = "hh:mm tt"
    Me.RepositoryItemTimeEdit1.Name = "RepositoryItemTimeEdit1"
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
    Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnNuevo, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnEliminar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAuditoria, True), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Width, Me.BarEditItem1, "", False, True, True, 191), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
    Me.Bar2.OptionsBar.AllowQuickCustomization = False
    Me.Bar2.OptionsBar.DrawDragBorder = False
    Me.Bar2.OptionsBar.MultiLine = True
    Me.Bar2.OptionsBar.UseWholeRow = True
    Me.Bar2.Text = "Custom 4"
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
    'btnEliminar
    '
    Me.btnEliminar.Caption = "Editar"
    Me.btnEliminar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
    Me.btnEliminar.Id = 91
    Me.btnEliminar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
    Me.btnEliminar.ItemAppearance.Normal.Options.UseFont = True
    Me.btnEliminar.LargeGlyph = My.Resources.Resources.edit
    Me.btnEliminar.Name = "btnEliminar"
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
    'btnAuditoria
    '
    Me.btnAuditoria.Caption = "Auditoria [F12]"
    Me.btnAuditoria.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
    Me.btnAuditoria.Id = 89
    Me.btnAuditoria.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
    Me.btnAuditoria.ItemAppearance.Normal.Options.UseFont = True
    Me.btnAuditoria.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F12)
    Me.btnAuditoria.LargeGlyph = CType(resources.GetObject("btnAuditoria.LargeGlyph"), System.Drawing.Image)
    Me.btnAuditoria.Name = "btnAuditoria"
    '
    'BarEditItem1
    '
    Me.BarEditItem1.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
    Me.BarEditItem1.Caption = "BarEditItem1"
    Me.BarEditItem1.Edit = Me.RepositoryItemMarqueeProgressBar1
    Me.BarEditItem1.Id = 88
    Me.BarEditItem1.Name = "BarEditItem1"
    Me.BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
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
    Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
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
    Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
    Me.barDockControlTop.Size = New System.Drawing.Size(1608, 0)
    '
    'barDockControlBottom
    '
    Me.barDockControlBottom.CausesValidation = False
    Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.barDockControlBottom.Location = New System.Drawing.Point(0, 628)
    Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
    Me.barDockControlBottom.Size = New System.Drawing.Size(1608, 40)
    '
    'barDockControlLeft
    '
    Me.barDockControlLeft.CausesValidation = False
    Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
    Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
    Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
    Me.barDockControlLeft.Size = New System.Drawing.Size(0, 628)
    '
    'barDockControlRight
    '
    Me.barDockControlRight.CausesValidation = False
    Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
    Me.barDockControlRight.Location = New System.Drawing.Point(1608, 0)
    Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
    Me.barDockControlRight.Size = New System.Drawing.Size(0, 628)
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
    'BarLargeButtonItem1
    '
    Me.BarLargeButtonItem1.Caption = "BarLargeButtonItem1"
    Me.BarLargeButtonItem1.Id = 90
    Me.BarLargeButtonItem1.Name = "BarLargeButtonItem1"
    '
    'RepositoryItemCheckEdit1
    '
    Me.RepositoryItemCheckEdit1.AutoHeight = False
    Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
    '
    'XtraGridBlending1
    '
    Me.XtraGridBlending1.AlphaStyles.AddReplace("Empty", 255)
    Me.XtraGridBlending1.AlphaStyles.AddReplace("FocusedRow", 20)
    Me.XtraGridBlending1.AlphaStyles.AddReplace("SelectedRow", 20)
    Me.XtraGridBlending1.AlphaStyles.AddReplace("Row", 255)
    '
    'TableLayoutPanel1
    '
    Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.TableLayoutPanel1.ColumnCount = 1
    Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
    Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
    Me.TableLayoutPanel1.Controls.Add(Me.GridControl2, 0, 2)
    Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 1)
    Me.TableLayoutPanel1.Controls.Add(Me.LabelControl1, 0, 0)
    Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
    Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
    Me.TableLayoutPanel1.RowCount = 3
    Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
    Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
    Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 535.0!))
    Me.TableLayoutPanel1.Size = New System.Drawing.Size(1540, 619)
    Me.TableLayoutPanel1.TabIndex = 13
    '
    'GridControl2
    '
    Me.GridControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.GridControl2.Cursor = System.Windows.Forms.Cursors.Hand
    Me.GridControl2.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(1)
    Me.GridControl2.Location = New System.Drawing.Point(3, 88)
    Me.GridControl2.LookAndFeel.SkinName = "Blue"
    Me.GridControl2.LookAndFeel.UseDefaultLookAndFeel = False
    Me.GridControl2.MainView = Me.GridView1
    Me.GridControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.GridControl2.Name = "GridControl2"
    Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTimeEdit1, Me.RepositoryItemTimeEdit2})
    Me.GridControl2.Size = New System.Drawing.Size(1533, 527)
    Me.GridControl2.TabIndex = 8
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
    Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn3, Me.GridColumn2, Me.GridColumn4, Me.horario, Me.idauditoria, Me.codigo_horario, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15})
    Me.GridView1.CustomizationFormBounds = New System.Drawing.Rectangle(1096, 454, 206, 170)
    Me.GridView1.FixedLineWidth = 1
    Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
    StyleFormatCondition1.ApplyToRow = True
    StyleFormatCondition1.Column = Me.horario
    StyleFormatCondition1.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
    StyleFormatCondition1.Value1 = "01"
    StyleFormatCondition2.ApplyToRow = True
    StyleFormatCondition2.Column = Me.horario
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
    Me.GridView1.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.SmartTag
    Me.GridView1.OptionsView.ShowAutoFilterRow = True
    Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
    Me.GridView1.OptionsView.ShowFooter = True
    Me.GridView1.OptionsView.ShowGroupPanel = False
    '
    'GridColumn1
    '
    Me.GridColumn1.Caption = "ID"
    Me.GridColumn1.FieldName = "idpersona"
    Me.GridColumn1.Name = "GridColumn1"
    Me.GridColumn1.Width = 68
    '
    'GridColumn3
    '
    Me.GridColumn3.Caption = "Horario"
    Me.GridColumn3.FieldName = "horario"
    Me.GridColumn3.Name = "GridColumn3"
    Me.GridColumn3.OptionsColumn.AllowEdit = False
    Me.GridColumn3.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "horario", "Total de registros: {0: #,#0}")})
    Me.GridColumn3.Visible = True
    Me.GridColumn3.VisibleIndex = 0
    Me.GridColumn3.Width = 225
    '
    'GridColumn2
    '
    Me.GridColumn2.Caption = "Entrada"
    Me.GridColumn2.ColumnEdit = Me.RepositoryItemTimeEdit1
    Me.GridColumn2.FieldName = "luning"
    Me.GridColumn2.Name = "GridColumn2"
    Me.GridColumn2.OptionsColumn.AllowEdit = False
    Me.GridColumn2.Visible = True
    Me.GridColumn2.VisibleIndex = 1
    Me.GridColumn2.Width = 77
    '
    'GridColumn4
    '
    Me.GridColumn4.Caption = "Salida"
    Me.GridColumn4.ColumnEdit = Me.RepositoryItemTimeEdit2
    Me.GridColumn4.FieldName = "lunsal"
    Me.GridColumn4.Name = "GridColumn4"
    Me.GridColumn4.OptionsColumn.AllowEdit = False
    Me.GridColumn4.Visible = True
    Me.GridColumn4.VisibleIndex = 2
    Me.GridColumn4.Width = 74
    '
    'RepositoryItemTimeEdit2
    '
    Me.RepositoryItemTimeEdit2.AutoHeight = False
    Me.RepositoryItemTimeEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.RepositoryItemTimeEdit2.Mask.EditMask = "hh:mm tt"
    Me.RepositoryItemTimeEdit2.Name = "RepositoryItemTimeEdit2"
    '
    'idauditoria
    '
    Me.idauditoria.Caption = "idauditoria"
    Me.idauditoria.FieldName = "idauditoria"
    Me.idauditoria.Name = "idauditoria"
    '
    'codigo_horario
    '
    Me.codigo_horario.Caption = "codigo_horario"
    Me.codigo_horario.FieldName = "codigo_horario"
    Me.codigo_horario.Name = "codigo_horario"
    '
    'GridColumn5
    '
    Me.GridColumn5.Caption = "Salida"
    Me.GridColumn5.ColumnEdit = Me.RepositoryItemTimeEdit1
    Me.GridColumn5.FieldName = "marsal"
    Me.GridColumn5.Name = "GridColumn5"
    Me.GridColumn5.Visible = True
    Me.GridColumn5.VisibleIndex = 4
    Me.GridColumn5.Width = 76
    '
    'GridColumn6
    '
    Me.GridColumn6.Caption = "Entrada"
    Me.GridColumn6.ColumnEdit = Me.RepositoryItemTimeEdit1
    Me.GridColumn6.FieldName = "mieing"
    Me.GridColumn6.Name = "GridColumn6"
    Me.GridColumn6.Visible = True
    Me.GridColumn6.VisibleIndex = 5
    Me.GridColumn6.Width = 79
    '
    'GridColumn7
    '
    Me.GridColumn7.Caption = "Salida"
    Me.GridColumn7.ColumnEdit = Me.RepositoryItemTimeEdit1
    Me.GridColumn7.FieldName = "miesal"
    Me.GridColumn7.Name = "GridColumn7"
    Me.GridColumn7.Visible = True
    Me.GridColumn7.VisibleIndex = 6
    Me.GridColumn7.Width = 74
    '
    'GridColumn8
    '
    Me.GridColumn8.Caption = "Entrada"
    Me.GridColumn8.ColumnEdit = Me.RepositoryItemTimeEdit1
    Me.GridColumn8.FieldName = "jueing"
    Me.GridColumn8.Name = "GridColumn8"
    Me.GridColumn8.Visible = True
    Me.GridColumn8.VisibleIndex = 7
    Me.GridColumn8.Width = 79
    '
    'GridColumn9
    '
    Me.GridColumn9.Caption = "Salida"
    Me.GridColumn9.ColumnEdit = Me.RepositoryItemTimeEdit1
    Me.GridColumn9.FieldName = "juesal"
    Me.GridColumn9.Name = "GridColumn9"
    Me.GridColumn9.Visible = True
    Me.GridColumn9.VisibleIndex = 8
    Me.GridColumn9.Width = 74
    '
    'GridColumn10
    '
    Me.GridColumn10.Caption = "Entrada"
    Me.GridColumn10.ColumnEdit = Me.RepositoryItemTimeEdit1
    Me.GridColumn10.FieldName = "vieing"
    Me.GridColumn10.Name = "GridColumn10"
    Me.GridColumn10.Visible = True
    Me.GridColumn10.VisibleIndex = 9
    Me.GridColumn10.Width = 77
    '
    'GridColumn11
    '
    Me.GridColumn11.Caption = "Salida"
    Me.GridColumn11.ColumnEdit = Me.RepositoryItemTimeEdit1
    Me.GridColumn11.FieldName = "viesal"
    Me.GridColumn11.Name = "GridColumn11"
    Me.GridColumn11.Visible = True
    Me.GridColumn11.VisibleIndex = 10
    Me.GridColumn11.Width = 77
    '
    'GridColumn12
    '
    Me.GridColumn12.Caption = "Entrada"
    Me.GridColumn12.ColumnEdit = Me.RepositoryItemTimeEdit1
    Me.GridColumn12.FieldName = "sabing"
    Me.GridColumn12.Name = "GridColumn12"
    Me.GridColumn12.Visible = True
    Me.GridColumn12.VisibleIndex = 11
    Me.GridColumn12.Width = 76
    '
    'GridColumn13
    '
    Me.GridColumn13.Caption = "Salida"
    Me.GridColumn13.ColumnEdit = Me.RepositoryItemTimeEdit1
    Me.GridColumn13.FieldName = "sabsal"
    Me.GridColumn13.Name = "GridColumn13"
    Me.GridColumn13.Visible = True
    Me.GridColumn13.VisibleIndex = 12
    Me.GridColumn13.Width = 77
    '
    'GridColumn14
    '
    Me.GridColumn14.Caption = "Entrada"
    Me.GridColumn14.ColumnEdit = Me.RepositoryItemTimeEdit1
    Me.GridColumn14.FieldName = "doming"
    Me.GridColumn14.Name = "GridColumn14"
    Me.GridColumn14.Visible = True
    Me.GridColumn14.VisibleIndex = 13
    '
    'GridColumn15
    '
    Me.GridColumn15.Caption = "Salida"
    Me.GridColumn15.ColumnEdit = Me.RepositoryItemTimeEdit1
    Me.GridColumn15.FieldName = "domsal"
    Me.GridColumn15.Name = "GridColumn15"
    Me.GridColumn15.Visible = True
    Me.GridColumn15.VisibleIndex = 14
    '
    'TableLayoutPanel2
    '
    Me.TableLayoutPanel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.TableLayoutPanel2.ColumnCount = 7
    Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
    Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
    Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
    Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
    Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
    Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
    Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
    Me.TableLayoutPanel2.Controls.Add(Me.SimpleButton7, 6, 0)
    Me.TableLayoutPanel2.Controls.Add(Me.SimpleButton6, 5, 0)
    Me.TableLayoutPanel2.Controls.Add(Me.SimpleButton5, 4, 0)
    Me.TableLayoutPanel2.Controls.Add(Me.SimpleButton4, 3, 0)
    Me.TableLayoutPanel2.Controls.Add(Me.SimpleButton3, 2, 0)
    Me.TableLayoutPanel2.Controls.Add(Me.SimpleButton2, 0, 0)
    Me.TableLayoutPanel2.Controls.Add(Me.SimpleButton1, 1, 0)
    Me.TableLayoutPanel2.Location = New System.Drawing.Point(284, 46)
    Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
    Me.TableLayoutPanel2.RowCount = 1
    Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
    Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
    Me.TableLayoutPanel2.Size = New System.Drawing.Size(1253, 33)
    Me.TableLayoutPanel2.TabIndex = 0
    '
    'SimpleButton7
    '
    Me.SimpleButton7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SimpleButton7.Appearance.Options.UseFont = True
    Me.SimpleButton7.Enabled = False
    Me.SimpleButton7.Location = New System.Drawing.Point(1071, 4)
    Me.SimpleButton7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.SimpleButton7.Name = "SimpleButton7"
    Me.SimpleButton7.Size = New System.Drawing.Size(175, 25)
    Me.SimpleButton7.TabIndex = 6
    Me.SimpleButton7.Text = "Domingo"
    '
    'SimpleButton6
    '
    Me.SimpleButton6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SimpleButton6.Appearance.Options.UseFont = True
    Me.SimpleButton6.Enabled = False
    Me.SimpleButton6.Location = New System.Drawing.Point(893, 4)
    Me.SimpleButton6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.SimpleButton6.Name = "SimpleButton6"
    Me.SimpleButton6.Size = New System.Drawing.Size(171, 25)
    Me.SimpleButton6.TabIndex = 5
    Me.SimpleButton6.Text = "Sabado"
    '
    'SimpleButton5
    '
    Me.SimpleButton5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SimpleButton5.Appearance.Options.UseFont = True
    Me.SimpleButton5.Enabled = False
    Me.SimpleButton5.Location = New System.Drawing.Point(715, 4)
    Me.SimpleButton5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.SimpleButton5.Name = "SimpleButton5"
    Me.SimpleButton5.Size = New System.Drawing.Size(171, 25)
    Me.SimpleButton5.TabIndex = 4
    Me.SimpleButton5.Text = "Viernes"
    '
    'SimpleButton4
    '
    Me.SimpleButton4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SimpleButton4.Appearance.Options.UseFont = True
    Me.SimpleButton4.Enabled = False
    Me.SimpleButton4.Location = New System.Drawing.Point(537, 4)
    Me.SimpleButton4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.SimpleButton4.Name = "SimpleButton4"
    Me.SimpleButton4.Size = New System.Drawing.Size(171, 25)
    Me.SimpleButton4.TabIndex = 3
    Me.SimpleButton4.Text = "Jueves"
    '
    'SimpleButton3
    '
    Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SimpleButton3.Appearance.Options.UseFont = True
    Me.SimpleButton3.Enabled = False
    Me.SimpleButton3.Location = New System.Drawing.Point(359, 4)
    Me.SimpleButton3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.SimpleButton3.Name = "SimpleButton3"
    Me.SimpleButton3.Size = New System.Drawing.Size(171, 25)
    Me.SimpleButton3.TabIndex = 2
    Me.SimpleButton3.Text = "Miercoles"
    '
    'SimpleButton2
    '
    Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SimpleButton2.Appearance.Options.UseFont = True
    Me.SimpleButton2.Enabled = False
    Me.SimpleButton2.Location = New System.Drawing.Point(3, 4)
    Me.SimpleButton2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.SimpleButton2.Name = "SimpleButton2"
    Me.SimpleButton2.Size = New System.Drawing.Size(171, 25)
    Me.SimpleButton2.TabIndex = 1
    Me.SimpleButton2.Text = "Lunes"
    '
    'SimpleButton1
    '
    Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SimpleButton1.Appearance.Options.UseFont = True
    Me.SimpleButton1.Enabled = False
    Me.SimpleButton1.Location = New System.Drawing.Point(181, 4)
    Me.SimpleButton1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.SimpleButton1.Name = "SimpleButton1"
    Me.SimpleButton1.Size = New System.Drawing.Size(171, 25)
    Me.SimpleButton1.TabIndex = 0
    Me.SimpleButton1.Text = "Martes"
    '
    'LabelControl1
    '
    Me.LabelControl1.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelControl1.Location = New System.Drawing.Point(627, 4)
    Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.LabelControl1.Name = "LabelControl1"
    Me.LabelControl1.Size = New System.Drawing.Size(285, 36)
    Me.LabelControl1.TabIndex = 9
    Me.LabelControl1.Text = "Horario de Trabajo"
    '
    'RegistrarHorario
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(1608, 668)
    Me.Controls.Add(Me.TableLayoutPanel1)
    Me.Controls.Add(Me.barDockControlLeft)
    Me.Controls.Add(Me.barDockControlRight)
    Me.Controls.Add(Me.barDockControlBottom)
    Me.Controls.Add(Me.barDockControlTop)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
    Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.Name = "RegistrarHorario"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "RegistrarHorario"
    CType(Me.RepositoryItemTimeEdit1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.TableLayoutPanel1.ResumeLayout(False)
    Me.TableLayoutPanel1.PerformLayout()
    CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RepositoryItemTimeEdit2, System.ComponentModel.ISupportInitialize).EndInit()
    Me.TableLayoutPanel2.ResumeLayout(False)
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
  Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
  Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
  Friend WithEvents btnNuevo As DevExpress.XtraBars.BarLargeButtonItem
  Friend WithEvents btnEliminar As DevExpress.XtraBars.BarLargeButtonItem
  Friend WithEvents btnExportar As DevExpress.XtraBars.BarLargeButtonItem
  Friend WithEvents btnActualizar As DevExpress.XtraBars.BarLargeButtonItem
  Friend WithEvents btnAuditoria As DevExpress.XtraBars.BarLargeButtonItem
  Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
  Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
  Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
  Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
  Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
  Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
  Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
  Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
  Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
  Friend WithEvents btnEditar As DevExpress.XtraBars.BarLargeButtonItem
  Friend WithEvents BarLargeButtonItem1 As DevExpress.XtraBars.BarLargeButtonItem
  Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
  Friend WithEvents XtraGridBlending1 As DevExpress.XtraGrid.Blending.XtraGridBlending
  Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
  Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
  Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
  Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
  Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents horario As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents idauditoria As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents codigo_horario As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
  Friend WithEvents RepositoryItemTimeEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit
  Friend WithEvents RepositoryItemTimeEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit
End Class
