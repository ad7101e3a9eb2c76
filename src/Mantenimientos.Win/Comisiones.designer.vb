<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Comisiones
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Comisiones))
        Me.cboVendedor = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnActualizar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnExportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnImprimir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarLargeButtonItem1 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.txtPVP = New DevExpress.XtraEditors.TextEdit()
        Me.txtComisionCreditoBruto = New DevExpress.XtraEditors.TextEdit()
        Me.txtTotalCobranza = New DevExpress.XtraEditors.TextEdit()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.deHasta = New DevExpress.XtraEditors.DateEdit()
        Me.deDesde = New DevExpress.XtraEditors.DateEdit()
        Me.btnBuscar = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtComisionCredito = New DevExpress.XtraEditors.TextEdit()
        Me.txtComisionVentaContado = New DevExpress.XtraEditors.TextEdit()
        Me.txtComisionMinima = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTotalComision = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.txtComisionAuxiliar = New DevExpress.XtraEditors.TextEdit()
        Me.txtPorcentajeComisionAuxiliar = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.txtComisionNeta = New DevExpress.XtraEditors.TextEdit()
        Me.gvComisiones = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colCajasCredito = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBotellasCredito = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colPromoCajas = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPromoBotellas = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand5 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colTotalCajas = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTotalBotellas = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand6 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gcComisiones = New DevExpress.XtraGrid.GridControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPVP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComisionCreditoBruto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalCobranza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.deHasta.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deHasta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDesde.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDesde.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComisionCredito.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComisionVentaContado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComisionMinima.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalComision.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComisionAuxiliar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPorcentajeComisionAuxiliar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComisionNeta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvComisiones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcComisiones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cboVendedor
        '
        Me.cboVendedor.Agregar = False
        Me.cboVendedor.CargarTodo = True
        Me.cboVendedor.Codigo = Nothing
        Me.cboVendedor.Descripcion = Nothing
        Me.cboVendedor.Editar = False
        Me.cboVendedor.Filtro = Nothing
        Me.cboVendedor.Flag_Masivo = False
        Me.cboVendedor.Flag_Sede_Central = False
        Me.cboVendedor.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboVendedor.Location = New System.Drawing.Point(383, 7)
        Me.cboVendedor.Modulo = TelviZo.BusinessEntities.General.eModulo.Vendedor
        Me.cboVendedor.Mostrar_Codigo = False
        Me.cboVendedor.Name = "cboVendedor"
        Me.cboVendedor.Siguiente_Control = True
        Me.cboVendedor.Size = New System.Drawing.Size(300, 23)
        Me.cboVendedor.TabIndex = 0
        Me.cboVendedor.Tabla = Nothing
        Me.cboVendedor.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Vendedor
        Me.cboVendedor.VerRegistro = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl1.Location = New System.Drawing.Point(313, 10)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(67, 16)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Vendedor : "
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnActualizar, Me.btnSalir, Me.btnExportar, Me.BarLargeButtonItem1, Me.btnImprimir})
        Me.BarManager1.MaxItemId = 7
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar3
        '
        Me.Bar3.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Bar3.Appearance.Options.UseFont = True
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnActualizar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImprimir, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnActualizar
        '
        Me.btnActualizar.Caption = "Actualizar [F5]"
        Me.btnActualizar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnActualizar.Id = 0
        Me.btnActualizar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.btnActualizar.LargeGlyph = My.Resources.Resources.refresh
        Me.btnActualizar.Name = "btnActualizar"
        '
        'btnExportar
        '
        Me.btnExportar.Caption = "Exportar"
        Me.btnExportar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnExportar.Id = 3
        Me.btnExportar.LargeGlyph = My.Resources.Resources.excel_24
        Me.btnExportar.Name = "btnExportar"
        '
        'btnImprimir
        '
        Me.btnImprimir.Caption = "Imprimir"
        Me.btnImprimir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnImprimir.Id = 6
        Me.btnImprimir.LargeGlyph = My.Resources.Resources.printer
        Me.btnImprimir.Name = "btnImprimir"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnSalir.Caption = "Salir"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnSalir.Id = 2
        Me.btnSalir.LargeGlyph = My.Resources.Resources._next
        Me.btnSalir.Name = "btnSalir"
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
        Me.barDockControlTop.Size = New System.Drawing.Size(1370, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 386)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1370, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 386)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1370, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 386)
        '
        'BarLargeButtonItem1
        '
        Me.BarLargeButtonItem1.Caption = "Imprimir"
        Me.BarLargeButtonItem1.Id = 5
        Me.BarLargeButtonItem1.Name = "BarLargeButtonItem1"
        '
        'txtPVP
        '
        Me.txtPVP.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPVP.Location = New System.Drawing.Point(862, 278)
        Me.txtPVP.MenuManager = Me.BarManager1
        Me.txtPVP.Name = "txtPVP"
        Me.txtPVP.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.txtPVP.Properties.Appearance.Options.UseFont = True
        Me.txtPVP.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPVP.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPVP.Properties.DisplayFormat.FormatString = "n2"
        Me.txtPVP.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtPVP.Properties.EditFormat.FormatString = "n2"
        Me.txtPVP.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtPVP.Properties.Mask.EditMask = "n2"
        Me.txtPVP.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtPVP.Size = New System.Drawing.Size(58, 22)
        Me.txtPVP.TabIndex = 7
        '
        'txtComisionCreditoBruto
        '
        Me.txtComisionCreditoBruto.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtComisionCreditoBruto.Location = New System.Drawing.Point(945, 278)
        Me.txtComisionCreditoBruto.MenuManager = Me.BarManager1
        Me.txtComisionCreditoBruto.Name = "txtComisionCreditoBruto"
        Me.txtComisionCreditoBruto.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtComisionCreditoBruto.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.txtComisionCreditoBruto.Properties.Appearance.Options.UseBackColor = True
        Me.txtComisionCreditoBruto.Properties.Appearance.Options.UseFont = True
        Me.txtComisionCreditoBruto.Properties.Appearance.Options.UseTextOptions = True
        Me.txtComisionCreditoBruto.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtComisionCreditoBruto.Properties.DisplayFormat.FormatString = "n2"
        Me.txtComisionCreditoBruto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtComisionCreditoBruto.Properties.EditFormat.FormatString = "n2"
        Me.txtComisionCreditoBruto.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtComisionCreditoBruto.Properties.Mask.EditMask = "n2"
        Me.txtComisionCreditoBruto.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtComisionCreditoBruto.Properties.ReadOnly = True
        Me.txtComisionCreditoBruto.Size = New System.Drawing.Size(100, 22)
        Me.txtComisionCreditoBruto.TabIndex = 8
        '
        'txtTotalCobranza
        '
        Me.txtTotalCobranza.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalCobranza.Location = New System.Drawing.Point(745, 278)
        Me.txtTotalCobranza.MenuManager = Me.BarManager1
        Me.txtTotalCobranza.Name = "txtTotalCobranza"
        Me.txtTotalCobranza.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtTotalCobranza.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.txtTotalCobranza.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalCobranza.Properties.Appearance.Options.UseFont = True
        Me.txtTotalCobranza.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTotalCobranza.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTotalCobranza.Properties.DisplayFormat.FormatString = "n2"
        Me.txtTotalCobranza.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTotalCobranza.Properties.EditFormat.FormatString = "n2"
        Me.txtTotalCobranza.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTotalCobranza.Properties.Mask.EditMask = "n2"
        Me.txtTotalCobranza.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtTotalCobranza.Properties.ReadOnly = True
        Me.txtTotalCobranza.Size = New System.Drawing.Size(100, 22)
        Me.txtTotalCobranza.TabIndex = 9
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.deHasta)
        Me.GroupControl1.Controls.Add(Me.deDesde)
        Me.GroupControl1.Controls.Add(Me.btnBuscar)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.cboVendedor)
        Me.GroupControl1.Location = New System.Drawing.Point(0, 1)
        Me.GroupControl1.LookAndFeel.SkinName = "Blue"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(1370, 33)
        Me.GroupControl1.TabIndex = 234
        Me.GroupControl1.Text = "GroupControl1"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Location = New System.Drawing.Point(166, 11)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(39, 15)
        Me.LabelControl2.TabIndex = 229
        Me.LabelControl2.Text = "Hasta :"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Location = New System.Drawing.Point(17, 11)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(43, 15)
        Me.LabelControl3.TabIndex = 228
        Me.LabelControl3.Text = "Desde :"
        '
        'deHasta
        '
        Me.deHasta.EditValue = Nothing
        Me.deHasta.EnterMoveNextControl = True
        Me.deHasta.Location = New System.Drawing.Point(209, 8)
        Me.deHasta.Margin = New System.Windows.Forms.Padding(2)
        Me.deHasta.Name = "deHasta"
        Me.deHasta.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deHasta.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deHasta.Properties.Appearance.Options.UseFont = True
        Me.deHasta.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deHasta.Properties.AppearanceDisabled.Options.UseFont = True
        Me.deHasta.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deHasta.Properties.AppearanceDropDown.Options.UseFont = True
        Me.deHasta.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deHasta.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.deHasta.Properties.AppearanceDropDownHeaderHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deHasta.Properties.AppearanceDropDownHeaderHighlight.Options.UseFont = True
        Me.deHasta.Properties.AppearanceDropDownHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deHasta.Properties.AppearanceDropDownHighlight.Options.UseFont = True
        Me.deHasta.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deHasta.Properties.AppearanceFocused.Options.UseFont = True
        Me.deHasta.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deHasta.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.deHasta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deHasta.Properties.LookAndFeel.SkinName = "Blue"
        Me.deHasta.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deHasta.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.deHasta.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.deHasta.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deHasta.Size = New System.Drawing.Size(90, 21)
        Me.deHasta.TabIndex = 2
        '
        'deDesde
        '
        Me.deDesde.EditValue = Nothing
        Me.deDesde.EnterMoveNextControl = True
        Me.deDesde.Location = New System.Drawing.Point(64, 8)
        Me.deDesde.Margin = New System.Windows.Forms.Padding(2)
        Me.deDesde.Name = "deDesde"
        Me.deDesde.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deDesde.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deDesde.Properties.Appearance.Options.UseFont = True
        Me.deDesde.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deDesde.Properties.AppearanceDisabled.Options.UseFont = True
        Me.deDesde.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deDesde.Properties.AppearanceDropDown.Options.UseFont = True
        Me.deDesde.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deDesde.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.deDesde.Properties.AppearanceDropDownHeaderHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deDesde.Properties.AppearanceDropDownHeaderHighlight.Options.UseFont = True
        Me.deDesde.Properties.AppearanceDropDownHighlight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deDesde.Properties.AppearanceDropDownHighlight.Options.UseFont = True
        Me.deDesde.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deDesde.Properties.AppearanceFocused.Options.UseFont = True
        Me.deDesde.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.deDesde.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.deDesde.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDesde.Properties.LookAndFeel.SkinName = "Blue"
        Me.deDesde.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deDesde.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.deDesde.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.deDesde.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDesde.Size = New System.Drawing.Size(90, 21)
        Me.deDesde.TabIndex = 1
        '
        'btnBuscar
        '
        Me.btnBuscar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnBuscar.Appearance.Options.UseFont = True
        Me.btnBuscar.Image = CType(resources.GetObject("btnBuscar.Image"), System.Drawing.Image)
        Me.btnBuscar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.btnBuscar.Location = New System.Drawing.Point(692, 2)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(33, 29)
        Me.btnBuscar.TabIndex = 3
        '
        'LabelControl4
        '
        Me.LabelControl4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl4.Location = New System.Drawing.Point(750, 256)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(87, 16)
        Me.LabelControl4.TabIndex = 239
        Me.LabelControl4.Text = "Total Cobranza"
        '
        'LabelControl5
        '
        Me.LabelControl5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl5.Location = New System.Drawing.Point(876, 256)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(27, 16)
        Me.LabelControl5.TabIndex = 240
        Me.LabelControl5.Text = "PVP"
        '
        'txtComisionCredito
        '
        Me.txtComisionCredito.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtComisionCredito.Location = New System.Drawing.Point(1262, 278)
        Me.txtComisionCredito.MenuManager = Me.BarManager1
        Me.txtComisionCredito.Name = "txtComisionCredito"
        Me.txtComisionCredito.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtComisionCredito.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.txtComisionCredito.Properties.Appearance.Options.UseBackColor = True
        Me.txtComisionCredito.Properties.Appearance.Options.UseFont = True
        Me.txtComisionCredito.Properties.Appearance.Options.UseTextOptions = True
        Me.txtComisionCredito.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtComisionCredito.Properties.DisplayFormat.FormatString = "n2"
        Me.txtComisionCredito.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtComisionCredito.Properties.EditFormat.FormatString = "n2"
        Me.txtComisionCredito.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtComisionCredito.Properties.Mask.EditMask = "n2"
        Me.txtComisionCredito.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtComisionCredito.Properties.ReadOnly = True
        Me.txtComisionCredito.Size = New System.Drawing.Size(100, 22)
        Me.txtComisionCredito.TabIndex = 241
        '
        'txtComisionVentaContado
        '
        Me.txtComisionVentaContado.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtComisionVentaContado.Location = New System.Drawing.Point(1262, 254)
        Me.txtComisionVentaContado.MenuManager = Me.BarManager1
        Me.txtComisionVentaContado.Name = "txtComisionVentaContado"
        Me.txtComisionVentaContado.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtComisionVentaContado.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.txtComisionVentaContado.Properties.Appearance.Options.UseBackColor = True
        Me.txtComisionVentaContado.Properties.Appearance.Options.UseFont = True
        Me.txtComisionVentaContado.Properties.Appearance.Options.UseTextOptions = True
        Me.txtComisionVentaContado.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtComisionVentaContado.Properties.DisplayFormat.FormatString = "n2"
        Me.txtComisionVentaContado.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtComisionVentaContado.Properties.EditFormat.FormatString = "n2"
        Me.txtComisionVentaContado.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtComisionVentaContado.Properties.Mask.EditMask = "n2"
        Me.txtComisionVentaContado.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtComisionVentaContado.Properties.ReadOnly = True
        Me.txtComisionVentaContado.Size = New System.Drawing.Size(100, 22)
        Me.txtComisionVentaContado.TabIndex = 242
        '
        'txtComisionMinima
        '
        Me.txtComisionMinima.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtComisionMinima.Location = New System.Drawing.Point(1071, 278)
        Me.txtComisionMinima.MenuManager = Me.BarManager1
        Me.txtComisionMinima.Name = "txtComisionMinima"
        Me.txtComisionMinima.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.txtComisionMinima.Properties.Appearance.Options.UseFont = True
        Me.txtComisionMinima.Properties.DisplayFormat.FormatString = "n2"
        Me.txtComisionMinima.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtComisionMinima.Properties.EditFormat.FormatString = "n2"
        Me.txtComisionMinima.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtComisionMinima.Properties.Mask.EditMask = "n2"
        Me.txtComisionMinima.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtComisionMinima.Size = New System.Drawing.Size(46, 22)
        Me.txtComisionMinima.TabIndex = 243
        '
        'LabelControl6
        '
        Me.LabelControl6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl6.Location = New System.Drawing.Point(1054, 279)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(7, 16)
        Me.LabelControl6.TabIndex = 244
        Me.LabelControl6.Text = "X"
        '
        'LabelControl7
        '
        Me.LabelControl7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl7.Location = New System.Drawing.Point(1200, 281)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(8, 16)
        Me.LabelControl7.TabIndex = 245
        Me.LabelControl7.Text = "="
        '
        'LabelControl8
        '
        Me.LabelControl8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl8.Location = New System.Drawing.Point(1024, 258)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(54, 16)
        Me.LabelControl8.TabIndex = 246
        Me.LabelControl8.Text = "Comisión"
        '
        'LabelControl9
        '
        Me.LabelControl9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl9.Location = New System.Drawing.Point(1107, 256)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(152, 16)
        Me.LabelControl9.TabIndex = 247
        Me.LabelControl9.Text = "Comisión Venta Contado :"
        '
        'txtTotalComision
        '
        Me.txtTotalComision.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalComision.EditValue = ""
        Me.txtTotalComision.Location = New System.Drawing.Point(1262, 304)
        Me.txtTotalComision.MenuManager = Me.BarManager1
        Me.txtTotalComision.Name = "txtTotalComision"
        Me.txtTotalComision.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtTotalComision.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.txtTotalComision.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalComision.Properties.Appearance.Options.UseFont = True
        Me.txtTotalComision.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTotalComision.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTotalComision.Properties.DisplayFormat.FormatString = "n2"
        Me.txtTotalComision.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTotalComision.Properties.EditFormat.FormatString = "n2"
        Me.txtTotalComision.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTotalComision.Properties.Mask.EditMask = "n2"
        Me.txtTotalComision.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtTotalComision.Properties.ReadOnly = True
        Me.txtTotalComision.Size = New System.Drawing.Size(100, 22)
        Me.txtTotalComision.TabIndex = 248
        '
        'LabelControl10
        '
        Me.LabelControl10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl10.Location = New System.Drawing.Point(1165, 306)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(94, 16)
        Me.LabelControl10.TabIndex = 249
        Me.LabelControl10.Text = "Total Comisión :"
        '
        'LabelControl11
        '
        Me.LabelControl11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl11.Location = New System.Drawing.Point(1170, 332)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(89, 16)
        Me.LabelControl11.TabIndex = 251
        Me.LabelControl11.Text = "Comisión Aux :"
        '
        'txtComisionAuxiliar
        '
        Me.txtComisionAuxiliar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtComisionAuxiliar.EditValue = ""
        Me.txtComisionAuxiliar.Location = New System.Drawing.Point(1262, 330)
        Me.txtComisionAuxiliar.MenuManager = Me.BarManager1
        Me.txtComisionAuxiliar.Name = "txtComisionAuxiliar"
        Me.txtComisionAuxiliar.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtComisionAuxiliar.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.txtComisionAuxiliar.Properties.Appearance.Options.UseBackColor = True
        Me.txtComisionAuxiliar.Properties.Appearance.Options.UseFont = True
        Me.txtComisionAuxiliar.Properties.Appearance.Options.UseTextOptions = True
        Me.txtComisionAuxiliar.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtComisionAuxiliar.Properties.DisplayFormat.FormatString = "n2"
        Me.txtComisionAuxiliar.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtComisionAuxiliar.Properties.EditFormat.FormatString = "n2"
        Me.txtComisionAuxiliar.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtComisionAuxiliar.Properties.Mask.EditMask = "n2"
        Me.txtComisionAuxiliar.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtComisionAuxiliar.Properties.ReadOnly = True
        Me.txtComisionAuxiliar.Size = New System.Drawing.Size(100, 22)
        Me.txtComisionAuxiliar.TabIndex = 250
        '
        'txtPorcentajeComisionAuxiliar
        '
        Me.txtPorcentajeComisionAuxiliar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPorcentajeComisionAuxiliar.EditValue = "10"
        Me.txtPorcentajeComisionAuxiliar.Location = New System.Drawing.Point(1113, 327)
        Me.txtPorcentajeComisionAuxiliar.MenuManager = Me.BarManager1
        Me.txtPorcentajeComisionAuxiliar.Name = "txtPorcentajeComisionAuxiliar"
        Me.txtPorcentajeComisionAuxiliar.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPorcentajeComisionAuxiliar.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPorcentajeComisionAuxiliar.Properties.Mask.EditMask = "P"
        Me.txtPorcentajeComisionAuxiliar.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtPorcentajeComisionAuxiliar.Size = New System.Drawing.Size(25, 20)
        Me.txtPorcentajeComisionAuxiliar.TabIndex = 252
        '
        'LabelControl12
        '
        Me.LabelControl12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl12.Location = New System.Drawing.Point(1144, 329)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(12, 16)
        Me.LabelControl12.TabIndex = 253
        Me.LabelControl12.Text = "%"
        '
        'LabelControl13
        '
        Me.LabelControl13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl13.Location = New System.Drawing.Point(1167, 358)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(93, 16)
        Me.LabelControl13.TabIndex = 255
        Me.LabelControl13.Text = "Comisión Neta :"
        '
        'txtComisionNeta
        '
        Me.txtComisionNeta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtComisionNeta.EditValue = ""
        Me.txtComisionNeta.Location = New System.Drawing.Point(1262, 356)
        Me.txtComisionNeta.MenuManager = Me.BarManager1
        Me.txtComisionNeta.Name = "txtComisionNeta"
        Me.txtComisionNeta.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtComisionNeta.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.txtComisionNeta.Properties.Appearance.Options.UseBackColor = True
        Me.txtComisionNeta.Properties.Appearance.Options.UseFont = True
        Me.txtComisionNeta.Properties.Appearance.Options.UseTextOptions = True
        Me.txtComisionNeta.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtComisionNeta.Properties.DisplayFormat.FormatString = "n2"
        Me.txtComisionNeta.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtComisionNeta.Properties.EditFormat.FormatString = "n2"
        Me.txtComisionNeta.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtComisionNeta.Properties.Mask.EditMask = "n2"
        Me.txtComisionNeta.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtComisionNeta.Properties.ReadOnly = True
        Me.txtComisionNeta.Size = New System.Drawing.Size(100, 22)
        Me.txtComisionNeta.TabIndex = 254
        '
        'gvComisiones
        '
        Me.gvComisiones.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvComisiones.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvComisiones.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvComisiones.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvComisiones.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand1, Me.GridBand2, Me.GridBand3, Me.GridBand4, Me.GridBand5, Me.GridBand6})
        Me.gvComisiones.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn4, Me.GridColumn5, Me.GridColumn7, Me.colPromoCajas, Me.colPromoBotellas, Me.colTotalCajas, Me.colTotalBotellas, Me.colCajasCredito, Me.colBotellasCredito, Me.BandedGridColumn1, Me.BandedGridColumn2, Me.BandedGridColumn3, Me.BandedGridColumn4, Me.BandedGridColumn5, Me.BandedGridColumn6})
        Me.gvComisiones.GridControl = Me.gcComisiones
        Me.gvComisiones.Name = "gvComisiones"
        Me.gvComisiones.OptionsBehavior.Editable = False
        Me.gvComisiones.OptionsView.ColumnAutoWidth = False
        Me.gvComisiones.OptionsView.ShowFooter = True
        Me.gvComisiones.OptionsView.ShowGroupPanel = False
        '
        'GridBand1
        '
        Me.GridBand1.Columns.Add(Me.GridColumn1)
        Me.GridBand1.Columns.Add(Me.GridColumn2)
        Me.GridBand1.Columns.Add(Me.GridColumn7)
        Me.GridBand1.Columns.Add(Me.BandedGridColumn6)
        Me.GridBand1.Name = "GridBand1"
        Me.GridBand1.Width = 300
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Código"
        Me.GridColumn1.FieldName = "codigo_producto"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Producto"
        Me.GridColumn2.FieldName = "producto"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "U.M."
        Me.GridColumn7.FieldName = "unidad_medida"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        '
        'BandedGridColumn6
        '
        Me.BandedGridColumn6.Caption = "Valor Comisión"
        Me.BandedGridColumn6.FieldName = "comision"
        Me.BandedGridColumn6.Name = "BandedGridColumn6"
        Me.BandedGridColumn6.Visible = True
        '
        'GridBand2
        '
        Me.GridBand2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridBand2.AppearanceHeader.Options.UseFont = True
        Me.GridBand2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBand2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridBand2.Caption = "CONTADO"
        Me.GridBand2.Columns.Add(Me.GridColumn4)
        Me.GridBand2.Columns.Add(Me.GridColumn5)
        Me.GridBand2.Columns.Add(Me.BandedGridColumn2)
        Me.GridBand2.Name = "GridBand2"
        Me.GridBand2.Width = 225
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Cajas"
        Me.GridColumn4.FieldName = "contado_cajas"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "contado_cajas", " {0: ####}")})
        Me.GridColumn4.Visible = True
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Botellas"
        Me.GridColumn5.FieldName = "contado_botellas"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "contado_botellas", " {0: ####}")})
        Me.GridColumn5.Visible = True
        '
        'BandedGridColumn2
        '
        Me.BandedGridColumn2.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BandedGridColumn2.AppearanceCell.Options.UseBackColor = True
        Me.BandedGridColumn2.Caption = "Importe"
        Me.BandedGridColumn2.DisplayFormat.FormatString = "n2"
        Me.BandedGridColumn2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn2.FieldName = "importe_contado"
        Me.BandedGridColumn2.Name = "BandedGridColumn2"
        Me.BandedGridColumn2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_contado", " {0: #,#.00}")})
        Me.BandedGridColumn2.Visible = True
        '
        'GridBand3
        '
        Me.GridBand3.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridBand3.AppearanceHeader.Options.UseFont = True
        Me.GridBand3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBand3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridBand3.Caption = "CREDITO"
        Me.GridBand3.Columns.Add(Me.colCajasCredito)
        Me.GridBand3.Columns.Add(Me.colBotellasCredito)
        Me.GridBand3.Columns.Add(Me.BandedGridColumn4)
        Me.GridBand3.Name = "GridBand3"
        Me.GridBand3.Width = 231
        '
        'colCajasCredito
        '
        Me.colCajasCredito.Caption = "Cajas"
        Me.colCajasCredito.FieldName = "credito_cajas"
        Me.colCajasCredito.Name = "colCajasCredito"
        Me.colCajasCredito.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "credito_cajas", " {0: ####}")})
        Me.colCajasCredito.Visible = True
        Me.colCajasCredito.Width = 58
        '
        'colBotellasCredito
        '
        Me.colBotellasCredito.Caption = "Botellas"
        Me.colBotellasCredito.FieldName = "credito_botellas"
        Me.colBotellasCredito.Name = "colBotellasCredito"
        Me.colBotellasCredito.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "credito_botellas", " {0: ####}")})
        Me.colBotellasCredito.Visible = True
        Me.colBotellasCredito.Width = 98
        '
        'BandedGridColumn4
        '
        Me.BandedGridColumn4.Caption = "Importe"
        Me.BandedGridColumn4.DisplayFormat.FormatString = "n2"
        Me.BandedGridColumn4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn4.FieldName = "importe_credito"
        Me.BandedGridColumn4.Name = "BandedGridColumn4"
        Me.BandedGridColumn4.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_credito", " {0: #,#.00}")})
        Me.BandedGridColumn4.Visible = True
        '
        'GridBand4
        '
        Me.GridBand4.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridBand4.AppearanceHeader.Options.UseFont = True
        Me.GridBand4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBand4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridBand4.Caption = "PROMO"
        Me.GridBand4.Columns.Add(Me.colPromoCajas)
        Me.GridBand4.Columns.Add(Me.colPromoBotellas)
        Me.GridBand4.Columns.Add(Me.BandedGridColumn3)
        Me.GridBand4.Name = "GridBand4"
        Me.GridBand4.Width = 264
        '
        'colPromoCajas
        '
        Me.colPromoCajas.Caption = "Cajas"
        Me.colPromoCajas.FieldName = "promocion_cajas"
        Me.colPromoCajas.Name = "colPromoCajas"
        Me.colPromoCajas.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "promocion_cajas", " {0: ####}")})
        Me.colPromoCajas.Visible = True
        Me.colPromoCajas.Width = 96
        '
        'colPromoBotellas
        '
        Me.colPromoBotellas.Caption = "Botellas"
        Me.colPromoBotellas.FieldName = "promocion_botellas"
        Me.colPromoBotellas.Name = "colPromoBotellas"
        Me.colPromoBotellas.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "promocion_botellas", " {0: ####}")})
        Me.colPromoBotellas.Visible = True
        Me.colPromoBotellas.Width = 93
        '
        'BandedGridColumn3
        '
        Me.BandedGridColumn3.Caption = "Importe"
        Me.BandedGridColumn3.DisplayFormat.FormatString = "n2"
        Me.BandedGridColumn3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn3.FieldName = "importe_promocion"
        Me.BandedGridColumn3.Name = "BandedGridColumn3"
        Me.BandedGridColumn3.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_promocion", " {0: #,#.00}")})
        Me.BandedGridColumn3.Visible = True
        '
        'GridBand5
        '
        Me.GridBand5.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridBand5.AppearanceHeader.Options.UseFont = True
        Me.GridBand5.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBand5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridBand5.Caption = "TOTAL"
        Me.GridBand5.Columns.Add(Me.colTotalCajas)
        Me.GridBand5.Columns.Add(Me.colTotalBotellas)
        Me.GridBand5.Columns.Add(Me.BandedGridColumn5)
        Me.GridBand5.Name = "GridBand5"
        Me.GridBand5.Width = 225
        '
        'colTotalCajas
        '
        Me.colTotalCajas.Caption = "Cajas"
        Me.colTotalCajas.FieldName = "total_cajas"
        Me.colTotalCajas.Name = "colTotalCajas"
        Me.colTotalCajas.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "total_cajas", " {0: ####}")})
        Me.colTotalCajas.Visible = True
        '
        'colTotalBotellas
        '
        Me.colTotalBotellas.Caption = "Botellas"
        Me.colTotalBotellas.FieldName = "total_botellas"
        Me.colTotalBotellas.Name = "colTotalBotellas"
        Me.colTotalBotellas.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "total_botellas", " {0: ####}")})
        Me.colTotalBotellas.Visible = True
        '
        'BandedGridColumn5
        '
        Me.BandedGridColumn5.Caption = "Importe"
        Me.BandedGridColumn5.DisplayFormat.FormatString = "n2"
        Me.BandedGridColumn5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn5.FieldName = "importe_total"
        Me.BandedGridColumn5.Name = "BandedGridColumn5"
        Me.BandedGridColumn5.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_total", " {0: #,#.00}")})
        Me.BandedGridColumn5.Visible = True
        '
        'GridBand6
        '
        Me.GridBand6.Columns.Add(Me.BandedGridColumn1)
        Me.GridBand6.Name = "GridBand6"
        Me.GridBand6.Width = 75
        '
        'BandedGridColumn1
        '
        Me.BandedGridColumn1.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BandedGridColumn1.AppearanceCell.Options.UseBackColor = True
        Me.BandedGridColumn1.Caption = "Comisión"
        Me.BandedGridColumn1.DisplayFormat.FormatString = "n2"
        Me.BandedGridColumn1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn1.FieldName = "importe_comision"
        Me.BandedGridColumn1.Name = "BandedGridColumn1"
        Me.BandedGridColumn1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_comision", " {0: #,#.00}")})
        Me.BandedGridColumn1.Visible = True
        '
        'gcComisiones
        '
        Me.gcComisiones.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcComisiones.Location = New System.Drawing.Point(0, 35)
        Me.gcComisiones.LookAndFeel.SkinName = "Blue"
        Me.gcComisiones.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcComisiones.MainView = Me.gvComisiones
        Me.gcComisiones.Name = "gcComisiones"
        Me.gcComisiones.Size = New System.Drawing.Size(1370, 209)
        Me.gcComisiones.TabIndex = 2
        Me.gcComisiones.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvComisiones})
        '
        'LabelControl14
        '
        Me.LabelControl14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl14.Location = New System.Drawing.Point(847, 281)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(12, 16)
        Me.LabelControl14.TabIndex = 260
        Me.LabelControl14.Text = " / "
        '
        'LabelControl15
        '
        Me.LabelControl15.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl15.Location = New System.Drawing.Point(927, 279)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(8, 16)
        Me.LabelControl15.TabIndex = 261
        Me.LabelControl15.Text = "="
        '
        'Comisiones
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1370, 420)
        Me.Controls.Add(Me.LabelControl15)
        Me.Controls.Add(Me.LabelControl14)
        Me.Controls.Add(Me.LabelControl13)
        Me.Controls.Add(Me.txtComisionNeta)
        Me.Controls.Add(Me.LabelControl12)
        Me.Controls.Add(Me.txtPorcentajeComisionAuxiliar)
        Me.Controls.Add(Me.LabelControl11)
        Me.Controls.Add(Me.txtComisionAuxiliar)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.txtTotalComision)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.txtComisionMinima)
        Me.Controls.Add(Me.txtComisionVentaContado)
        Me.Controls.Add(Me.txtComisionCredito)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.txtTotalCobranza)
        Me.Controls.Add(Me.txtComisionCreditoBruto)
        Me.Controls.Add(Me.txtPVP)
        Me.Controls.Add(Me.gcComisiones)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "Comisiones"
        Me.Text = "Comisiones"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPVP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComisionCreditoBruto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalCobranza.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.deHasta.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deHasta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDesde.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDesde.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComisionCredito.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComisionVentaContado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComisionMinima.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalComision.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComisionAuxiliar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPorcentajeComisionAuxiliar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComisionNeta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvComisiones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcComisiones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cboVendedor As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents btnActualizar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents txtTotalCobranza As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtComisionCreditoBruto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPVP As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deHasta As DevExpress.XtraEditors.DateEdit
    Friend WithEvents deDesde As DevExpress.XtraEditors.DateEdit
    Friend WithEvents btnBuscar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExportar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTotalComision As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtComisionMinima As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtComisionVentaContado As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtComisionCredito As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtComisionNeta As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPorcentajeComisionAuxiliar As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtComisionAuxiliar As DevExpress.XtraEditors.TextEdit
    Friend WithEvents gcComisiones As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvComisiones As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCajasCredito As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBotellasCredito As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPromoCajas As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPromoBotellas As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTotalCajas As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTotalBotellas As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn6 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand5 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand6 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents btnImprimir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarLargeButtonItem1 As DevExpress.XtraBars.BarLargeButtonItem
End Class
