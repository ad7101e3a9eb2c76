<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CompraDirecta
    Inherits DevExpress.XtraEditors.XtraForm

    'XtraForm reemplaza a Dispose para limpiar la lista de componentes.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CompraDirecta))
        Dim StyleFormatCondition3 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition4 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition5 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition2 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition6 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Me.colCodEstado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.btnNuevo = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnOCExtraordinaria = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnExportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnActualizar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnAuditoria = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemMarqueeProgressBar3 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.RepositoryItemMarqueeProgressBar2 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.cmdSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraGridBlending2 = New DevExpress.XtraGrid.Blending.XtraGridBlending()
        Me.gcSolicitudes = New DevExpress.XtraGrid.GridControl()
        Me.gvSolicitudes = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboOK = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProyecto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAprobado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.check = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAtenderAhora = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtAtenderAhora = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.check3 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.btnLiquidarItem = New DevExpress.XtraBars.BarLargeButtonItem()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcSolicitudes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvSolicitudes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAtenderAhora, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.check3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colCodEstado
        '
        Me.colCodEstado.Caption = "codigo_estado"
        Me.colCodEstado.FieldName = "codigo_estado"
        Me.colCodEstado.Name = "colCodEstado"
        Me.colCodEstado.OptionsColumn.AllowEdit = False
        Me.colCodEstado.Width = 95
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnSalir, Me.btnExportar, Me.BarStaticItem1, Me.btnNuevo, Me.btnActualizar, Me.BarEditItem1, Me.btnAuditoria, Me.btnOCExtraordinaria, Me.btnLiquidarItem})
        Me.BarManager1.MaxItemId = 97
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.RepositoryItemMarqueeProgressBar1, Me.RepositoryItemMarqueeProgressBar2, Me.RepositoryItemMarqueeProgressBar3})
        Me.BarManager1.StatusBar = Me.Bar2
        '
        'Bar2
        '
        Me.Bar2.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bar2.Appearance.Options.UseFont = True
        Me.Bar2.BarName = "Custom 4"
        Me.Bar2.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnNuevo, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnOCExtraordinaria, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnActualizar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnLiquidarItem, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAuditoria, True), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Width, Me.BarEditItem1, "", False, True, True, 176), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar2.OptionsBar.AllowQuickCustomization = False
        Me.Bar2.OptionsBar.DrawDragBorder = False
        Me.Bar2.OptionsBar.MultiLine = True
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.Text = "Custom 4"
        '
        'btnNuevo
        '
        Me.btnNuevo.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNuevo.Appearance.Options.UseFont = True
        Me.btnNuevo.Caption = "Generar Orden de Compra [F1]"
        Me.btnNuevo.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnNuevo.Id = 81
        Me.btnNuevo.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F1)
        Me.btnNuevo.LargeGlyph = CType(resources.GetObject("btnNuevo.LargeGlyph"), System.Drawing.Image)
        Me.btnNuevo.Name = "btnNuevo"
        '
        'btnOCExtraordinaria
        '
        Me.btnOCExtraordinaria.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnOCExtraordinaria.Appearance.Options.UseFont = True
        Me.btnOCExtraordinaria.Caption = "OC Extraordinaria"
        Me.btnOCExtraordinaria.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnOCExtraordinaria.Id = 95
        Me.btnOCExtraordinaria.LargeGlyph = Global.Mantenimientos.Win.My.Resources.Resources.support
        Me.btnOCExtraordinaria.Name = "btnOCExtraordinaria"
        '
        'btnExportar
        '
        Me.btnExportar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnExportar.Appearance.Options.UseFont = True
        Me.btnExportar.Caption = "Exportar [F4]"
        Me.btnExportar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnExportar.Id = 76
        Me.btnExportar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F4)
        Me.btnExportar.LargeGlyph = CType(resources.GetObject("btnExportar.LargeGlyph"), System.Drawing.Image)
        Me.btnExportar.Name = "btnExportar"
        '
        'btnActualizar
        '
        Me.btnActualizar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnActualizar.Appearance.Options.UseFont = True
        Me.btnActualizar.Caption = "Actualizar [F5]"
        Me.btnActualizar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnActualizar.Id = 83
        Me.btnActualizar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.btnActualizar.LargeGlyph = CType(resources.GetObject("btnActualizar.LargeGlyph"), System.Drawing.Image)
        Me.btnActualizar.Name = "btnActualizar"
        '
        'btnAuditoria
        '
        Me.btnAuditoria.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnAuditoria.Appearance.Options.UseFont = True
        Me.btnAuditoria.Caption = "Auditoria [F12]"
        Me.btnAuditoria.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnAuditoria.Id = 94
        Me.btnAuditoria.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F12)
        Me.btnAuditoria.LargeGlyph = CType(resources.GetObject("btnAuditoria.LargeGlyph"), System.Drawing.Image)
        Me.btnAuditoria.Name = "btnAuditoria"
        '
        'BarEditItem1
        '
        Me.BarEditItem1.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarEditItem1.Caption = "BarEditItem1"
        Me.BarEditItem1.Edit = Me.RepositoryItemMarqueeProgressBar3
        Me.BarEditItem1.Id = 93
        Me.BarEditItem1.Name = "BarEditItem1"
        Me.BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.BarEditItem1.Width = 100
        '
        'RepositoryItemMarqueeProgressBar3
        '
        Me.RepositoryItemMarqueeProgressBar3.LookAndFeel.SkinName = "VS2010"
        Me.RepositoryItemMarqueeProgressBar3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RepositoryItemMarqueeProgressBar3.Name = "RepositoryItemMarqueeProgressBar3"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnSalir.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalir.Appearance.Options.UseFont = True
        Me.btnSalir.Caption = "Salir [ESC]"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnSalir.Id = 74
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
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlTop.Size = New System.Drawing.Size(1372, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 556)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1372, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 556)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1372, 0)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 556)
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarStaticItem1.Appearance.Options.UseFont = True
        Me.BarStaticItem1.Border = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.BarStaticItem1.Caption = "Cambio de Dinero"
        Me.BarStaticItem1.Glyph = CType(resources.GetObject("BarStaticItem1.Glyph"), System.Drawing.Image)
        Me.BarStaticItem1.Id = 77
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'RepositoryItemMarqueeProgressBar1
        '
        Me.RepositoryItemMarqueeProgressBar1.LookAndFeel.SkinName = "VS2010"
        Me.RepositoryItemMarqueeProgressBar1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RepositoryItemMarqueeProgressBar1.Name = "RepositoryItemMarqueeProgressBar1"
        '
        'RepositoryItemMarqueeProgressBar2
        '
        Me.RepositoryItemMarqueeProgressBar2.LookAndFeel.SkinName = "VS2010"
        Me.RepositoryItemMarqueeProgressBar2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RepositoryItemMarqueeProgressBar2.Name = "RepositoryItemMarqueeProgressBar2"
        '
        'cmdSalir
        '
        Me.cmdSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdSalir.Location = New System.Drawing.Point(-239, 370)
        Me.cmdSalir.Name = "cmdSalir"
        Me.cmdSalir.Size = New System.Drawing.Size(75, 23)
        Me.cmdSalir.TabIndex = 8
        Me.cmdSalir.TabStop = False
        Me.cmdSalir.Text = "cmdSalir"
        '
        'XtraGridBlending2
        '
        Me.XtraGridBlending2.AlphaStyles.AddReplace("Empty", 255)
        Me.XtraGridBlending2.AlphaStyles.AddReplace("FocusedRow", 20)
        Me.XtraGridBlending2.AlphaStyles.AddReplace("SelectedRow", 20)
        Me.XtraGridBlending2.AlphaStyles.AddReplace("Row", 255)
        Me.XtraGridBlending2.GridControl = Me.gcSolicitudes
        '
        'gcSolicitudes
        '
        Me.gcSolicitudes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gcSolicitudes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcSolicitudes.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.gcSolicitudes.Location = New System.Drawing.Point(0, 0)
        Me.gcSolicitudes.LookAndFeel.SkinName = "Blue"
        Me.gcSolicitudes.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcSolicitudes.MainView = Me.gvSolicitudes
        Me.gcSolicitudes.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.gcSolicitudes.Name = "gcSolicitudes"
        Me.gcSolicitudes.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.check, Me.cboOK, Me.check3, Me.txtAtenderAhora})
        Me.gcSolicitudes.Size = New System.Drawing.Size(1372, 556)
        Me.gcSolicitudes.TabIndex = 9
        Me.gcSolicitudes.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvSolicitudes})
        '
        'gvSolicitudes
        '
        Me.gvSolicitudes.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvSolicitudes.Appearance.FooterPanel.Options.UseFont = True
        Me.gvSolicitudes.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvSolicitudes.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvSolicitudes.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvSolicitudes.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvSolicitudes.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn9, Me.GridColumn2, Me.GridColumn3, Me.GridColumn5, Me.GridColumn10, Me.GridColumn12, Me.GridColumn13, Me.colProyecto, Me.colAprobado, Me.GridColumn15, Me.colCodEstado, Me.GridColumn30, Me.GridColumn31, Me.GridColumn4, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn11, Me.GridColumn14, Me.GridColumn16, Me.colAtenderAhora, Me.GridColumn17, Me.GridColumn18})
        Me.gvSolicitudes.FixedLineWidth = 1
        Me.gvSolicitudes.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        StyleFormatCondition3.ApplyToRow = True
        StyleFormatCondition3.Column = Me.colCodEstado
        StyleFormatCondition3.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition3.Value1 = "09"
        StyleFormatCondition4.ApplyToRow = True
        StyleFormatCondition4.Column = Me.colCodEstado
        StyleFormatCondition4.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition4.Value1 = "25"
        StyleFormatCondition5.ApplyToRow = True
        StyleFormatCondition5.Column = Me.colCodEstado
        StyleFormatCondition5.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition5.Value1 = "10"
        StyleFormatCondition1.ApplyToRow = True
        StyleFormatCondition1.Column = Me.colCodEstado
        StyleFormatCondition1.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition1.Value1 = "26"
        StyleFormatCondition2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Strikeout)
        StyleFormatCondition2.Appearance.Options.UseFont = True
        StyleFormatCondition2.ApplyToRow = True
        StyleFormatCondition2.Column = Me.colCodEstado
        StyleFormatCondition2.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition2.Value1 = "05"
        StyleFormatCondition6.ApplyToRow = True
        StyleFormatCondition6.Column = Me.colCodEstado
        StyleFormatCondition6.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition6.Value1 = "06"
        Me.gvSolicitudes.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition3, StyleFormatCondition4, StyleFormatCondition5, StyleFormatCondition1, StyleFormatCondition2, StyleFormatCondition6})
        Me.gvSolicitudes.GridControl = Me.gcSolicitudes
        Me.gvSolicitudes.GroupFormat = "{2}  {1}"
        Me.gvSolicitudes.GroupPanelText = "Arrastre aqui las columnas que desea agrupar"
        Me.gvSolicitudes.Name = "gvSolicitudes"
        Me.gvSolicitudes.OptionsBehavior.AllowIncrementalSearch = True
        Me.gvSolicitudes.OptionsPrint.AutoWidth = False
        Me.gvSolicitudes.OptionsPrint.PrintDetails = True
        Me.gvSolicitudes.OptionsPrint.PrintFilterInfo = True
        Me.gvSolicitudes.OptionsSelection.MultiSelect = True
        Me.gvSolicitudes.OptionsView.AutoCalcPreviewLineCount = True
        Me.gvSolicitudes.OptionsView.ColumnAutoWidth = False
        Me.gvSolicitudes.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.Button
        Me.gvSolicitudes.OptionsView.ShowAutoFilterRow = True
        Me.gvSolicitudes.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.gvSolicitudes.OptionsView.ShowFooter = True
        Me.gvSolicitudes.OptionsView.ShowGroupPanel = False
        Me.gvSolicitudes.PaintStyleName = "Skin"
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "idsolicitud"
        Me.GridColumn1.FieldName = "idsolicitud"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Width = 69
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "-"
        Me.GridColumn9.ColumnEdit = Me.cboOK
        Me.GridColumn9.FieldName = "ok"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 0
        '
        'cboOK
        '
        Me.cboOK.AutoHeight = False
        Me.cboOK.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.cboOK.Name = "cboOK"
        Me.cboOK.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Documento"
        Me.GridColumn2.FieldName = "documento"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 5
        Me.GridColumn2.Width = 77
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Fecha"
        Me.GridColumn3.DisplayFormat.FormatString = "d"
        Me.GridColumn3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn3.FieldName = "fecha_solicitud"
        Me.GridColumn3.GroupFormat.FormatString = "d"
        Me.GridColumn3.GroupFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 4
        Me.GridColumn3.Width = 45
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Código"
        Me.GridColumn5.FieldName = "codigo_producto"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 3
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Area de Trabajo"
        Me.GridColumn10.FieldName = "area_trabajo"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.AllowEdit = False
        Me.GridColumn10.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "idsolicitud", "Total de registros: {0: #,#0}")})
        Me.GridColumn10.Width = 125
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Fecha Entrega"
        Me.GridColumn12.DisplayFormat.FormatString = "d"
        Me.GridColumn12.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn12.FieldName = "fecha_entrega"
        Me.GridColumn12.GroupFormat.FormatString = "d"
        Me.GridColumn12.GroupFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.OptionsColumn.AllowEdit = False
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 12
        Me.GridColumn12.Width = 56
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Almacén Entrega"
        Me.GridColumn13.FieldName = "almacen"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.OptionsColumn.AllowEdit = False
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 13
        Me.GridColumn13.Width = 108
        '
        'colProyecto
        '
        Me.colProyecto.Caption = "Proyecto"
        Me.colProyecto.FieldName = "proyecto"
        Me.colProyecto.Name = "colProyecto"
        Me.colProyecto.OptionsColumn.AllowEdit = False
        Me.colProyecto.Visible = True
        Me.colProyecto.VisibleIndex = 14
        Me.colProyecto.Width = 63
        '
        'colAprobado
        '
        Me.colAprobado.Caption = "Aprobado"
        Me.colAprobado.ColumnEdit = Me.check
        Me.colAprobado.FieldName = "flag_aprobado"
        Me.colAprobado.Name = "colAprobado"
        Me.colAprobado.OptionsColumn.AllowEdit = False
        Me.colAprobado.Visible = True
        Me.colAprobado.VisibleIndex = 15
        Me.colAprobado.Width = 67
        '
        'check
        '
        Me.check.AutoHeight = False
        Me.check.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.check.Name = "check"
        Me.check.ValueChecked = "S"
        Me.check.ValueUnchecked = "N"
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Estado"
        Me.GridColumn15.FieldName = "estado"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.OptionsColumn.AllowEdit = False
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 17
        Me.GridColumn15.Width = 50
        '
        'GridColumn30
        '
        Me.GridColumn30.Caption = "Recepcionado"
        Me.GridColumn30.ColumnEdit = Me.check
        Me.GridColumn30.FieldName = "flag_recepcionado"
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.OptionsColumn.AllowEdit = False
        Me.GridColumn30.Visible = True
        Me.GridColumn30.VisibleIndex = 16
        Me.GridColumn30.Width = 91
        '
        'GridColumn31
        '
        Me.GridColumn31.Caption = "Rechazado"
        Me.GridColumn31.ColumnEdit = Me.check
        Me.GridColumn31.FieldName = "flag_rechazado"
        Me.GridColumn31.Name = "GridColumn31"
        Me.GridColumn31.OptionsColumn.AllowEdit = False
        Me.GridColumn31.Width = 74
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "idauditoria"
        Me.GridColumn4.FieldName = "idauditoria"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.Width = 73
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn6.Caption = "Cant. Solicitada"
        Me.GridColumn6.DisplayFormat.FormatString = "n4"
        Me.GridColumn6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn6.FieldName = "cantidad_solicitada"
        Me.GridColumn6.GroupFormat.FormatString = "n4"
        Me.GridColumn6.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cantidad_solicitada", "{0: #,#.0000}")})
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 8
        Me.GridColumn6.Width = 99
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn7.Caption = "Cant. Atendida"
        Me.GridColumn7.DisplayFormat.FormatString = "n4"
        Me.GridColumn7.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn7.FieldName = "cantidad_atendida"
        Me.GridColumn7.GroupFormat.FormatString = "n4"
        Me.GridColumn7.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowEdit = False
        Me.GridColumn7.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cantidad_atendida", "{0: #,#.0000}")})
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 9
        Me.GridColumn7.Width = 95
        '
        'GridColumn8
        '
        Me.GridColumn8.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn8.Caption = "Cant. Proforma"
        Me.GridColumn8.DisplayFormat.FormatString = "n4"
        Me.GridColumn8.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn8.FieldName = "cantidad_proforma"
        Me.GridColumn8.GroupFormat.FormatString = "n4"
        Me.GridColumn8.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowEdit = False
        Me.GridColumn8.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cantidad_proforma", "{0: #,#.0000}")})
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 10
        Me.GridColumn8.Width = 97
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Descripción"
        Me.GridColumn11.FieldName = "producto"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.OptionsColumn.AllowEdit = False
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 6
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Comprador"
        Me.GridColumn14.FieldName = "comprador"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.OptionsColumn.AllowEdit = False
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 1
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Título"
        Me.GridColumn16.FieldName = "titulo_uso"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.OptionsColumn.AllowEdit = False
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 2
        '
        'colAtenderAhora
        '
        Me.colAtenderAhora.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.colAtenderAhora.AppearanceCell.Options.UseBackColor = True
        Me.colAtenderAhora.Caption = "Atender Ahora"
        Me.colAtenderAhora.ColumnEdit = Me.txtAtenderAhora
        Me.colAtenderAhora.FieldName = "atender_ahora"
        Me.colAtenderAhora.Name = "colAtenderAhora"
        Me.colAtenderAhora.Visible = True
        Me.colAtenderAhora.VisibleIndex = 11
        '
        'txtAtenderAhora
        '
        Me.txtAtenderAhora.AutoHeight = False
        Me.txtAtenderAhora.Mask.EditMask = "n"
        Me.txtAtenderAhora.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtAtenderAhora.Name = "txtAtenderAhora"
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "U.M."
        Me.GridColumn17.FieldName = "unidad_medida"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.OptionsColumn.AllowEdit = False
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 7
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Obs"
        Me.GridColumn18.FieldName = "obs_item"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.OptionsColumn.AllowEdit = False
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 18
        '
        'check3
        '
        Me.check3.AutoHeight = False
        Me.check3.Name = "check3"
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'btnLiquidarItem
        '
        Me.btnLiquidarItem.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnLiquidarItem.Appearance.Options.UseFont = True
        Me.btnLiquidarItem.Caption = "Liquidar Item"
        Me.btnLiquidarItem.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnLiquidarItem.Id = 96
        Me.btnLiquidarItem.LargeGlyph = Global.Mantenimientos.Win.My.Resources.Resources.page_info
        Me.btnLiquidarItem.Name = "btnLiquidarItem"
        '
        'CompraDirecta
        '
        Me.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(1372, 590)
        Me.Controls.Add(Me.gcSolicitudes)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.SkinName = "Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "CompraDirecta"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Compra Directa"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcSolicitudes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvSolicitudes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAtenderAhora, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.check3, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents cmdSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnActualizar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents RepositoryItemMarqueeProgressBar2 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents XtraGridBlending2 As DevExpress.XtraGrid.Blending.XtraGridBlending
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemMarqueeProgressBar3 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents btnAuditoria As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents gcSolicitudes As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvSolicitudes As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProyecto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAprobado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents check As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCodEstado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn30 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn31 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboOK As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnOCExtraordinaria As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAtenderAhora As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtAtenderAhora As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents check3 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnLiquidarItem As DevExpress.XtraBars.BarLargeButtonItem
End Class
