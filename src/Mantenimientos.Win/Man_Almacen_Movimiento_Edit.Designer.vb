Partial Class Man_Almacen_Movimiento_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Man_Almacen_Movimiento_Edit))
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnGrabar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.lbFPV = New DevExpress.XtraBars.BarStaticItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.RepositoryItemRichTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.DigitalBackgroundLayerComponent1 = New DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent()
        Me.cmdSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.txtDesc = New DevExpress.XtraEditors.TextEdit()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.rgEntradaSalida = New DevExpress.XtraEditors.RadioGroup()
        Me.rgAutomatico = New DevExpress.XtraEditors.RadioGroup()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.chEstado = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.txtAbrev = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.chkRequiereLote = New DevExpress.XtraEditors.CheckEdit()
        Me.chkRequierePartidaConsumo = New DevExpress.XtraEditors.CheckEdit()
        Me.lblCodigoLibro = New DevExpress.XtraEditors.LabelControl()
        Me.txtCodigoLibro = New DevExpress.XtraEditors.TextEdit()
        Me.chkAsientoConsumo = New DevExpress.XtraEditors.CheckEdit()
        Me.chkUsuarioReferencia2 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkUsuarioReferencia = New DevExpress.XtraEditors.CheckEdit()
        Me.chkRequiereCosto = New DevExpress.XtraEditors.CheckEdit()
        Me.ChkItinerante = New DevExpress.XtraEditors.CheckEdit()
        Me.chTransformaciones = New DevExpress.XtraEditors.CheckEdit()
        Me.chEmpresaRef = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.chkEstablecimientos = New DevExpress.XtraEditors.CheckEdit()
        Me.chSucursal = New DevExpress.XtraEditors.CheckEdit()
        Me.chProyecto = New DevExpress.XtraEditors.CheckEdit()
        Me.chSucInverso = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.cbAlmacenTransito = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblAlmacenTransito = New DevExpress.XtraEditors.LabelControl()
        Me.rgTipoTransferencia = New DevExpress.XtraEditors.RadioGroup()
        Me.chTranferencia = New DevExpress.XtraEditors.CheckEdit()
        Me.cbMovInverso = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.chk_voucher = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFlagPermitirCompraExterior = New DevExpress.XtraEditors.CheckEdit()
        Me.chkCambioCodigo = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFlagVentas = New DevExpress.XtraEditors.CheckEdit()
        Me.chkPermitirIngresoOC = New DevExpress.XtraEditors.CheckEdit()
        Me.rgTipoAuxiliar = New DevExpress.XtraEditors.RadioGroup()
        Me.chCero = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFlagConsignaciones = New DevExpress.XtraEditors.CheckEdit()
        Me.chAjuste = New DevExpress.XtraEditors.CheckEdit()
        Me.chValorizar = New DevExpress.XtraEditors.CheckEdit()
        Me.chAuxiliar = New DevExpress.XtraEditors.CheckEdit()
        Me.chDocReferencia = New DevExpress.XtraEditors.CheckEdit()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.gcPrincipal = New DevExpress.XtraGrid.GridControl()
        Me.gvPrincipal = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkDebe = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkHaber = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.chk = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.btnEliminarCuenta = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAgregarCuentas = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDesc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.rgEntradaSalida.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgAutomatico.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chEstado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAbrev.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.chkRequiereLote.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkRequierePartidaConsumo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigoLibro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAsientoConsumo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUsuarioReferencia2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUsuarioReferencia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkRequiereCosto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkItinerante.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chTransformaciones.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chEmpresaRef.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.chkEstablecimientos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chSucursal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chProyecto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chSucInverso.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.cbAlmacenTransito.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgTipoTransferencia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chTranferencia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbMovInverso.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.chk_voucher.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFlagPermitirCompraExterior.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCambioCodigo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFlagVentas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPermitirIngresoOC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgTipoAuxiliar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chCero.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFlagConsignaciones.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chAjuste.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chValorizar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chAuxiliar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chDocReferencia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.gcPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDebe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkHaber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar3, Me.Bar1})
        Me.BarManager1.Controller = Me.BarAndDockingController1
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.lbFPV, Me.btnSalir, Me.btnGrabar})
        Me.BarManager1.MainMenu = Me.Bar1
        Me.BarManager1.MaxItemId = 50
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemRichTextEdit1, Me.RepositoryItemMarqueeProgressBar1})
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar3
        '
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnGrabar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnGrabar
        '
        Me.btnGrabar.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Left
        Me.btnGrabar.Caption = "Grabar [F5]"
        Me.btnGrabar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnGrabar.Id = 47
        Me.btnGrabar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGrabar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnGrabar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.btnGrabar.LargeGlyph = CType(resources.GetObject("btnGrabar.LargeGlyph"), System.Drawing.Image)
        Me.btnGrabar.Name = "btnGrabar"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnSalir.Caption = "Salir [ESC]"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnSalir.Id = 44
        Me.btnSalir.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalir.ItemAppearance.Normal.Options.UseFont = True
        Me.btnSalir.LargeGlyph = CType(resources.GetObject("btnSalir.LargeGlyph"), System.Drawing.Image)
        Me.btnSalir.Name = "btnSalir"
        '
        'Bar1
        '
        Me.Bar1.BarName = "Custom 3"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.FloatLocation = New System.Drawing.Point(33, 115)
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.lbFPV, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.MultiLine = True
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Custom 3"
        '
        'lbFPV
        '
        Me.lbFPV.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Left
        Me.lbFPV.Border = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lbFPV.Caption = "Movimiento Almacén"
        Me.lbFPV.Glyph = CType(resources.GetObject("lbFPV.Glyph"), System.Drawing.Image)
        Me.lbFPV.Id = 19
        Me.lbFPV.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbFPV.ItemAppearance.Normal.Options.UseFont = True
        Me.lbFPV.Name = "lbFPV"
        Me.lbFPV.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'BarAndDockingController1
        '
        Me.BarAndDockingController1.LookAndFeel.SkinName = "Black"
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
        Me.barDockControlTop.Size = New System.Drawing.Size(1379, 30)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 552)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1379, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 30)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 522)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1379, 30)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 522)
        '
        'RepositoryItemRichTextEdit1
        '
        Me.RepositoryItemRichTextEdit1.Name = "RepositoryItemRichTextEdit1"
        Me.RepositoryItemRichTextEdit1.ShowCaretInReadOnly = False
        '
        'RepositoryItemMarqueeProgressBar1
        '
        Me.RepositoryItemMarqueeProgressBar1.MarqueeAnimationSpeed = 300
        Me.RepositoryItemMarqueeProgressBar1.Name = "RepositoryItemMarqueeProgressBar1"
        '
        'DigitalBackgroundLayerComponent1
        '
        Me.DigitalBackgroundLayerComponent1.BottomRight = New DevExpress.XtraGauges.Core.Base.PointF2D(259.8125!, 99.9625!)
        Me.DigitalBackgroundLayerComponent1.Name = "digitalBackgroundLayerComponent7"
        Me.DigitalBackgroundLayerComponent1.ShapeType = DevExpress.XtraGauges.Core.Model.DigitalBackgroundShapeSetType.Style7
        Me.DigitalBackgroundLayerComponent1.TopLeft = New DevExpress.XtraGauges.Core.Base.PointF2D(20.0!, 0.0!)
        Me.DigitalBackgroundLayerComponent1.ZOrder = 1000
        '
        'cmdSalir
        '
        Me.cmdSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdSalir.Location = New System.Drawing.Point(-166, 318)
        Me.cmdSalir.Margin = New System.Windows.Forms.Padding(4)
        Me.cmdSalir.Name = "cmdSalir"
        Me.cmdSalir.Size = New System.Drawing.Size(92, 29)
        Me.cmdSalir.TabIndex = 94
        Me.cmdSalir.TabStop = False
        Me.cmdSalir.Text = "cmdSalir"
        '
        'AlertControl1
        '
        Me.AlertControl1.LookAndFeel.SkinName = "Black"
        Me.AlertControl1.LookAndFeel.UseDefaultLookAndFeel = False
        '
        'DxValidationProvider1
        '
        Me.DxValidationProvider1.ValidationMode = DevExpress.XtraEditors.DXErrorProvider.ValidationMode.Auto
        '
        'txtDesc
        '
        Me.txtDesc.EditValue = ""
        Me.txtDesc.EnterMoveNextControl = True
        Me.txtDesc.Location = New System.Drawing.Point(98, 35)
        Me.txtDesc.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDesc.Name = "txtDesc"
        Me.txtDesc.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDesc.Properties.Appearance.Options.UseFont = True
        Me.txtDesc.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDesc.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtDesc.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDesc.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtDesc.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtDesc.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtDesc.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDesc.Properties.LookAndFeel.SkinName = "Black"
        Me.txtDesc.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtDesc.Properties.MaxLength = 100
        Me.txtDesc.Size = New System.Drawing.Size(424, 22)
        Me.txtDesc.TabIndex = 182
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "Ingrese el Movimiento"
        Me.DxValidationProvider1.SetValidationRule(Me.txtDesc, ConditionValidationRule1)
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.Header.Options.UseTextOptions = True
        Me.XtraTabControl1.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabControl1.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.Location = New System.Drawing.Point(9, 46)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1361, 491)
        Me.XtraTabControl1.TabIndex = 169
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GroupControl3)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl4)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl2)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl1)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl5)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1356, 465)
        Me.XtraTabPage1.Text = "GENERAL"
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.Controls.Add(Me.rgEntradaSalida)
        Me.GroupControl3.Controls.Add(Me.rgAutomatico)
        Me.GroupControl3.Controls.Add(Me.LabelControl5)
        Me.GroupControl3.Controls.Add(Me.chEstado)
        Me.GroupControl3.Controls.Add(Me.LabelControl9)
        Me.GroupControl3.Controls.Add(Me.txtDesc)
        Me.GroupControl3.Controls.Add(Me.LabelControl10)
        Me.GroupControl3.Controls.Add(Me.txtAbrev)
        Me.GroupControl3.Location = New System.Drawing.Point(0, 16)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(548, 168)
        Me.GroupControl3.TabIndex = 279
        Me.GroupControl3.Text = "General"
        '
        'rgEntradaSalida
        '
        Me.rgEntradaSalida.EditValue = "E"
        Me.rgEntradaSalida.Location = New System.Drawing.Point(88, 96)
        Me.rgEntradaSalida.Margin = New System.Windows.Forms.Padding(4)
        Me.rgEntradaSalida.MenuManager = Me.BarManager1
        Me.rgEntradaSalida.Name = "rgEntradaSalida"
        Me.rgEntradaSalida.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgEntradaSalida.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.rgEntradaSalida.Properties.Appearance.Options.UseBackColor = True
        Me.rgEntradaSalida.Properties.Appearance.Options.UseFont = True
        Me.rgEntradaSalida.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgEntradaSalida.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("E", "Entrada"), New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "Salida")})
        Me.rgEntradaSalida.Size = New System.Drawing.Size(203, 31)
        Me.rgEntradaSalida.TabIndex = 189
        '
        'rgAutomatico
        '
        Me.rgAutomatico.EditValue = "N"
        Me.rgAutomatico.Location = New System.Drawing.Point(88, 127)
        Me.rgAutomatico.Margin = New System.Windows.Forms.Padding(4)
        Me.rgAutomatico.MenuManager = Me.BarManager1
        Me.rgAutomatico.Name = "rgAutomatico"
        Me.rgAutomatico.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgAutomatico.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.rgAutomatico.Properties.Appearance.Options.UseBackColor = True
        Me.rgAutomatico.Properties.Appearance.Options.UseFont = True
        Me.rgAutomatico.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgAutomatico.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "Manual y Automatico"), New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "Automatico")})
        Me.rgAutomatico.Size = New System.Drawing.Size(430, 31)
        Me.rgAutomatico.TabIndex = 188
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Location = New System.Drawing.Point(8, 102)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(63, 16)
        Me.LabelControl5.TabIndex = 187
        Me.LabelControl5.Text = "Tipo Mov. :"
        '
        'chEstado
        '
        Me.chEstado.EditValue = "01"
        Me.chEstado.Location = New System.Drawing.Point(443, 69)
        Me.chEstado.Margin = New System.Windows.Forms.Padding(4)
        Me.chEstado.Name = "chEstado"
        Me.chEstado.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chEstado.Properties.Appearance.Options.UseFont = True
        Me.chEstado.Properties.Caption = "Activo"
        Me.chEstado.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chEstado.Properties.LookAndFeel.SkinName = "Black"
        Me.chEstado.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chEstado.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chEstado.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.chEstado.Properties.ValueChecked = "01"
        Me.chEstado.Properties.ValueUnchecked = "02"
        Me.chEstado.Size = New System.Drawing.Size(79, 22)
        Me.chEstado.TabIndex = 184
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Location = New System.Drawing.Point(5, 39)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(73, 16)
        Me.LabelControl9.TabIndex = 185
        Me.LabelControl9.Text = "Movimiento :"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Location = New System.Drawing.Point(16, 70)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(64, 16)
        Me.LabelControl10.TabIndex = 186
        Me.LabelControl10.Text = "Abreviado :"
        '
        'txtAbrev
        '
        Me.txtAbrev.EditValue = ""
        Me.txtAbrev.EnterMoveNextControl = True
        Me.txtAbrev.Location = New System.Drawing.Point(98, 63)
        Me.txtAbrev.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAbrev.Name = "txtAbrev"
        Me.txtAbrev.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAbrev.Properties.Appearance.Options.UseFont = True
        Me.txtAbrev.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAbrev.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtAbrev.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAbrev.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtAbrev.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtAbrev.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtAbrev.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAbrev.Properties.LookAndFeel.SkinName = "Black"
        Me.txtAbrev.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtAbrev.Properties.MaxLength = 50
        Me.txtAbrev.Size = New System.Drawing.Size(306, 22)
        Me.txtAbrev.TabIndex = 183
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.Controls.Add(Me.chkRequiereLote)
        Me.GroupControl4.Controls.Add(Me.chkRequierePartidaConsumo)
        Me.GroupControl4.Controls.Add(Me.lblCodigoLibro)
        Me.GroupControl4.Controls.Add(Me.txtCodigoLibro)
        Me.GroupControl4.Controls.Add(Me.chkAsientoConsumo)
        Me.GroupControl4.Controls.Add(Me.chkUsuarioReferencia2)
        Me.GroupControl4.Controls.Add(Me.chkUsuarioReferencia)
        Me.GroupControl4.Controls.Add(Me.chkRequiereCosto)
        Me.GroupControl4.Controls.Add(Me.ChkItinerante)
        Me.GroupControl4.Controls.Add(Me.chTransformaciones)
        Me.GroupControl4.Controls.Add(Me.chEmpresaRef)
        Me.GroupControl4.Location = New System.Drawing.Point(951, 16)
        Me.GroupControl4.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(400, 295)
        Me.GroupControl4.TabIndex = 168
        Me.GroupControl4.Text = "Requisitos"
        '
        'chkRequiereLote
        '
        Me.chkRequiereLote.EditValue = "N"
        Me.chkRequiereLote.Location = New System.Drawing.Point(6, 203)
        Me.chkRequiereLote.Margin = New System.Windows.Forms.Padding(4)
        Me.chkRequiereLote.Name = "chkRequiereLote"
        Me.chkRequiereLote.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRequiereLote.Properties.Appearance.Options.UseFont = True
        Me.chkRequiereLote.Properties.Caption = "Requiere Lote"
        Me.chkRequiereLote.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkRequiereLote.Properties.LookAndFeel.SkinName = "Black"
        Me.chkRequiereLote.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chkRequiereLote.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkRequiereLote.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.chkRequiereLote.Properties.ValueChecked = "S"
        Me.chkRequiereLote.Properties.ValueGrayed = "N"
        Me.chkRequiereLote.Properties.ValueUnchecked = "N"
        Me.chkRequiereLote.Size = New System.Drawing.Size(177, 22)
        Me.chkRequiereLote.TabIndex = 167
        '
        'chkRequierePartidaConsumo
        '
        Me.chkRequierePartidaConsumo.EditValue = "N"
        Me.chkRequierePartidaConsumo.Location = New System.Drawing.Point(6, 178)
        Me.chkRequierePartidaConsumo.Margin = New System.Windows.Forms.Padding(4)
        Me.chkRequierePartidaConsumo.Name = "chkRequierePartidaConsumo"
        Me.chkRequierePartidaConsumo.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRequierePartidaConsumo.Properties.Appearance.Options.UseFont = True
        Me.chkRequierePartidaConsumo.Properties.Caption = "Requiere Partida de consumo"
        Me.chkRequierePartidaConsumo.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkRequierePartidaConsumo.Properties.LookAndFeel.SkinName = "Black"
        Me.chkRequierePartidaConsumo.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chkRequierePartidaConsumo.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkRequierePartidaConsumo.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.chkRequierePartidaConsumo.Properties.ValueChecked = "S"
        Me.chkRequierePartidaConsumo.Properties.ValueGrayed = "N"
        Me.chkRequierePartidaConsumo.Properties.ValueUnchecked = "N"
        Me.chkRequierePartidaConsumo.Size = New System.Drawing.Size(317, 22)
        Me.chkRequierePartidaConsumo.TabIndex = 166
        '
        'lblCodigoLibro
        '
        Me.lblCodigoLibro.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodigoLibro.Enabled = False
        Me.lblCodigoLibro.Location = New System.Drawing.Point(43, 265)
        Me.lblCodigoLibro.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCodigoLibro.Name = "lblCodigoLibro"
        Me.lblCodigoLibro.Size = New System.Drawing.Size(76, 16)
        Me.lblCodigoLibro.TabIndex = 165
        Me.lblCodigoLibro.Text = "Código Libro:"
        '
        'txtCodigoLibro
        '
        Me.txtCodigoLibro.EditValue = "021"
        Me.txtCodigoLibro.Enabled = False
        Me.txtCodigoLibro.EnterMoveNextControl = True
        Me.txtCodigoLibro.Location = New System.Drawing.Point(144, 261)
        Me.txtCodigoLibro.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCodigoLibro.Name = "txtCodigoLibro"
        Me.txtCodigoLibro.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodigoLibro.Properties.Appearance.Options.UseFont = True
        Me.txtCodigoLibro.Properties.Appearance.Options.UseTextOptions = True
        Me.txtCodigoLibro.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtCodigoLibro.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodigoLibro.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtCodigoLibro.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtCodigoLibro.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtCodigoLibro.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCodigoLibro.Properties.LookAndFeel.SkinName = "Black"
        Me.txtCodigoLibro.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtCodigoLibro.Properties.Mask.EditMask = "\d?\d?\d?"
        Me.txtCodigoLibro.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Regular
        Me.txtCodigoLibro.Properties.MaxLength = 3
        Me.txtCodigoLibro.Size = New System.Drawing.Size(39, 22)
        Me.txtCodigoLibro.TabIndex = 164
        '
        'chkAsientoConsumo
        '
        Me.chkAsientoConsumo.EditValue = "N"
        Me.chkAsientoConsumo.Location = New System.Drawing.Point(6, 231)
        Me.chkAsientoConsumo.Margin = New System.Windows.Forms.Padding(4)
        Me.chkAsientoConsumo.Name = "chkAsientoConsumo"
        Me.chkAsientoConsumo.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAsientoConsumo.Properties.Appearance.Options.UseFont = True
        Me.chkAsientoConsumo.Properties.Caption = "Requiere asiendo contable de Consumo"
        Me.chkAsientoConsumo.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkAsientoConsumo.Properties.LookAndFeel.SkinName = "Black"
        Me.chkAsientoConsumo.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chkAsientoConsumo.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkAsientoConsumo.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.chkAsientoConsumo.Properties.ValueChecked = "S"
        Me.chkAsientoConsumo.Properties.ValueGrayed = "N"
        Me.chkAsientoConsumo.Properties.ValueUnchecked = "N"
        Me.chkAsientoConsumo.Size = New System.Drawing.Size(317, 22)
        Me.chkAsientoConsumo.TabIndex = 163
        '
        'chkUsuarioReferencia2
        '
        Me.chkUsuarioReferencia2.EditValue = "N"
        Me.chkUsuarioReferencia2.Location = New System.Drawing.Point(6, 155)
        Me.chkUsuarioReferencia2.Margin = New System.Windows.Forms.Padding(4)
        Me.chkUsuarioReferencia2.Name = "chkUsuarioReferencia2"
        Me.chkUsuarioReferencia2.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUsuarioReferencia2.Properties.Appearance.Options.UseFont = True
        Me.chkUsuarioReferencia2.Properties.Caption = "Requiere usuario de referencia 2"
        Me.chkUsuarioReferencia2.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkUsuarioReferencia2.Properties.LookAndFeel.SkinName = "Black"
        Me.chkUsuarioReferencia2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chkUsuarioReferencia2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkUsuarioReferencia2.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.chkUsuarioReferencia2.Properties.ValueChecked = "S"
        Me.chkUsuarioReferencia2.Properties.ValueGrayed = "N"
        Me.chkUsuarioReferencia2.Properties.ValueUnchecked = "N"
        Me.chkUsuarioReferencia2.Size = New System.Drawing.Size(317, 22)
        Me.chkUsuarioReferencia2.TabIndex = 162
        '
        'chkUsuarioReferencia
        '
        Me.chkUsuarioReferencia.EditValue = "N"
        Me.chkUsuarioReferencia.Location = New System.Drawing.Point(6, 130)
        Me.chkUsuarioReferencia.Margin = New System.Windows.Forms.Padding(4)
        Me.chkUsuarioReferencia.Name = "chkUsuarioReferencia"
        Me.chkUsuarioReferencia.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUsuarioReferencia.Properties.Appearance.Options.UseFont = True
        Me.chkUsuarioReferencia.Properties.Caption = "Requiere usuario de referencia 1"
        Me.chkUsuarioReferencia.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkUsuarioReferencia.Properties.LookAndFeel.SkinName = "Black"
        Me.chkUsuarioReferencia.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chkUsuarioReferencia.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkUsuarioReferencia.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.chkUsuarioReferencia.Properties.ValueChecked = "S"
        Me.chkUsuarioReferencia.Properties.ValueGrayed = "N"
        Me.chkUsuarioReferencia.Properties.ValueUnchecked = "N"
        Me.chkUsuarioReferencia.Size = New System.Drawing.Size(317, 22)
        Me.chkUsuarioReferencia.TabIndex = 161
        '
        'chkRequiereCosto
        '
        Me.chkRequiereCosto.EditValue = "N"
        Me.chkRequiereCosto.Location = New System.Drawing.Point(6, 106)
        Me.chkRequiereCosto.Margin = New System.Windows.Forms.Padding(4)
        Me.chkRequiereCosto.Name = "chkRequiereCosto"
        Me.chkRequiereCosto.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRequiereCosto.Properties.Appearance.Options.UseFont = True
        Me.chkRequiereCosto.Properties.Caption = "Requiere ingreso de costo"
        Me.chkRequiereCosto.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkRequiereCosto.Properties.LookAndFeel.SkinName = "Black"
        Me.chkRequiereCosto.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chkRequiereCosto.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkRequiereCosto.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.chkRequiereCosto.Properties.ValueChecked = "S"
        Me.chkRequiereCosto.Properties.ValueGrayed = "N"
        Me.chkRequiereCosto.Properties.ValueUnchecked = "N"
        Me.chkRequiereCosto.Size = New System.Drawing.Size(317, 22)
        Me.chkRequiereCosto.TabIndex = 160
        '
        'ChkItinerante
        '
        Me.ChkItinerante.EditValue = "N"
        Me.ChkItinerante.Location = New System.Drawing.Point(6, 82)
        Me.ChkItinerante.Margin = New System.Windows.Forms.Padding(4)
        Me.ChkItinerante.Name = "ChkItinerante"
        Me.ChkItinerante.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkItinerante.Properties.Appearance.Options.UseFont = True
        Me.ChkItinerante.Properties.Caption = "Requiere Vendedor y OD"
        Me.ChkItinerante.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.ChkItinerante.Properties.LookAndFeel.SkinName = "Black"
        Me.ChkItinerante.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.ChkItinerante.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ChkItinerante.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.ChkItinerante.Properties.ValueChecked = "S"
        Me.ChkItinerante.Properties.ValueGrayed = "N"
        Me.ChkItinerante.Properties.ValueUnchecked = "N"
        Me.ChkItinerante.Size = New System.Drawing.Size(317, 22)
        Me.ChkItinerante.TabIndex = 155
        '
        'chTransformaciones
        '
        Me.chTransformaciones.EditValue = "N"
        Me.chTransformaciones.Location = New System.Drawing.Point(6, 59)
        Me.chTransformaciones.Margin = New System.Windows.Forms.Padding(4)
        Me.chTransformaciones.Name = "chTransformaciones"
        Me.chTransformaciones.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chTransformaciones.Properties.Appearance.Options.UseFont = True
        Me.chTransformaciones.Properties.Caption = "Movimiento de Transformacion de Articulos"
        Me.chTransformaciones.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chTransformaciones.Properties.LookAndFeel.SkinName = "Black"
        Me.chTransformaciones.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chTransformaciones.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chTransformaciones.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.chTransformaciones.Properties.ValueChecked = "S"
        Me.chTransformaciones.Properties.ValueUnchecked = "N"
        Me.chTransformaciones.Size = New System.Drawing.Size(346, 22)
        Me.chTransformaciones.TabIndex = 158
        '
        'chEmpresaRef
        '
        Me.chEmpresaRef.EditValue = "N"
        Me.chEmpresaRef.Location = New System.Drawing.Point(6, 35)
        Me.chEmpresaRef.Margin = New System.Windows.Forms.Padding(4)
        Me.chEmpresaRef.Name = "chEmpresaRef"
        Me.chEmpresaRef.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chEmpresaRef.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chEmpresaRef.Properties.Appearance.Options.UseBackColor = True
        Me.chEmpresaRef.Properties.Appearance.Options.UseFont = True
        Me.chEmpresaRef.Properties.Caption = "Requiere Empresa de Referencia"
        Me.chEmpresaRef.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chEmpresaRef.Properties.LookAndFeel.SkinName = "Black"
        Me.chEmpresaRef.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chEmpresaRef.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chEmpresaRef.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.chEmpresaRef.Properties.ValueChecked = "S"
        Me.chEmpresaRef.Properties.ValueUnchecked = "N"
        Me.chEmpresaRef.Size = New System.Drawing.Size(375, 22)
        Me.chEmpresaRef.TabIndex = 156
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.Controls.Add(Me.chkEstablecimientos)
        Me.GroupControl2.Controls.Add(Me.chSucursal)
        Me.GroupControl2.Controls.Add(Me.chProyecto)
        Me.GroupControl2.Controls.Add(Me.chSucInverso)
        Me.GroupControl2.Location = New System.Drawing.Point(951, 319)
        Me.GroupControl2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(400, 129)
        Me.GroupControl2.TabIndex = 167
        Me.GroupControl2.Text = "Sucursales"
        '
        'chkEstablecimientos
        '
        Me.chkEstablecimientos.EditValue = "N"
        Me.chkEstablecimientos.Location = New System.Drawing.Point(6, 74)
        Me.chkEstablecimientos.Margin = New System.Windows.Forms.Padding(4)
        Me.chkEstablecimientos.Name = "chkEstablecimientos"
        Me.chkEstablecimientos.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEstablecimientos.Properties.Appearance.Options.UseFont = True
        Me.chkEstablecimientos.Properties.Caption = "Requiere Establecimientos"
        Me.chkEstablecimientos.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkEstablecimientos.Properties.LookAndFeel.SkinName = "Black"
        Me.chkEstablecimientos.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chkEstablecimientos.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkEstablecimientos.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.chkEstablecimientos.Properties.ValueChecked = "S"
        Me.chkEstablecimientos.Properties.ValueUnchecked = "N"
        Me.chkEstablecimientos.Size = New System.Drawing.Size(298, 22)
        Me.chkEstablecimientos.TabIndex = 132
        '
        'chSucursal
        '
        Me.chSucursal.EditValue = "N"
        Me.chSucursal.Location = New System.Drawing.Point(6, 51)
        Me.chSucursal.Margin = New System.Windows.Forms.Padding(4)
        Me.chSucursal.Name = "chSucursal"
        Me.chSucursal.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chSucursal.Properties.Appearance.Options.UseFont = True
        Me.chSucursal.Properties.Caption = "Requiere Sucursal de Referencia"
        Me.chSucursal.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chSucursal.Properties.LookAndFeel.SkinName = "Black"
        Me.chSucursal.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chSucursal.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chSucursal.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.chSucursal.Properties.ValueChecked = "S"
        Me.chSucursal.Properties.ValueUnchecked = "N"
        Me.chSucursal.Size = New System.Drawing.Size(298, 22)
        Me.chSucursal.TabIndex = 131
        '
        'chProyecto
        '
        Me.chProyecto.EditValue = "N"
        Me.chProyecto.Location = New System.Drawing.Point(6, 29)
        Me.chProyecto.Margin = New System.Windows.Forms.Padding(4)
        Me.chProyecto.Name = "chProyecto"
        Me.chProyecto.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chProyecto.Properties.Appearance.Options.UseFont = True
        Me.chProyecto.Properties.Caption = "Requiere Proyecto de Referencia"
        Me.chProyecto.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chProyecto.Properties.LookAndFeel.SkinName = "Black"
        Me.chProyecto.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chProyecto.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chProyecto.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.chProyecto.Properties.ValueChecked = "S"
        Me.chProyecto.Properties.ValueUnchecked = "N"
        Me.chProyecto.Size = New System.Drawing.Size(298, 22)
        Me.chProyecto.TabIndex = 129
        '
        'chSucInverso
        '
        Me.chSucInverso.EditValue = "N"
        Me.chSucInverso.Location = New System.Drawing.Point(6, 97)
        Me.chSucInverso.Margin = New System.Windows.Forms.Padding(4)
        Me.chSucInverso.Name = "chSucInverso"
        Me.chSucInverso.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chSucInverso.Properties.Appearance.Options.UseFont = True
        Me.chSucInverso.Properties.Caption = "Genera Mov. Inverso con Almacén de Sucursal"
        Me.chSucInverso.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chSucInverso.Properties.LookAndFeel.SkinName = "Black"
        Me.chSucInverso.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chSucInverso.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chSucInverso.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.chSucInverso.Properties.ValueChecked = "S"
        Me.chSucInverso.Properties.ValueUnchecked = "N"
        Me.chSucInverso.Size = New System.Drawing.Size(375, 22)
        Me.chSucInverso.TabIndex = 130
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.cbAlmacenTransito)
        Me.GroupControl1.Controls.Add(Me.lblAlmacenTransito)
        Me.GroupControl1.Controls.Add(Me.rgTipoTransferencia)
        Me.GroupControl1.Controls.Add(Me.chTranferencia)
        Me.GroupControl1.Controls.Add(Me.cbMovInverso)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Location = New System.Drawing.Point(0, 194)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(548, 254)
        Me.GroupControl1.TabIndex = 166
        Me.GroupControl1.Text = "Transferencias"
        '
        'cbAlmacenTransito
        '
        Me.cbAlmacenTransito.Enabled = False
        Me.cbAlmacenTransito.EnterMoveNextControl = True
        Me.cbAlmacenTransito.Location = New System.Drawing.Point(115, 123)
        Me.cbAlmacenTransito.Margin = New System.Windows.Forms.Padding(4)
        Me.cbAlmacenTransito.Name = "cbAlmacenTransito"
        Me.cbAlmacenTransito.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cbAlmacenTransito.Properties.Appearance.Options.UseFont = True
        Me.cbAlmacenTransito.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cbAlmacenTransito.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbAlmacenTransito.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cbAlmacenTransito.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbAlmacenTransito.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cbAlmacenTransito.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.cbAlmacenTransito.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idalmacen", "idalmacen", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("almacen", "almacen")})
        Me.cbAlmacenTransito.Properties.DisplayMember = "almacen"
        Me.cbAlmacenTransito.Properties.LookAndFeel.SkinName = "Black"
        Me.cbAlmacenTransito.Properties.NullText = ""
        Me.cbAlmacenTransito.Properties.ShowFooter = False
        Me.cbAlmacenTransito.Properties.ShowHeader = False
        Me.cbAlmacenTransito.Properties.ValueMember = "idalmacen"
        Me.cbAlmacenTransito.Size = New System.Drawing.Size(420, 22)
        Me.cbAlmacenTransito.TabIndex = 277
        '
        'lblAlmacenTransito
        '
        Me.lblAlmacenTransito.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlmacenTransito.Enabled = False
        Me.lblAlmacenTransito.Location = New System.Drawing.Point(9, 127)
        Me.lblAlmacenTransito.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblAlmacenTransito.Name = "lblAlmacenTransito"
        Me.lblAlmacenTransito.Size = New System.Drawing.Size(85, 16)
        Me.lblAlmacenTransito.TabIndex = 276
        Me.lblAlmacenTransito.Text = "Alm. Transito :"
        '
        'rgTipoTransferencia
        '
        Me.rgTipoTransferencia.EditValue = "N"
        Me.rgTipoTransferencia.Location = New System.Drawing.Point(108, 90)
        Me.rgTipoTransferencia.Margin = New System.Windows.Forms.Padding(4)
        Me.rgTipoTransferencia.MenuManager = Me.BarManager1
        Me.rgTipoTransferencia.Name = "rgTipoTransferencia"
        Me.rgTipoTransferencia.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgTipoTransferencia.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.rgTipoTransferencia.Properties.Appearance.Options.UseBackColor = True
        Me.rgTipoTransferencia.Properties.Appearance.Options.UseFont = True
        Me.rgTipoTransferencia.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgTipoTransferencia.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "Sin confirmación"), New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "Confirmación de recepción")})
        Me.rgTipoTransferencia.Size = New System.Drawing.Size(434, 31)
        Me.rgTipoTransferencia.TabIndex = 127
        '
        'chTranferencia
        '
        Me.chTranferencia.EditValue = "N"
        Me.chTranferencia.Enabled = False
        Me.chTranferencia.Location = New System.Drawing.Point(6, 38)
        Me.chTranferencia.Margin = New System.Windows.Forms.Padding(4)
        Me.chTranferencia.Name = "chTranferencia"
        Me.chTranferencia.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chTranferencia.Properties.Appearance.Options.UseFont = True
        Me.chTranferencia.Properties.Caption = "Salida por Transferencia de Almacén"
        Me.chTranferencia.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chTranferencia.Properties.LookAndFeel.SkinName = "Black"
        Me.chTranferencia.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chTranferencia.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chTranferencia.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.chTranferencia.Properties.ValueChecked = "S"
        Me.chTranferencia.Properties.ValueUnchecked = "N"
        Me.chTranferencia.Size = New System.Drawing.Size(298, 22)
        Me.chTranferencia.TabIndex = 6
        '
        'cbMovInverso
        '
        Me.cbMovInverso.EnterMoveNextControl = True
        Me.cbMovInverso.Location = New System.Drawing.Point(114, 65)
        Me.cbMovInverso.Margin = New System.Windows.Forms.Padding(4)
        Me.cbMovInverso.Name = "cbMovInverso"
        Me.cbMovInverso.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMovInverso.Properties.Appearance.Options.UseFont = True
        Me.cbMovInverso.Properties.Appearance.Options.UseTextOptions = True
        Me.cbMovInverso.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbMovInverso.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMovInverso.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbMovInverso.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.cbMovInverso.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbMovInverso.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cbMovInverso.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.cbMovInverso.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_movimiento", "codigo_movimiento", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("movimiento_almacen", "movimiento_almacen")})
        Me.cbMovInverso.Properties.DisplayMember = "movimiento_almacen"
        Me.cbMovInverso.Properties.LookAndFeel.SkinName = "Black"
        Me.cbMovInverso.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbMovInverso.Properties.NullText = ""
        Me.cbMovInverso.Properties.ShowFooter = False
        Me.cbMovInverso.Properties.ShowHeader = False
        Me.cbMovInverso.Properties.ShowLines = False
        Me.cbMovInverso.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cbMovInverso.Properties.ValueMember = "idmovimiento"
        Me.cbMovInverso.Size = New System.Drawing.Size(422, 22)
        Me.cbMovInverso.TabIndex = 123
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Location = New System.Drawing.Point(13, 69)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(79, 16)
        Me.LabelControl6.TabIndex = 125
        Me.LabelControl6.Text = "Mov. Inverso :"
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.Controls.Add(Me.chk_voucher)
        Me.GroupControl5.Controls.Add(Me.chkFlagPermitirCompraExterior)
        Me.GroupControl5.Controls.Add(Me.chkCambioCodigo)
        Me.GroupControl5.Controls.Add(Me.chkFlagVentas)
        Me.GroupControl5.Controls.Add(Me.chkPermitirIngresoOC)
        Me.GroupControl5.Controls.Add(Me.rgTipoAuxiliar)
        Me.GroupControl5.Controls.Add(Me.chCero)
        Me.GroupControl5.Controls.Add(Me.chkFlagConsignaciones)
        Me.GroupControl5.Controls.Add(Me.chAjuste)
        Me.GroupControl5.Controls.Add(Me.chValorizar)
        Me.GroupControl5.Controls.Add(Me.chAuxiliar)
        Me.GroupControl5.Controls.Add(Me.chDocReferencia)
        Me.GroupControl5.Location = New System.Drawing.Point(556, 16)
        Me.GroupControl5.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(387, 432)
        Me.GroupControl5.TabIndex = 165
        Me.GroupControl5.Text = "Validaciones"
        '
        'chk_voucher
        '
        Me.chk_voucher.Location = New System.Drawing.Point(5, 288)
        Me.chk_voucher.Name = "chk_voucher"
        Me.chk_voucher.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.chk_voucher.Properties.Appearance.Options.UseFont = True
        Me.chk_voucher.Properties.Caption = "Genera Voucher Contable"
        Me.chk_voucher.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chk_voucher.Properties.LookAndFeel.SkinName = "Black"
        Me.chk_voucher.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chk_voucher.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chk_voucher.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.chk_voucher.Properties.ValueChecked = "S"
        Me.chk_voucher.Properties.ValueUnchecked = "N"
        Me.chk_voucher.Size = New System.Drawing.Size(242, 22)
        Me.chk_voucher.TabIndex = 164
        '
        'chkFlagPermitirCompraExterior
        '
        Me.chkFlagPermitirCompraExterior.EditValue = "N"
        Me.chkFlagPermitirCompraExterior.Location = New System.Drawing.Point(5, 162)
        Me.chkFlagPermitirCompraExterior.Margin = New System.Windows.Forms.Padding(4)
        Me.chkFlagPermitirCompraExterior.Name = "chkFlagPermitirCompraExterior"
        Me.chkFlagPermitirCompraExterior.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFlagPermitirCompraExterior.Properties.Appearance.Options.UseFont = True
        Me.chkFlagPermitirCompraExterior.Properties.Caption = "Ingreso con OC exterior"
        Me.chkFlagPermitirCompraExterior.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkFlagPermitirCompraExterior.Properties.LookAndFeel.SkinName = "Black"
        Me.chkFlagPermitirCompraExterior.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chkFlagPermitirCompraExterior.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkFlagPermitirCompraExterior.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.chkFlagPermitirCompraExterior.Properties.ValueChecked = "S"
        Me.chkFlagPermitirCompraExterior.Properties.ValueGrayed = "N"
        Me.chkFlagPermitirCompraExterior.Properties.ValueUnchecked = "N"
        Me.chkFlagPermitirCompraExterior.Size = New System.Drawing.Size(380, 22)
        Me.chkFlagPermitirCompraExterior.TabIndex = 163
        '
        'chkCambioCodigo
        '
        Me.chkCambioCodigo.EditValue = "N"
        Me.chkCambioCodigo.Location = New System.Drawing.Point(5, 259)
        Me.chkCambioCodigo.Margin = New System.Windows.Forms.Padding(4)
        Me.chkCambioCodigo.Name = "chkCambioCodigo"
        Me.chkCambioCodigo.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCambioCodigo.Properties.Appearance.Options.UseFont = True
        Me.chkCambioCodigo.Properties.Caption = "Salida por cambios de Código"
        Me.chkCambioCodigo.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkCambioCodigo.Properties.LookAndFeel.SkinName = "Black"
        Me.chkCambioCodigo.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chkCambioCodigo.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCambioCodigo.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.chkCambioCodigo.Properties.ValueChecked = "S"
        Me.chkCambioCodigo.Properties.ValueGrayed = "N"
        Me.chkCambioCodigo.Properties.ValueUnchecked = "N"
        Me.chkCambioCodigo.Size = New System.Drawing.Size(299, 22)
        Me.chkCambioCodigo.TabIndex = 162
        '
        'chkFlagVentas
        '
        Me.chkFlagVentas.EditValue = "N"
        Me.chkFlagVentas.Location = New System.Drawing.Point(5, 189)
        Me.chkFlagVentas.Margin = New System.Windows.Forms.Padding(4)
        Me.chkFlagVentas.Name = "chkFlagVentas"
        Me.chkFlagVentas.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFlagVentas.Properties.Appearance.Options.UseFont = True
        Me.chkFlagVentas.Properties.Caption = "Ventas"
        Me.chkFlagVentas.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkFlagVentas.Properties.LookAndFeel.SkinName = "Black"
        Me.chkFlagVentas.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chkFlagVentas.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkFlagVentas.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.chkFlagVentas.Properties.ValueChecked = "S"
        Me.chkFlagVentas.Properties.ValueGrayed = "N"
        Me.chkFlagVentas.Properties.ValueUnchecked = "N"
        Me.chkFlagVentas.Size = New System.Drawing.Size(154, 22)
        Me.chkFlagVentas.TabIndex = 139
        '
        'chkPermitirIngresoOC
        '
        Me.chkPermitirIngresoOC.EditValue = "N"
        Me.chkPermitirIngresoOC.Location = New System.Drawing.Point(5, 138)
        Me.chkPermitirIngresoOC.Margin = New System.Windows.Forms.Padding(4)
        Me.chkPermitirIngresoOC.Name = "chkPermitirIngresoOC"
        Me.chkPermitirIngresoOC.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPermitirIngresoOC.Properties.Appearance.Options.UseFont = True
        Me.chkPermitirIngresoOC.Properties.Caption = "Ingreso con OC local"
        Me.chkPermitirIngresoOC.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkPermitirIngresoOC.Properties.LookAndFeel.SkinName = "Black"
        Me.chkPermitirIngresoOC.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chkPermitirIngresoOC.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkPermitirIngresoOC.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.chkPermitirIngresoOC.Properties.ValueChecked = "S"
        Me.chkPermitirIngresoOC.Properties.ValueGrayed = "N"
        Me.chkPermitirIngresoOC.Properties.ValueUnchecked = "N"
        Me.chkPermitirIngresoOC.Size = New System.Drawing.Size(380, 22)
        Me.chkPermitirIngresoOC.TabIndex = 138
        '
        'rgTipoAuxiliar
        '
        Me.rgTipoAuxiliar.EditValue = 1
        Me.rgTipoAuxiliar.Location = New System.Drawing.Point(182, 37)
        Me.rgTipoAuxiliar.Margin = New System.Windows.Forms.Padding(4)
        Me.rgTipoAuxiliar.MenuManager = Me.BarManager1
        Me.rgTipoAuxiliar.Name = "rgTipoAuxiliar"
        Me.rgTipoAuxiliar.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgTipoAuxiliar.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.rgTipoAuxiliar.Properties.Appearance.Options.UseBackColor = True
        Me.rgTipoAuxiliar.Properties.Appearance.Options.UseFont = True
        Me.rgTipoAuxiliar.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgTipoAuxiliar.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Cliente"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Proveedor")})
        Me.rgTipoAuxiliar.Size = New System.Drawing.Size(203, 31)
        Me.rgTipoAuxiliar.TabIndex = 137
        Me.rgTipoAuxiliar.Visible = False
        '
        'chCero
        '
        Me.chCero.EditValue = "N"
        Me.chCero.Location = New System.Drawing.Point(5, 114)
        Me.chCero.Margin = New System.Windows.Forms.Padding(4)
        Me.chCero.Name = "chCero"
        Me.chCero.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chCero.Properties.Appearance.Options.UseFont = True
        Me.chCero.Properties.Caption = "Permitir Cantidad Cero (0) para Ajuste de Costo"
        Me.chCero.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chCero.Properties.LookAndFeel.SkinName = "Black"
        Me.chCero.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chCero.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chCero.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.chCero.Properties.ValueChecked = "S"
        Me.chCero.Properties.ValueUnchecked = "N"
        Me.chCero.Size = New System.Drawing.Size(380, 22)
        Me.chCero.TabIndex = 136
        '
        'chkFlagConsignaciones
        '
        Me.chkFlagConsignaciones.EditValue = "N"
        Me.chkFlagConsignaciones.Location = New System.Drawing.Point(5, 211)
        Me.chkFlagConsignaciones.Margin = New System.Windows.Forms.Padding(4)
        Me.chkFlagConsignaciones.Name = "chkFlagConsignaciones"
        Me.chkFlagConsignaciones.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFlagConsignaciones.Properties.Appearance.Options.UseFont = True
        Me.chkFlagConsignaciones.Properties.Caption = "Consignaciones"
        Me.chkFlagConsignaciones.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkFlagConsignaciones.Properties.LookAndFeel.SkinName = "Black"
        Me.chkFlagConsignaciones.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chkFlagConsignaciones.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkFlagConsignaciones.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.chkFlagConsignaciones.Properties.ValueChecked = "S"
        Me.chkFlagConsignaciones.Properties.ValueUnchecked = "N"
        Me.chkFlagConsignaciones.Size = New System.Drawing.Size(375, 22)
        Me.chkFlagConsignaciones.TabIndex = 159
        '
        'chAjuste
        '
        Me.chAjuste.EditValue = "N"
        Me.chAjuste.Location = New System.Drawing.Point(5, 235)
        Me.chAjuste.Margin = New System.Windows.Forms.Padding(4)
        Me.chAjuste.Name = "chAjuste"
        Me.chAjuste.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chAjuste.Properties.Appearance.Options.UseFont = True
        Me.chAjuste.Properties.Caption = "Movimiento de Ajuste"
        Me.chAjuste.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chAjuste.Properties.LookAndFeel.SkinName = "Black"
        Me.chAjuste.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chAjuste.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chAjuste.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.chAjuste.Properties.ValueChecked = "S"
        Me.chAjuste.Properties.ValueUnchecked = "N"
        Me.chAjuste.Size = New System.Drawing.Size(213, 22)
        Me.chAjuste.TabIndex = 157
        '
        'chValorizar
        '
        Me.chValorizar.EditValue = "N"
        Me.chValorizar.Enabled = False
        Me.chValorizar.Location = New System.Drawing.Point(5, 89)
        Me.chValorizar.Margin = New System.Windows.Forms.Padding(4)
        Me.chValorizar.Name = "chValorizar"
        Me.chValorizar.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chValorizar.Properties.Appearance.Options.UseFont = True
        Me.chValorizar.Properties.Caption = "Requiere Ingreso de Costo (Kardex Valorizado)"
        Me.chValorizar.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chValorizar.Properties.LookAndFeel.SkinName = "Black"
        Me.chValorizar.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chValorizar.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chValorizar.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.chValorizar.Properties.ValueChecked = "S"
        Me.chValorizar.Properties.ValueUnchecked = "N"
        Me.chValorizar.Size = New System.Drawing.Size(368, 22)
        Me.chValorizar.TabIndex = 135
        '
        'chAuxiliar
        '
        Me.chAuxiliar.EditValue = "N"
        Me.chAuxiliar.Location = New System.Drawing.Point(5, 38)
        Me.chAuxiliar.Margin = New System.Windows.Forms.Padding(4)
        Me.chAuxiliar.Name = "chAuxiliar"
        Me.chAuxiliar.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chAuxiliar.Properties.Appearance.Options.UseFont = True
        Me.chAuxiliar.Properties.Caption = "Auxiliar Obligatorio"
        Me.chAuxiliar.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chAuxiliar.Properties.LookAndFeel.SkinName = "Black"
        Me.chAuxiliar.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chAuxiliar.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chAuxiliar.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.chAuxiliar.Properties.ValueChecked = "S"
        Me.chAuxiliar.Properties.ValueUnchecked = "N"
        Me.chAuxiliar.Size = New System.Drawing.Size(170, 22)
        Me.chAuxiliar.TabIndex = 133
        '
        'chDocReferencia
        '
        Me.chDocReferencia.EditValue = "N"
        Me.chDocReferencia.Location = New System.Drawing.Point(5, 65)
        Me.chDocReferencia.Margin = New System.Windows.Forms.Padding(4)
        Me.chDocReferencia.Name = "chDocReferencia"
        Me.chDocReferencia.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chDocReferencia.Properties.Appearance.Options.UseFont = True
        Me.chDocReferencia.Properties.Caption = "Documento Referencia"
        Me.chDocReferencia.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chDocReferencia.Properties.LookAndFeel.SkinName = "Black"
        Me.chDocReferencia.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.chDocReferencia.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chDocReferencia.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.chDocReferencia.Properties.ValueChecked = "S"
        Me.chDocReferencia.Properties.ValueUnchecked = "N"
        Me.chDocReferencia.Size = New System.Drawing.Size(334, 22)
        Me.chDocReferencia.TabIndex = 134
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.gcPrincipal)
        Me.XtraTabPage2.Controls.Add(Me.btnEliminarCuenta)
        Me.XtraTabPage2.Controls.Add(Me.btnAgregarCuentas)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(1356, 465)
        Me.XtraTabPage2.Text = "DINAMICA CONTABLE"
        '
        'gcPrincipal
        '
        Me.gcPrincipal.Dock = System.Windows.Forms.DockStyle.Left
        Me.gcPrincipal.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcPrincipal.Location = New System.Drawing.Point(0, 0)
        Me.gcPrincipal.LookAndFeel.SkinName = "Blue"
        Me.gcPrincipal.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcPrincipal.MainView = Me.gvPrincipal
        Me.gcPrincipal.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcPrincipal.Name = "gcPrincipal"
        Me.gcPrincipal.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chk, Me.chkHaber, Me.chkDebe})
        Me.gcPrincipal.Size = New System.Drawing.Size(939, 465)
        Me.gcPrincipal.TabIndex = 198
        Me.gcPrincipal.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvPrincipal})
        '
        'gvPrincipal
        '
        Me.gvPrincipal.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvPrincipal.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvPrincipal.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvPrincipal.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvPrincipal.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn1, Me.GridColumn5, Me.GridColumn6})
        Me.gvPrincipal.GridControl = Me.gcPrincipal
        Me.gvPrincipal.Name = "gvPrincipal"
        Me.gvPrincipal.OptionsBehavior.Editable = False
        Me.gvPrincipal.OptionsCustomization.AllowFilter = False
        Me.gvPrincipal.OptionsView.ColumnAutoWidth = False
        Me.gvPrincipal.OptionsView.ShowAutoFilterRow = True
        Me.gvPrincipal.OptionsView.ShowGroupPanel = False
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Plan Contable"
        Me.GridColumn2.FieldName = "idplancontable"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 0
        Me.GridColumn2.Width = 123
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Libro"
        Me.GridColumn3.FieldName = "codigo_libro"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 1
        Me.GridColumn3.Width = 83
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Debe"
        Me.GridColumn4.FieldName = "cuenta_debe"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        Me.GridColumn4.Width = 88
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Haber"
        Me.GridColumn1.FieldName = "cuenta_haber"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 2
        Me.GridColumn1.Width = 86
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Debe Cuenta"
        Me.GridColumn5.ColumnEdit = Me.chkDebe
        Me.GridColumn5.FieldName = "flag_debe_cuenta"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        Me.GridColumn5.Width = 133
        '
        'chkDebe
        '
        Me.chkDebe.AutoHeight = False
        Me.chkDebe.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkDebe.Name = "chkDebe"
        Me.chkDebe.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.chkDebe.ValueChecked = "S"
        Me.chkDebe.ValueUnchecked = "N"
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Haber Cuenta"
        Me.GridColumn6.ColumnEdit = Me.chkHaber
        Me.GridColumn6.FieldName = "flag_haber_cuenta"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 5
        Me.GridColumn6.Width = 129
        '
        'chkHaber
        '
        Me.chkHaber.AutoHeight = False
        Me.chkHaber.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkHaber.Name = "chkHaber"
        Me.chkHaber.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.chkHaber.ValueChecked = "S"
        Me.chkHaber.ValueUnchecked = "N"
        '
        'chk
        '
        Me.chk.AutoHeight = False
        Me.chk.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chk.Name = "chk"
        Me.chk.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.chk.ValueChecked = "S"
        Me.chk.ValueUnchecked = "N"
        '
        'btnEliminarCuenta
        '
        Me.btnEliminarCuenta.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEliminarCuenta.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnEliminarCuenta.Appearance.Options.UseFont = True
        Me.btnEliminarCuenta.Image = My.Resources.Resources.delete1
        Me.btnEliminarCuenta.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnEliminarCuenta.Location = New System.Drawing.Point(945, 67)
        Me.btnEliminarCuenta.LookAndFeel.SkinName = "Office 2010 Silver"
        Me.btnEliminarCuenta.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnEliminarCuenta.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnEliminarCuenta.Name = "btnEliminarCuenta"
        Me.btnEliminarCuenta.Size = New System.Drawing.Size(38, 37)
        Me.btnEliminarCuenta.TabIndex = 197
        '
        'btnAgregarCuentas
        '
        Me.btnAgregarCuentas.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAgregarCuentas.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnAgregarCuentas.Appearance.Options.UseFont = True
        Me.btnAgregarCuentas.Image = My.Resources.Resources.add3
        Me.btnAgregarCuentas.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnAgregarCuentas.Location = New System.Drawing.Point(945, 23)
        Me.btnAgregarCuentas.LookAndFeel.SkinName = "Office 2010 Silver"
        Me.btnAgregarCuentas.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnAgregarCuentas.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnAgregarCuentas.Name = "btnAgregarCuentas"
        Me.btnAgregarCuentas.Size = New System.Drawing.Size(38, 37)
        Me.btnAgregarCuentas.TabIndex = 196
        '
        'Man_Almacen_Movimiento_Edit
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(1379, 586)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.SkinName = "Black"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Man_Almacen_Movimiento_Edit"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Movimiento Almacen"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDesc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.rgEntradaSalida.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgAutomatico.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chEstado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAbrev.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.chkRequiereLote.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkRequierePartidaConsumo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigoLibro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAsientoConsumo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUsuarioReferencia2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUsuarioReferencia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkRequiereCosto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkItinerante.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chTransformaciones.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chEmpresaRef.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.chkEstablecimientos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chSucursal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chProyecto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chSucInverso.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.cbAlmacenTransito.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgTipoTransferencia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chTranferencia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbMovInverso.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.chk_voucher.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFlagPermitirCompraExterior.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCambioCodigo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFlagVentas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPermitirIngresoOC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgTipoAuxiliar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chCero.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFlagConsignaciones.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chAjuste.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chValorizar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chAuxiliar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chDocReferencia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.gcPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDebe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkHaber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
