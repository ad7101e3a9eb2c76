Partial Class TipoNotaCredito
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TipoNotaCredito))
        Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition2 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition3 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition4 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Me.colCodEstado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager()
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.btnNuevo = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnEditar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnAnular = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnExportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnActualizar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarLargeButtonItem1 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnCancelacion = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnAnularMasivo = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnAuditoria = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemMarqueeProgressBar2 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.deFechaFin = New DevExpress.XtraEditors.DateEdit()
        Me.deFechaInicio = New DevExpress.XtraEditors.DateEdit()
        Me.btnBuscar = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.BandedGridView1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        Me.chkOK = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn13 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn15 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCantidad = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIGVSoles = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIVA_Ecuador_Soles = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn8 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAcuentaSoles = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.ColAbono_Ecuador_soles = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn12 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBIInafecto_Ecuador = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBIAfecto_Ecuador = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn18 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.ColIGVDolares = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIva_Ecuador_Dolares = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn17 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn9 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAcuentaDolares = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAbono_Ecuador_Dolares = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn13 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn16 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn19 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.XtraGridBlending1 = New DevExpress.XtraGrid.Blending.XtraGridBlending()
        Me.BackgroundWorker2 = New System.ComponentModel.BackgroundWorker()
        Me.chkCorporativo = New DevExpress.XtraEditors.CheckEdit()
        Me.BandedGridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridSplitContainer1 = New DevExpress.XtraGrid.GridSplitContainer()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.banSoles = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBand5 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.deFechaFin.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaFin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BandedGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCorporativo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridSplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GridSplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'colCodEstado
        '
        Me.colCodEstado.Caption = "codigo_estado"
        Me.colCodEstado.FieldName = "codigo_estado"
        Me.colCodEstado.Name = "colCodEstado"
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnSalir, Me.btnExportar, Me.BarStaticItem1, Me.btnEditar, Me.btnActualizar, Me.btnAnular, Me.btnNuevo, Me.BarEditItem1, Me.btnAuditoria, Me.btnCancelacion, Me.btnAnularMasivo, Me.BarLargeButtonItem1})
        Me.BarManager1.MaxItemId = 96
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.RepositoryItemMarqueeProgressBar1, Me.RepositoryItemMarqueeProgressBar2})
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
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnActualizar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAuditoria, True), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Width, Me.BarEditItem1, "", False, True, True, 99), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar2.OptionsBar.AllowQuickCustomization = False
        Me.Bar2.OptionsBar.DrawDragBorder = False
        Me.Bar2.OptionsBar.MultiLine = True
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.Text = "Custom 4"
        '
        'btnNuevo
        '
        Me.btnNuevo.Caption = "Nuevo [F1]"
        Me.btnNuevo.Id = 89
        Me.btnNuevo.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnNuevo.ItemAppearance.Normal.Options.UseFont = True
        Me.btnNuevo.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F1)
        Me.btnNuevo.LargeGlyph = CType(resources.GetObject("btnNuevo.LargeGlyph"), System.Drawing.Image)
        Me.btnNuevo.Name = "btnNuevo"
        '
        'btnEditar
        '
        Me.btnEditar.Caption = "Editar [F2]"
        Me.btnEditar.Id = 81
        Me.btnEditar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEditar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnEditar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F2)
        Me.btnEditar.LargeGlyph = CType(resources.GetObject("btnEditar.LargeGlyph"), System.Drawing.Image)
        Me.btnEditar.Name = "btnEditar"
        '
        'btnAnular
        '
        Me.btnAnular.Caption = "Anular [F3]"
        Me.btnAnular.Id = 88
        Me.btnAnular.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnAnular.ItemAppearance.Normal.Options.UseFont = True
        Me.btnAnular.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F3)
        Me.btnAnular.LargeGlyph = CType(resources.GetObject("btnAnular.LargeGlyph"), System.Drawing.Image)
        Me.btnAnular.Name = "btnAnular"
        '
        'btnExportar
        '
        Me.btnExportar.Caption = "Exportar [F4]"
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
        Me.btnActualizar.Id = 83
        Me.btnActualizar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnActualizar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnActualizar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.btnActualizar.LargeGlyph = CType(resources.GetObject("btnActualizar.LargeGlyph"), System.Drawing.Image)
        Me.btnActualizar.Name = "btnActualizar"
        '
        'BarLargeButtonItem1
        '
        Me.BarLargeButtonItem1.Caption = "Cobranza"
        Me.BarLargeButtonItem1.Id = 95
        Me.BarLargeButtonItem1.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.BarLargeButtonItem1.ItemAppearance.Normal.Options.UseFont = True
        Me.BarLargeButtonItem1.LargeGlyph = My.Resources.Resources.dollar_currency_sign
        Me.BarLargeButtonItem1.Name = "BarLargeButtonItem1"
        '
        'btnCancelacion
        '
        Me.btnCancelacion.Caption = "Ver Cancelacion [F11]"
        Me.btnCancelacion.Id = 93
        Me.btnCancelacion.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnCancelacion.ItemAppearance.Normal.Options.UseFont = True
        Me.btnCancelacion.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F11)
        Me.btnCancelacion.LargeGlyph = CType(resources.GetObject("btnCancelacion.LargeGlyph"), System.Drawing.Image)
        Me.btnCancelacion.Name = "btnCancelacion"
        '
        'btnAnularMasivo
        '
        Me.btnAnularMasivo.Caption = "Anular Masivo"
        Me.btnAnularMasivo.Id = 94
        Me.btnAnularMasivo.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnAnularMasivo.ItemAppearance.Normal.Options.UseFont = True
        Me.btnAnularMasivo.LargeGlyph = My.Resources.Resources.block2
        Me.btnAnularMasivo.Name = "btnAnularMasivo"
        '
        'btnAuditoria
        '
        Me.btnAuditoria.Caption = "Auditoria [F12]"
        Me.btnAuditoria.Id = 91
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
        Me.BarEditItem1.Edit = Me.RepositoryItemMarqueeProgressBar2
        Me.BarEditItem1.Id = 90
        Me.BarEditItem1.Name = "BarEditItem1"
        '
        'RepositoryItemMarqueeProgressBar2
        '
        Me.RepositoryItemMarqueeProgressBar2.LookAndFeel.SkinName = "VS2010"
        Me.RepositoryItemMarqueeProgressBar2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RepositoryItemMarqueeProgressBar2.Name = "RepositoryItemMarqueeProgressBar2"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnSalir.Caption = "Salir"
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
        Me.barDockControlTop.Size = New System.Drawing.Size(1368, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 255)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1368, 52)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 255)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1368, 0)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 255)
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Border = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.BarStaticItem1.Caption = "Cambio de Dinero"
        Me.BarStaticItem1.Glyph = CType(resources.GetObject("BarStaticItem1.Glyph"), System.Drawing.Image)
        Me.BarStaticItem1.Id = 77
        Me.BarStaticItem1.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarStaticItem1.ItemAppearance.Normal.Options.UseFont = True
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
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl1.Controls.Add(Me.chkCorporativo)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.deFechaFin)
        Me.GroupControl1.Controls.Add(Me.deFechaInicio)
        Me.GroupControl1.Controls.Add(Me.btnBuscar)
        Me.GroupControl1.Location = New System.Drawing.Point(5, 5)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(1358, 33)
        Me.GroupControl1.TabIndex = 7
        Me.GroupControl1.Text = "GroupControl1"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Location = New System.Drawing.Point(163, 9)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(16, 15)
        Me.LabelControl6.TabIndex = 229
        Me.LabelControl6.Text = "Al :"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Location = New System.Drawing.Point(14, 9)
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
        Me.deFechaFin.Location = New System.Drawing.Point(183, 6)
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
        Me.deFechaFin.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.deFechaFin.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFechaFin.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Classic
        Me.deFechaFin.Properties.LookAndFeel.SkinName = "Blue"
        Me.deFechaFin.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deFechaFin.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        Me.deFechaFin.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.deFechaFin.Size = New System.Drawing.Size(90, 22)
        Me.deFechaFin.TabIndex = 1
        '
        'deFechaInicio
        '
        Me.deFechaInicio.EditValue = Nothing
        Me.deFechaInicio.EnterMoveNextControl = True
        Me.deFechaInicio.Location = New System.Drawing.Point(43, 6)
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
        Me.deFechaInicio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.deFechaInicio.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFechaInicio.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Classic
        Me.deFechaInicio.Properties.LookAndFeel.SkinName = "Blue"
        Me.deFechaInicio.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deFechaInicio.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        Me.deFechaInicio.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.deFechaInicio.Size = New System.Drawing.Size(90, 22)
        Me.deFechaInicio.TabIndex = 0
        '
        'btnBuscar
        '
        Me.btnBuscar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnBuscar.Appearance.Options.UseFont = True
        Me.btnBuscar.Image = CType(resources.GetObject("btnBuscar.Image"), System.Drawing.Image)
        Me.btnBuscar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnBuscar.Location = New System.Drawing.Point(298, 0)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(33, 33)
        Me.btnBuscar.TabIndex = 2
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
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'GridControl2
        '
        Me.GridControl2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GridControl2.Location = New System.Drawing.Point(0, 0)
        Me.GridControl2.LookAndFeel.SkinName = "Blue"
        Me.GridControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl2.MainView = Me.BandedGridView1
        Me.GridControl2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkOK})
        Me.GridControl2.Size = New System.Drawing.Size(1368, 211)
        Me.GridControl2.TabIndex = 3
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.BandedGridView1})
        '
        'BandedGridView1
        '
        Me.BandedGridView1.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.BandedGridView1.Appearance.FooterPanel.Options.UseFont = True
        Me.BandedGridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.BandedGridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.BandedGridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.BandedGridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridView1.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand1, Me.GridBand2, Me.banSoles, Me.GridBand5})
        Me.BandedGridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.GridColumn3, Me.GridColumn13, Me.GridColumn5, Me.GridColumn4, Me.GridColumn7, Me.GridColumn8, Me.GridColumn12, Me.colCodEstado, Me.GridColumn1, Me.colCantidad, Me.GridColumn10, Me.GridColumn17, Me.GridColumn19, Me.GridColumn20, Me.GridColumn21, Me.GridColumn22, Me.GridColumn11, Me.colBIAfecto_Ecuador, Me.BandedGridColumn2, Me.colBIInafecto_Ecuador, Me.BandedGridColumn18, Me.BandedGridColumn4, Me.BandedGridColumn5, Me.colIGVSoles, Me.ColIGVDolares, Me.colIVA_Ecuador_Soles, Me.colIva_Ecuador_Dolares, Me.BandedGridColumn17, Me.BandedGridColumn8, Me.BandedGridColumn9, Me.colAcuentaSoles, Me.colAcuentaDolares, Me.ColAbono_Ecuador_soles, Me.colAbono_Ecuador_Dolares, Me.BandedGridColumn12, Me.BandedGridColumn13, Me.BandedGridColumn15, Me.BandedGridColumn16, Me.BandedGridColumn19, Me.BandedGridColumn3, Me.BandedGridColumn1, Me.BandedGridColumn6, Me.BandedGridColumn7})
        Me.BandedGridView1.FixedLineWidth = 1
        Me.BandedGridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        StyleFormatCondition1.ApplyToRow = True
        StyleFormatCondition1.Column = Me.colCodEstado
        StyleFormatCondition1.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition1.Value1 = "09"
        StyleFormatCondition2.ApplyToRow = True
        StyleFormatCondition2.Column = Me.colCodEstado
        StyleFormatCondition2.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition2.Value1 = "13"
        StyleFormatCondition3.ApplyToRow = True
        StyleFormatCondition3.Column = Me.colCodEstado
        StyleFormatCondition3.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition3.Value1 = "12"
        StyleFormatCondition4.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Strikeout)
        StyleFormatCondition4.Appearance.Options.UseFont = True
        StyleFormatCondition4.ApplyToRow = True
        StyleFormatCondition4.Column = Me.colCodEstado
        StyleFormatCondition4.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition4.Value1 = "05"
        Me.BandedGridView1.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition1, StyleFormatCondition2, StyleFormatCondition3, StyleFormatCondition4})
        Me.BandedGridView1.GridControl = Me.GridControl2
        Me.BandedGridView1.GroupFormat = "{2}  {1}"
        Me.BandedGridView1.GroupPanelText = "Arrastre aqui las columnas que desea agrupar"
        Me.BandedGridView1.Name = "BandedGridView1"
        Me.BandedGridView1.OptionsBehavior.AllowIncrementalSearch = True
        Me.BandedGridView1.OptionsPrint.AutoWidth = False
        Me.BandedGridView1.OptionsPrint.PrintDetails = True
        Me.BandedGridView1.OptionsPrint.PrintFilterInfo = True
        Me.BandedGridView1.OptionsSelection.MultiSelect = True
        Me.BandedGridView1.OptionsView.AutoCalcPreviewLineCount = True
        Me.BandedGridView1.OptionsView.ColumnAutoWidth = False
        Me.BandedGridView1.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.Button
        Me.BandedGridView1.OptionsView.ShowAutoFilterRow = True
        Me.BandedGridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.BandedGridView1.OptionsView.ShowFooter = True
        Me.BandedGridView1.OptionsView.ShowGroupPanel = False
        '
        'chkOK
        '
        Me.chkOK.AutoHeight = False
        Me.chkOK.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkOK.Name = "chkOK"
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Documento"
        Me.GridColumn13.FieldName = "doc"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.OptionsColumn.AllowEdit = False
        Me.GridColumn13.Visible = True
        Me.GridColumn13.Width = 77
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Fecha"
        Me.GridColumn5.DisplayFormat.FormatString = "d"
        Me.GridColumn5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn5.FieldName = "fecha_documento"
        Me.GridColumn5.GroupFormat.FormatString = "d"
        Me.GridColumn5.GroupFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.Width = 45
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "idtransaccion"
        Me.GridColumn3.FieldName = "idtransaccion"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.Width = 88
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "idauditoria"
        Me.GridColumn1.FieldName = "idauditoria"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Width = 73
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "idvoucher"
        Me.GridColumn17.FieldName = "idvoucher"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Width = 68
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "idauditoria_vou"
        Me.GridColumn20.FieldName = "idauditoria_vou"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.Width = 101
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "idkardex"
        Me.GridColumn21.FieldName = "idkardex"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.Width = 62
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "idauditoria_kardex"
        Me.GridColumn22.FieldName = "idauditoria_kardex"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.Width = 120
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Razon Social / Nombre"
        Me.GridColumn4.FieldName = "persona"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "idtransaccion", "Total de registros: {0: #,#0}")})
        Me.GridColumn4.Visible = True
        Me.GridColumn4.Width = 139
        '
        'BandedGridColumn15
        '
        Me.BandedGridColumn15.Caption = "RUC"
        Me.BandedGridColumn15.FieldName = "numero_identidad"
        Me.BandedGridColumn15.Name = "BandedGridColumn15"
        Me.BandedGridColumn15.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn15.Visible = True
        Me.BandedGridColumn15.Width = 67
        '
        'colCantidad
        '
        Me.colCantidad.AppearanceCell.Options.UseTextOptions = True
        Me.colCantidad.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colCantidad.Caption = "Cant."
        Me.colCantidad.DisplayFormat.FormatString = "n4"
        Me.colCantidad.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCantidad.FieldName = "cantidad"
        Me.colCantidad.GroupFormat.FormatString = "n4"
        Me.colCantidad.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCantidad.Name = "colCantidad"
        Me.colCantidad.OptionsColumn.AllowEdit = False
        Me.colCantidad.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cantidad", "{0: #,#.0000}")})
        Me.colCantidad.Visible = True
        Me.colCantidad.Width = 41
        '
        'GridColumn8
        '
        Me.GridColumn8.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn8.Caption = "Mon."
        Me.GridColumn8.FieldName = "mon"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowEdit = False
        Me.GridColumn8.Visible = True
        Me.GridColumn8.Width = 39
        '
        'BandedGridColumn4
        '
        Me.BandedGridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn4.Caption = "Dscto."
        Me.BandedGridColumn4.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn4.FieldName = "importe_descuento_soles"
        Me.BandedGridColumn4.GroupFormat.FormatString = "n"
        Me.BandedGridColumn4.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn4.Name = "BandedGridColumn4"
        Me.BandedGridColumn4.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn4.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_descuento_soles", "{0: #,#.00}")})
        Me.BandedGridColumn4.Visible = True
        Me.BandedGridColumn4.Width = 47
        '
        'GridColumn11
        '
        Me.GridColumn11.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn11.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn11.Caption = "Sub Total"
        Me.GridColumn11.DisplayFormat.FormatString = "n"
        Me.GridColumn11.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn11.FieldName = "importe_subtotal_soles"
        Me.GridColumn11.GroupFormat.FormatString = "n"
        Me.GridColumn11.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.OptionsColumn.AllowEdit = False
        Me.GridColumn11.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_subtotal_soles", "{0: #,#.00}")})
        Me.GridColumn11.Visible = True
        Me.GridColumn11.Width = 65
        '
        'colIGVSoles
        '
        Me.colIGVSoles.Caption = "IGV"
        Me.colIGVSoles.DisplayFormat.FormatString = "n"
        Me.colIGVSoles.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colIGVSoles.FieldName = "importe_igv_soles"
        Me.colIGVSoles.Name = "colIGVSoles"
        Me.colIGVSoles.OptionsColumn.AllowEdit = False
        Me.colIGVSoles.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_igv_soles", "{0: #,#.00}")})
        Me.colIGVSoles.Visible = True
        '
        'colIVA_Ecuador_Soles
        '
        Me.colIVA_Ecuador_Soles.AppearanceCell.Options.UseTextOptions = True
        Me.colIVA_Ecuador_Soles.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colIVA_Ecuador_Soles.Caption = "IVA"
        Me.colIVA_Ecuador_Soles.DisplayFormat.FormatString = "n"
        Me.colIVA_Ecuador_Soles.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colIVA_Ecuador_Soles.FieldName = "importe_igv_soles"
        Me.colIVA_Ecuador_Soles.GroupFormat.FormatString = "n"
        Me.colIVA_Ecuador_Soles.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colIVA_Ecuador_Soles.Name = "colIVA_Ecuador_Soles"
        Me.colIVA_Ecuador_Soles.OptionsColumn.AllowEdit = False
        Me.colIVA_Ecuador_Soles.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_igv_soles", "{0: #,#.00}")})
        Me.colIVA_Ecuador_Soles.Width = 32
        '
        'BandedGridColumn2
        '
        Me.BandedGridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn2.Caption = "Inafecto"
        Me.BandedGridColumn2.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn2.FieldName = "importe_inafecto_soles"
        Me.BandedGridColumn2.GroupFormat.FormatString = "n"
        Me.BandedGridColumn2.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn2.Name = "BandedGridColumn2"
        Me.BandedGridColumn2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_inafecto_soles", "{0: #,#.00}")})
        Me.BandedGridColumn2.Visible = True
        Me.BandedGridColumn2.Width = 60
        '
        'BandedGridColumn8
        '
        Me.BandedGridColumn8.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn8.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn8.Caption = "Total"
        Me.BandedGridColumn8.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn8.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn8.FieldName = "importe_total_soles"
        Me.BandedGridColumn8.GroupFormat.FormatString = "n"
        Me.BandedGridColumn8.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn8.Name = "BandedGridColumn8"
        Me.BandedGridColumn8.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn8.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_total_soles", "{0: #,#.00}")})
        Me.BandedGridColumn8.Visible = True
        Me.BandedGridColumn8.Width = 41
        '
        'colAcuentaSoles
        '
        Me.colAcuentaSoles.Caption = "Acuenta"
        Me.colAcuentaSoles.DisplayFormat.FormatString = "n"
        Me.colAcuentaSoles.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAcuentaSoles.FieldName = "importe_acuenta_soles"
        Me.colAcuentaSoles.Name = "colAcuentaSoles"
        Me.colAcuentaSoles.OptionsColumn.AllowEdit = False
        Me.colAcuentaSoles.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_acuenta_soles", "{0: #,#.00}")})
        Me.colAcuentaSoles.Visible = True
        '
        'ColAbono_Ecuador_soles
        '
        Me.ColAbono_Ecuador_soles.AppearanceCell.Options.UseTextOptions = True
        Me.ColAbono_Ecuador_soles.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColAbono_Ecuador_soles.Caption = "Abono"
        Me.ColAbono_Ecuador_soles.DisplayFormat.FormatString = "n"
        Me.ColAbono_Ecuador_soles.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColAbono_Ecuador_soles.FieldName = "importe_acuenta_soles"
        Me.ColAbono_Ecuador_soles.GroupFormat.FormatString = "n"
        Me.ColAbono_Ecuador_soles.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColAbono_Ecuador_soles.Name = "ColAbono_Ecuador_soles"
        Me.ColAbono_Ecuador_soles.OptionsColumn.AllowEdit = False
        Me.ColAbono_Ecuador_soles.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_acuenta_soles", "{0: #,#.00}")})
        Me.ColAbono_Ecuador_soles.Visible = True
        Me.ColAbono_Ecuador_soles.Width = 63
        '
        'BandedGridColumn12
        '
        Me.BandedGridColumn12.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn12.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn12.Caption = "Saldo"
        Me.BandedGridColumn12.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn12.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn12.FieldName = "importe_saldo_soles"
        Me.BandedGridColumn12.GroupFormat.FormatString = "n"
        Me.BandedGridColumn12.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn12.Name = "BandedGridColumn12"
        Me.BandedGridColumn12.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn12.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_saldo_soles", "{0: #,#.00}")})
        Me.BandedGridColumn12.Visible = True
        Me.BandedGridColumn12.Width = 43
        '
        'colBIInafecto_Ecuador
        '
        Me.colBIInafecto_Ecuador.AppearanceCell.Options.UseTextOptions = True
        Me.colBIInafecto_Ecuador.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colBIInafecto_Ecuador.Caption = "B.I. 0%"
        Me.colBIInafecto_Ecuador.DisplayFormat.FormatString = "n"
        Me.colBIInafecto_Ecuador.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBIInafecto_Ecuador.FieldName = "importe_inafecto_dolares"
        Me.colBIInafecto_Ecuador.GroupFormat.FormatString = "n"
        Me.colBIInafecto_Ecuador.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBIInafecto_Ecuador.Name = "colBIInafecto_Ecuador"
        Me.colBIInafecto_Ecuador.OptionsColumn.AllowEdit = False
        Me.colBIInafecto_Ecuador.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_inafecto_dolares", "{0: #,#.00}")})
        Me.colBIInafecto_Ecuador.Visible = True
        Me.colBIInafecto_Ecuador.Width = 60
        '
        'colBIAfecto_Ecuador
        '
        Me.colBIAfecto_Ecuador.AppearanceCell.Options.UseTextOptions = True
        Me.colBIAfecto_Ecuador.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colBIAfecto_Ecuador.Caption = "B.I. 12%"
        Me.colBIAfecto_Ecuador.DisplayFormat.FormatString = "n"
        Me.colBIAfecto_Ecuador.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBIAfecto_Ecuador.FieldName = "importe_subtotal_dolares"
        Me.colBIAfecto_Ecuador.GroupFormat.FormatString = "n"
        Me.colBIAfecto_Ecuador.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBIAfecto_Ecuador.Name = "colBIAfecto_Ecuador"
        Me.colBIAfecto_Ecuador.OptionsColumn.AllowEdit = False
        Me.colBIAfecto_Ecuador.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_subtotal_dolares", "{0: #,#.00}")})
        Me.colBIAfecto_Ecuador.Visible = True
        Me.colBIAfecto_Ecuador.Width = 65
        '
        'BandedGridColumn18
        '
        Me.BandedGridColumn18.Caption = "Sub Total"
        Me.BandedGridColumn18.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn18.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn18.FieldName = "subtotal_mas_inafecto"
        Me.BandedGridColumn18.GroupFormat.FormatString = "n"
        Me.BandedGridColumn18.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn18.Name = "BandedGridColumn18"
        Me.BandedGridColumn18.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn18.Visible = True
        '
        'BandedGridColumn5
        '
        Me.BandedGridColumn5.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn5.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn5.Caption = "Dscto."
        Me.BandedGridColumn5.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn5.FieldName = "importe_descuento_dolares"
        Me.BandedGridColumn5.GroupFormat.FormatString = "n"
        Me.BandedGridColumn5.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn5.Name = "BandedGridColumn5"
        Me.BandedGridColumn5.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn5.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_descuento_dolares", "{0: #,#.00}")})
        Me.BandedGridColumn5.Visible = True
        Me.BandedGridColumn5.Width = 47
        '
        'ColIGVDolares
        '
        Me.ColIGVDolares.Caption = "IGV"
        Me.ColIGVDolares.DisplayFormat.FormatString = "n"
        Me.ColIGVDolares.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColIGVDolares.FieldName = "importe_igv_dolares"
        Me.ColIGVDolares.Name = "ColIGVDolares"
        Me.ColIGVDolares.OptionsColumn.AllowEdit = False
        Me.ColIGVDolares.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_igv_dolares", "{0: #,#.00}")})
        Me.ColIGVDolares.Visible = True
        '
        'colIva_Ecuador_Dolares
        '
        Me.colIva_Ecuador_Dolares.AppearanceCell.Options.UseTextOptions = True
        Me.colIva_Ecuador_Dolares.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colIva_Ecuador_Dolares.Caption = "IVA"
        Me.colIva_Ecuador_Dolares.DisplayFormat.FormatString = "n"
        Me.colIva_Ecuador_Dolares.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colIva_Ecuador_Dolares.FieldName = "importe_igv_dolares"
        Me.colIva_Ecuador_Dolares.GroupFormat.FormatString = "n"
        Me.colIva_Ecuador_Dolares.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colIva_Ecuador_Dolares.Name = "colIva_Ecuador_Dolares"
        Me.colIva_Ecuador_Dolares.OptionsColumn.AllowEdit = False
        Me.colIva_Ecuador_Dolares.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_igv_dolares", "{0: #,#.00}")})
        Me.colIva_Ecuador_Dolares.Visible = True
        Me.colIva_Ecuador_Dolares.Width = 32
        '
        'BandedGridColumn17
        '
        Me.BandedGridColumn17.Caption = "Transp."
        Me.BandedGridColumn17.FieldName = "importe_transporte"
        Me.BandedGridColumn17.Name = "BandedGridColumn17"
        Me.BandedGridColumn17.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn17.Visible = True
        '
        'BandedGridColumn9
        '
        Me.BandedGridColumn9.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn9.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn9.Caption = "Total"
        Me.BandedGridColumn9.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn9.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn9.FieldName = "importe_total_dolares"
        Me.BandedGridColumn9.GroupFormat.FormatString = "n"
        Me.BandedGridColumn9.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn9.Name = "BandedGridColumn9"
        Me.BandedGridColumn9.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn9.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_total_dolares", "{0: #,#.00}")})
        Me.BandedGridColumn9.Visible = True
        Me.BandedGridColumn9.Width = 41
        '
        'colAcuentaDolares
        '
        Me.colAcuentaDolares.Caption = "Acuenta"
        Me.colAcuentaDolares.DisplayFormat.FormatString = "n"
        Me.colAcuentaDolares.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAcuentaDolares.FieldName = "importe_acuenta_dolares"
        Me.colAcuentaDolares.Name = "colAcuentaDolares"
        Me.colAcuentaDolares.OptionsColumn.AllowEdit = False
        Me.colAcuentaDolares.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_acuenta_dolares", "{0: #,#.00}")})
        Me.colAcuentaDolares.Visible = True
        '
        'colAbono_Ecuador_Dolares
        '
        Me.colAbono_Ecuador_Dolares.AppearanceCell.Options.UseTextOptions = True
        Me.colAbono_Ecuador_Dolares.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colAbono_Ecuador_Dolares.Caption = "Abono"
        Me.colAbono_Ecuador_Dolares.DisplayFormat.FormatString = "n"
        Me.colAbono_Ecuador_Dolares.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAbono_Ecuador_Dolares.FieldName = "importe_acuenta_dolares"
        Me.colAbono_Ecuador_Dolares.GroupFormat.FormatString = "n"
        Me.colAbono_Ecuador_Dolares.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAbono_Ecuador_Dolares.Name = "colAbono_Ecuador_Dolares"
        Me.colAbono_Ecuador_Dolares.OptionsColumn.AllowEdit = False
        Me.colAbono_Ecuador_Dolares.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_acuenta_dolares", "{0: #,#.00}")})
        Me.colAbono_Ecuador_Dolares.Visible = True
        Me.colAbono_Ecuador_Dolares.Width = 63
        '
        'BandedGridColumn13
        '
        Me.BandedGridColumn13.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn13.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn13.Caption = "Saldo"
        Me.BandedGridColumn13.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn13.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn13.FieldName = "importe_saldo_dolares"
        Me.BandedGridColumn13.GroupFormat.FormatString = "n"
        Me.BandedGridColumn13.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn13.Name = "BandedGridColumn13"
        Me.BandedGridColumn13.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn13.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_saldo_dolares", "{0: #,#.00}")})
        Me.BandedGridColumn13.Visible = True
        Me.BandedGridColumn13.Width = 43
        '
        'GridColumn10
        '
        Me.GridColumn10.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn10.Caption = "T.C."
        Me.GridColumn10.DisplayFormat.FormatString = "n4"
        Me.GridColumn10.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn10.FieldName = "tipo_cambio"
        Me.GridColumn10.GroupFormat.FormatString = "n4"
        Me.GridColumn10.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.AllowEdit = False
        Me.GridColumn10.Visible = True
        Me.GridColumn10.Width = 32
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "F. Venc."
        Me.GridColumn7.DisplayFormat.FormatString = "d"
        Me.GridColumn7.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn7.FieldName = "fecha_vencimiento"
        Me.GridColumn7.GroupFormat.FormatString = "d"
        Me.GridColumn7.GroupFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowEdit = False
        Me.GridColumn7.Visible = True
        Me.GridColumn7.Width = 54
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "Comprobante"
        Me.GridColumn19.FieldName = "comprobante"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.OptionsColumn.AllowEdit = False
        Me.GridColumn19.Visible = True
        Me.GridColumn19.Width = 89
        '
        'BandedGridColumn16
        '
        Me.BandedGridColumn16.Caption = "Glosa"
        Me.BandedGridColumn16.FieldName = "glosa"
        Me.BandedGridColumn16.Name = "BandedGridColumn16"
        Me.BandedGridColumn16.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn16.Visible = True
        Me.BandedGridColumn16.Width = 43
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Estado"
        Me.GridColumn12.FieldName = "estado"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.OptionsColumn.AllowEdit = False
        Me.GridColumn12.Visible = True
        Me.GridColumn12.Width = 50
        '
        'BandedGridColumn3
        '
        Me.BandedGridColumn3.Caption = "Sucursal"
        Me.BandedGridColumn3.FieldName = "sucursal"
        Me.BandedGridColumn3.Name = "BandedGridColumn3"
        Me.BandedGridColumn3.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.BandedGridColumn3.Visible = True
        '
        'BandedGridColumn19
        '
        Me.BandedGridColumn19.Caption = "codigo_documento"
        Me.BandedGridColumn19.FieldName = "codigo_documento"
        Me.BandedGridColumn19.Name = "BandedGridColumn19"
        Me.BandedGridColumn19.OptionsColumn.AllowEdit = False
        '
        'XtraGridBlending1
        '
        Me.XtraGridBlending1.AlphaStyles.AddReplace("Empty", 255)
        Me.XtraGridBlending1.AlphaStyles.AddReplace("FocusedRow", 20)
        Me.XtraGridBlending1.AlphaStyles.AddReplace("SelectedRow", 20)
        Me.XtraGridBlending1.AlphaStyles.AddReplace("Row", 255)
        Me.XtraGridBlending1.GridControl = Me.GridControl2
        '
        'BackgroundWorker2
        '
        Me.BackgroundWorker2.WorkerSupportsCancellation = True
        '
        'chkCorporativo
        '
        Me.chkCorporativo.Location = New System.Drawing.Point(361, 7)
        Me.chkCorporativo.MenuManager = Me.BarManager1
        Me.chkCorporativo.Name = "chkCorporativo"
        Me.chkCorporativo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.chkCorporativo.Properties.Appearance.Options.UseFont = True
        Me.chkCorporativo.Properties.Caption = "Corporativo"
        Me.chkCorporativo.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkCorporativo.Size = New System.Drawing.Size(96, 22)
        Me.chkCorporativo.TabIndex = 230
        '
        'BandedGridColumn1
        '
        Me.BandedGridColumn1.Name = "BandedGridColumn1"
        Me.BandedGridColumn1.Visible = True
        '
        'BandedGridColumn6
        '
        Me.BandedGridColumn6.Caption = "Empresa"
        Me.BandedGridColumn6.FieldName = "empresa"
        Me.BandedGridColumn6.Name = "BandedGridColumn6"
        Me.BandedGridColumn6.Visible = True
        '
        'BandedGridColumn7
        '
        Me.BandedGridColumn7.Caption = "Tipo"
        Me.BandedGridColumn7.FieldName = "tipo_notacredito"
        Me.BandedGridColumn7.Name = "BandedGridColumn7"
        Me.BandedGridColumn7.Visible = True
        '
        'GridSplitContainer1
        '
        Me.GridSplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridSplitContainer1.Grid = Me.GridControl2
        Me.GridSplitContainer1.Location = New System.Drawing.Point(0, 44)
        Me.GridSplitContainer1.Name = "GridSplitContainer1"
        '
        'GridSplitContainer1.Panel1
        '
        Me.GridSplitContainer1.Panel1.Controls.Add(Me.GridControl2)
        Me.GridSplitContainer1.Size = New System.Drawing.Size(1368, 211)
        Me.GridSplitContainer1.TabIndex = 13
        '
        'GridBand1
        '
        Me.GridBand1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridBand1.AppearanceHeader.Options.UseFont = True
        Me.GridBand1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBand1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridBand1.Columns.Add(Me.GridColumn13)
        Me.GridBand1.Columns.Add(Me.GridColumn5)
        Me.GridBand1.Columns.Add(Me.GridColumn3)
        Me.GridBand1.Columns.Add(Me.colCodEstado)
        Me.GridBand1.Columns.Add(Me.GridColumn1)
        Me.GridBand1.Columns.Add(Me.GridColumn17)
        Me.GridBand1.Columns.Add(Me.GridColumn20)
        Me.GridBand1.Columns.Add(Me.GridColumn21)
        Me.GridBand1.Columns.Add(Me.GridColumn22)
        Me.GridBand1.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridBand1.MinWidth = 20
        Me.GridBand1.Name = "GridBand1"
        Me.GridBand1.VisibleIndex = 0
        Me.GridBand1.Width = 122
        '
        'GridBand2
        '
        Me.GridBand2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridBand2.AppearanceHeader.Options.UseFont = True
        Me.GridBand2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBand2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridBand2.Columns.Add(Me.GridColumn4)
        Me.GridBand2.Columns.Add(Me.BandedGridColumn15)
        Me.GridBand2.Columns.Add(Me.colCantidad)
        Me.GridBand2.Columns.Add(Me.GridColumn8)
        Me.GridBand2.MinWidth = 20
        Me.GridBand2.Name = "GridBand2"
        Me.GridBand2.VisibleIndex = 1
        Me.GridBand2.Width = 286
        '
        'banSoles
        '
        Me.banSoles.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.banSoles.AppearanceHeader.Options.UseFont = True
        Me.banSoles.AppearanceHeader.Options.UseTextOptions = True
        Me.banSoles.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.banSoles.Caption = "Soles"
        Me.banSoles.Columns.Add(Me.BandedGridColumn4)
        Me.banSoles.Columns.Add(Me.GridColumn11)
        Me.banSoles.Columns.Add(Me.colIGVSoles)
        Me.banSoles.Columns.Add(Me.colIVA_Ecuador_Soles)
        Me.banSoles.Columns.Add(Me.BandedGridColumn2)
        Me.banSoles.Columns.Add(Me.BandedGridColumn8)
        Me.banSoles.Columns.Add(Me.colAcuentaSoles)
        Me.banSoles.Columns.Add(Me.ColAbono_Ecuador_soles)
        Me.banSoles.Columns.Add(Me.BandedGridColumn12)
        Me.banSoles.MinWidth = 20
        Me.banSoles.Name = "banSoles"
        Me.banSoles.VisibleIndex = 2
        Me.banSoles.Width = 469
        '
        'GridBand5
        '
        Me.GridBand5.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridBand5.AppearanceHeader.Options.UseFont = True
        Me.GridBand5.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBand5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridBand5.Columns.Add(Me.BandedGridColumn3)
        Me.GridBand5.Columns.Add(Me.BandedGridColumn6)
        Me.GridBand5.Columns.Add(Me.BandedGridColumn7)
        Me.GridBand5.Columns.Add(Me.GridColumn12)
        Me.GridBand5.Columns.Add(Me.BandedGridColumn16)
        Me.GridBand5.Columns.Add(Me.GridColumn7)
        Me.GridBand5.Columns.Add(Me.GridColumn10)
        Me.GridBand5.Columns.Add(Me.GridColumn19)
        Me.GridBand5.MinWidth = 20
        Me.GridBand5.Name = "GridBand5"
        Me.GridBand5.VisibleIndex = 3
        Me.GridBand5.Width = 493
        '
        'Appearance
        '
        Me.Appearance.Options.UseFont = True
        '
        'TipoNotaCredito
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(1368, 307)
        Me.Controls.Add(Me.GridSplitContainer1)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.SkinName = "Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "TipoNotaCredito"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reg. Doc. Ventas"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.deFechaFin.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaFin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BandedGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCorporativo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridSplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GridSplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
