<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MotorPromocionesReporteVentas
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MotorPromocionesReporteVentas))
        Me.hiloDatos = New System.ComponentModel.BackgroundWorker()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnExportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnActualizar = New DevExpress.XtraBars.BarLargeButtonItem()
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
        Me.cbMarca = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.lblProgreso = New DevExpress.XtraEditors.LabelControl()
        Me.btnBuscar = New DevExpress.XtraEditors.SimpleButton()
        Me.PivotGridControl1 = New DevExpress.XtraPivotGrid.PivotGridControl()
        Me.fieldIDTRANSACCION = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldMARCA = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldCODIGO_PADRE = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldCODIGO_PRODUCTO = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldPRODUCTO = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldPRECIO = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldPRECIO_OFERTA = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldPORC_DESCUENTO = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldPORCENTAJE = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldIMPORTE_DESCUENTO = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldIDMOTOR = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldDESCRIPCION = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldTIPO = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldFECHA_INICIO = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldFECHA_FIN = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldFECHA_CREACION = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldPRECIO_FINAL = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.fieldSUCURSAL = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldLINEA = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldSUBLINEA = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldTEMPORADA = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldCATEGORIA = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldCOLECCION = New DevExpress.XtraPivotGrid.PivotGridField()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.cbMarca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PivotGridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnExportar, Me.btnActualizar, Me.btnSalir, Me.beProgreso})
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
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnActualizar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.beProgreso), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnExportar
        '
        Me.btnExportar.Caption = "Exportar [F4]"
        Me.btnExportar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnExportar.Id = 4
        Me.btnExportar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F4)
        Me.btnExportar.LargeGlyph = My.Resources.Resources.excel_24
        Me.btnExportar.Name = "btnExportar"
        '
        'btnActualizar
        '
        Me.btnActualizar.Caption = "Actualizar [F5]"
        Me.btnActualizar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnActualizar.Id = 5
        Me.btnActualizar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.btnActualizar.LargeGlyph = My.Resources.Resources.refresh
        Me.btnActualizar.Name = "btnActualizar"
        '
        'beProgreso
        '
        Me.beProgreso.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Far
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
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Far
        Me.btnSalir.Caption = "Salir"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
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
        Me.barDockControlTop.Size = New System.Drawing.Size(976, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 239)
        Me.barDockControlBottom.Size = New System.Drawing.Size(976, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 239)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(976, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 239)
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl1.Controls.Add(Me.cbMarca)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.lblProgreso)
        Me.GroupControl1.Controls.Add(Me.btnBuscar)
        Me.GroupControl1.Location = New System.Drawing.Point(0, 1)
        Me.GroupControl1.LookAndFeel.SkinName = "Blue"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(976, 38)
        Me.GroupControl1.TabIndex = 9
        '
        'cbMarca
        '
        Me.cbMarca.EnterMoveNextControl = True
        Me.cbMarca.Location = New System.Drawing.Point(72, 8)
        Me.cbMarca.Name = "cbMarca"
        Me.cbMarca.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMarca.Properties.Appearance.Options.UseFont = True
        Me.cbMarca.Properties.Appearance.Options.UseTextOptions = True
        Me.cbMarca.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbMarca.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMarca.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbMarca.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.cbMarca.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbMarca.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbMarca.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_marca", "codigo_marca", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("marca", "marca")})
        Me.cbMarca.Properties.DisplayMember = "marca"
        Me.cbMarca.Properties.LookAndFeel.SkinName = "Black"
        Me.cbMarca.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbMarca.Properties.NullText = ""
        Me.cbMarca.Properties.ShowFooter = False
        Me.cbMarca.Properties.ShowHeader = False
        Me.cbMarca.Properties.ValueMember = "codigo_marca"
        Me.cbMarca.Size = New System.Drawing.Size(300, 22)
        Me.cbMarca.TabIndex = 249
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Location = New System.Drawing.Point(13, 11)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(44, 16)
        Me.LabelControl8.TabIndex = 250
        Me.LabelControl8.Text = "Marca :"
        '
        'lblProgreso
        '
        Me.lblProgreso.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.lblProgreso.Location = New System.Drawing.Point(1092, 11)
        Me.lblProgreso.Name = "lblProgreso"
        Me.lblProgreso.Size = New System.Drawing.Size(0, 14)
        Me.lblProgreso.TabIndex = 230
        Me.lblProgreso.Visible = False
        '
        'btnBuscar
        '
        Me.btnBuscar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnBuscar.Appearance.Options.UseFont = True
        Me.btnBuscar.Image = CType(resources.GetObject("btnBuscar.Image"), System.Drawing.Image)
        Me.btnBuscar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnBuscar.Location = New System.Drawing.Point(400, 4)
        Me.btnBuscar.LookAndFeel.SkinName = "Blue"
        Me.btnBuscar.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(33, 30)
        Me.btnBuscar.TabIndex = 3
        '
        'PivotGridControl1
        '
        Me.PivotGridControl1.Appearance.Cell.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.PivotGridControl1.Appearance.Cell.Options.UseFont = True
        Me.PivotGridControl1.Appearance.ColumnHeaderArea.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.ColumnHeaderArea.Options.UseFont = True
        Me.PivotGridControl1.Appearance.ColumnHeaderArea.Options.UseTextOptions = True
        Me.PivotGridControl1.Appearance.ColumnHeaderArea.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.PivotGridControl1.Appearance.CustomTotalCell.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.PivotGridControl1.Appearance.CustomTotalCell.Options.UseFont = True
        Me.PivotGridControl1.Appearance.DataHeaderArea.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.DataHeaderArea.Options.UseFont = True
        Me.PivotGridControl1.Appearance.Empty.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.PivotGridControl1.Appearance.Empty.Options.UseFont = True
        Me.PivotGridControl1.Appearance.ExpandButton.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.PivotGridControl1.Appearance.ExpandButton.Options.UseFont = True
        Me.PivotGridControl1.Appearance.FieldHeader.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.FieldHeader.Options.UseFont = True
        Me.PivotGridControl1.Appearance.FieldValue.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.PivotGridControl1.Appearance.FieldValue.Options.UseFont = True
        Me.PivotGridControl1.Appearance.FieldValueGrandTotal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.FieldValueGrandTotal.Options.UseFont = True
        Me.PivotGridControl1.Appearance.FieldValueTotal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.FieldValueTotal.Options.UseFont = True
        Me.PivotGridControl1.Appearance.FilterHeaderArea.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.PivotGridControl1.Appearance.FilterHeaderArea.Options.UseFont = True
        Me.PivotGridControl1.Appearance.FilterSeparator.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.PivotGridControl1.Appearance.FilterSeparator.Options.UseFont = True
        Me.PivotGridControl1.Appearance.FocusedCell.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.FocusedCell.Options.UseFont = True
        Me.PivotGridControl1.Appearance.GrandTotalCell.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.GrandTotalCell.Options.UseFont = True
        Me.PivotGridControl1.Appearance.HeaderArea.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.HeaderArea.Options.UseFont = True
        Me.PivotGridControl1.Appearance.HeaderFilterButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.HeaderFilterButton.Options.UseFont = True
        Me.PivotGridControl1.Appearance.HeaderFilterButtonActive.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.HeaderFilterButtonActive.Options.UseFont = True
        Me.PivotGridControl1.Appearance.HeaderGroupLine.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.HeaderGroupLine.Options.UseFont = True
        Me.PivotGridControl1.Appearance.Lines.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.PivotGridControl1.Appearance.Lines.Options.UseFont = True
        Me.PivotGridControl1.Appearance.RowHeaderArea.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.RowHeaderArea.Options.UseFont = True
        Me.PivotGridControl1.Appearance.SelectedCell.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.SelectedCell.Options.UseFont = True
        Me.PivotGridControl1.Appearance.TotalCell.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PivotGridControl1.Appearance.TotalCell.Options.UseFont = True
        Me.PivotGridControl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PivotGridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PivotGridControl1.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.fieldIDTRANSACCION, Me.fieldMARCA, Me.fieldCODIGO_PADRE, Me.fieldCODIGO_PRODUCTO, Me.fieldPRODUCTO, Me.fieldPRECIO, Me.fieldPRECIO_OFERTA, Me.fieldPORC_DESCUENTO, Me.fieldPORCENTAJE, Me.fieldIMPORTE_DESCUENTO, Me.fieldIDMOTOR, Me.fieldDESCRIPCION, Me.fieldTIPO, Me.fieldFECHA_INICIO, Me.fieldFECHA_FIN, Me.fieldFECHA_CREACION, Me.fieldPRECIO_FINAL, Me.fieldSUCURSAL, Me.fieldLINEA, Me.fieldSUBLINEA, Me.fieldTEMPORADA, Me.fieldCATEGORIA, Me.fieldCOLECCION})
        Me.PivotGridControl1.Location = New System.Drawing.Point(0, 0)
        Me.PivotGridControl1.LookAndFeel.SkinName = "Blue"
        Me.PivotGridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PivotGridControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.PivotGridControl1.Name = "PivotGridControl1"
        Me.PivotGridControl1.OptionsBehavior.HorizontalScrolling = DevExpress.XtraPivotGrid.PivotGridScrolling.Control
        Me.PivotGridControl1.OptionsChartDataSource.FieldValuesProvideMode = DevExpress.XtraPivotGrid.PivotChartFieldValuesProvideMode.DisplayText
        Me.PivotGridControl1.OptionsChartDataSource.SelectionOnly = False
        Me.PivotGridControl1.OptionsMenu.EnableFieldValueMenu = False
        Me.PivotGridControl1.OptionsMenu.EnableHeaderAreaMenu = False
        Me.PivotGridControl1.OptionsMenu.EnableHeaderMenu = False
        Me.PivotGridControl1.OptionsPrint.MergeColumnFieldValues = False
        Me.PivotGridControl1.OptionsPrint.MergeRowFieldValues = False
        Me.PivotGridControl1.OptionsPrint.PrintColumnHeaders = DevExpress.Utils.DefaultBoolean.[False]
        Me.PivotGridControl1.OptionsPrint.PrintDataHeaders = DevExpress.Utils.DefaultBoolean.[False]
        Me.PivotGridControl1.OptionsPrint.PrintFilterHeaders = DevExpress.Utils.DefaultBoolean.[False]
        Me.PivotGridControl1.OptionsPrint.PrintHeadersOnEveryPage = True
        Me.PivotGridControl1.OptionsPrint.PrintHorzLines = DevExpress.Utils.DefaultBoolean.[True]
        Me.PivotGridControl1.OptionsPrint.PrintRowHeaders = DevExpress.Utils.DefaultBoolean.[True]
        Me.PivotGridControl1.OptionsPrint.PrintVertLines = DevExpress.Utils.DefaultBoolean.[True]
        Me.PivotGridControl1.OptionsView.ShowButtonMode = DevExpress.XtraPivotGrid.PivotShowButtonModeEnum.ShowAlways
        Me.PivotGridControl1.OptionsView.ShowRowGrandTotalHeader = False
        Me.PivotGridControl1.Size = New System.Drawing.Size(976, 204)
        Me.PivotGridControl1.TabIndex = 14
        '
        'fieldIDTRANSACCION
        '
        Me.fieldIDTRANSACCION.AreaIndex = 6
        Me.fieldIDTRANSACCION.Caption = "IDTRANSACCION"
        Me.fieldIDTRANSACCION.FieldName = "IDTRANSACCION"
        Me.fieldIDTRANSACCION.Name = "fieldIDTRANSACCION"
        Me.fieldIDTRANSACCION.Options.GroupFilterMode = CType(0, Nullable(Of DevExpress.XtraPivotGrid.PivotGroupFilterMode))
        Me.fieldIDTRANSACCION.Options.ShowCustomTotals = False
        Me.fieldIDTRANSACCION.Options.ShowGrandTotal = False
        Me.fieldIDTRANSACCION.Options.ShowInCustomizationForm = False
        Me.fieldIDTRANSACCION.Options.ShowInPrefilter = False
        Me.fieldIDTRANSACCION.Options.ShowTotals = False
        Me.fieldIDTRANSACCION.Options.ShowValues = False
        Me.fieldIDTRANSACCION.TotalsVisibility = DevExpress.XtraPivotGrid.PivotTotalsVisibility.None
        '
        'fieldMARCA
        '
        Me.fieldMARCA.AreaIndex = 0
        Me.fieldMARCA.Caption = "MARCA"
        Me.fieldMARCA.FieldName = "MARCA"
        Me.fieldMARCA.Name = "fieldMARCA"
        Me.fieldMARCA.Options.GroupFilterMode = CType(0, Nullable(Of DevExpress.XtraPivotGrid.PivotGroupFilterMode))
        Me.fieldMARCA.Options.ShowCustomTotals = False
        Me.fieldMARCA.Options.ShowGrandTotal = False
        Me.fieldMARCA.Options.ShowInCustomizationForm = False
        Me.fieldMARCA.Options.ShowInPrefilter = False
        Me.fieldMARCA.Options.ShowTotals = False
        Me.fieldMARCA.Options.ShowValues = False
        Me.fieldMARCA.TotalsVisibility = DevExpress.XtraPivotGrid.PivotTotalsVisibility.None
        '
        'fieldCODIGO_PADRE
        '
        Me.fieldCODIGO_PADRE.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldCODIGO_PADRE.AreaIndex = 0
        Me.fieldCODIGO_PADRE.Caption = "CODIGO_PADRE"
        Me.fieldCODIGO_PADRE.FieldName = "CODIGO_PADRE"
        Me.fieldCODIGO_PADRE.Name = "fieldCODIGO_PADRE"
        Me.fieldCODIGO_PADRE.Options.GroupFilterMode = CType(0, Nullable(Of DevExpress.XtraPivotGrid.PivotGroupFilterMode))
        Me.fieldCODIGO_PADRE.Options.ShowCustomTotals = False
        Me.fieldCODIGO_PADRE.Options.ShowGrandTotal = False
        Me.fieldCODIGO_PADRE.Options.ShowInCustomizationForm = False
        Me.fieldCODIGO_PADRE.Options.ShowInPrefilter = False
        Me.fieldCODIGO_PADRE.Options.ShowTotals = False
        Me.fieldCODIGO_PADRE.Options.ShowValues = False
        Me.fieldCODIGO_PADRE.TotalsVisibility = DevExpress.XtraPivotGrid.PivotTotalsVisibility.None
        '
        'fieldCODIGO_PRODUCTO
        '
        Me.fieldCODIGO_PRODUCTO.AreaIndex = 2
        Me.fieldCODIGO_PRODUCTO.Caption = "CODIGO_PRODUCTO"
        Me.fieldCODIGO_PRODUCTO.FieldName = "CODIGO_PRODUCTO"
        Me.fieldCODIGO_PRODUCTO.Name = "fieldCODIGO_PRODUCTO"
        Me.fieldCODIGO_PRODUCTO.Options.GroupFilterMode = CType(0, Nullable(Of DevExpress.XtraPivotGrid.PivotGroupFilterMode))
        Me.fieldCODIGO_PRODUCTO.Options.ShowCustomTotals = False
        Me.fieldCODIGO_PRODUCTO.Options.ShowGrandTotal = False
        Me.fieldCODIGO_PRODUCTO.Options.ShowInCustomizationForm = False
        Me.fieldCODIGO_PRODUCTO.Options.ShowInPrefilter = False
        Me.fieldCODIGO_PRODUCTO.Options.ShowTotals = False
        Me.fieldCODIGO_PRODUCTO.Options.ShowValues = False
        Me.fieldCODIGO_PRODUCTO.TotalsVisibility = DevExpress.XtraPivotGrid.PivotTotalsVisibility.None
        '
        'fieldPRODUCTO
        '
        Me.fieldPRODUCTO.AreaIndex = 3
        Me.fieldPRODUCTO.Caption = "PRODUCTO"
        Me.fieldPRODUCTO.FieldName = "PRODUCTO"
        Me.fieldPRODUCTO.Name = "fieldPRODUCTO"
        Me.fieldPRODUCTO.Options.GroupFilterMode = CType(0, Nullable(Of DevExpress.XtraPivotGrid.PivotGroupFilterMode))
        Me.fieldPRODUCTO.Options.ShowCustomTotals = False
        Me.fieldPRODUCTO.Options.ShowGrandTotal = False
        Me.fieldPRODUCTO.Options.ShowInCustomizationForm = False
        Me.fieldPRODUCTO.Options.ShowInPrefilter = False
        Me.fieldPRODUCTO.Options.ShowTotals = False
        Me.fieldPRODUCTO.Options.ShowValues = False
        Me.fieldPRODUCTO.TotalsVisibility = DevExpress.XtraPivotGrid.PivotTotalsVisibility.None
        '
        'fieldPRECIO
        '
        Me.fieldPRECIO.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldPRECIO.AreaIndex = 1
        Me.fieldPRECIO.Caption = "PRECIO"
        Me.fieldPRECIO.FieldName = "PRECIO"
        Me.fieldPRECIO.Name = "fieldPRECIO"
        Me.fieldPRECIO.Options.GroupFilterMode = CType(0, Nullable(Of DevExpress.XtraPivotGrid.PivotGroupFilterMode))
        Me.fieldPRECIO.Options.ShowCustomTotals = False
        Me.fieldPRECIO.Options.ShowGrandTotal = False
        Me.fieldPRECIO.Options.ShowInCustomizationForm = False
        Me.fieldPRECIO.Options.ShowInPrefilter = False
        Me.fieldPRECIO.Options.ShowTotals = False
        Me.fieldPRECIO.Options.ShowValues = False
        Me.fieldPRECIO.TotalCellFormat.FormatString = "#.00"
        Me.fieldPRECIO.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldPRECIO.TotalsVisibility = DevExpress.XtraPivotGrid.PivotTotalsVisibility.None
        Me.fieldPRECIO.TotalValueFormat.FormatString = "#.00"
        Me.fieldPRECIO.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldPRECIO.ValueFormat.FormatString = "#.00"
        Me.fieldPRECIO.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'fieldPRECIO_OFERTA
        '
        Me.fieldPRECIO_OFERTA.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldPRECIO_OFERTA.AreaIndex = 2
        Me.fieldPRECIO_OFERTA.Caption = "PRECIO_OFERTA"
        Me.fieldPRECIO_OFERTA.FieldName = "PRECIO_OFERTA"
        Me.fieldPRECIO_OFERTA.Name = "fieldPRECIO_OFERTA"
        Me.fieldPRECIO_OFERTA.Options.GroupFilterMode = CType(0, Nullable(Of DevExpress.XtraPivotGrid.PivotGroupFilterMode))
        Me.fieldPRECIO_OFERTA.Options.ShowCustomTotals = False
        Me.fieldPRECIO_OFERTA.Options.ShowGrandTotal = False
        Me.fieldPRECIO_OFERTA.Options.ShowInCustomizationForm = False
        Me.fieldPRECIO_OFERTA.Options.ShowInPrefilter = False
        Me.fieldPRECIO_OFERTA.Options.ShowTotals = False
        Me.fieldPRECIO_OFERTA.Options.ShowValues = False
        Me.fieldPRECIO_OFERTA.TotalCellFormat.FormatString = "#.00"
        Me.fieldPRECIO_OFERTA.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldPRECIO_OFERTA.TotalsVisibility = DevExpress.XtraPivotGrid.PivotTotalsVisibility.None
        Me.fieldPRECIO_OFERTA.TotalValueFormat.FormatString = "#.00"
        Me.fieldPRECIO_OFERTA.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldPRECIO_OFERTA.ValueFormat.FormatString = "#.00"
        Me.fieldPRECIO_OFERTA.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'fieldPORC_DESCUENTO
        '
        Me.fieldPORC_DESCUENTO.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldPORC_DESCUENTO.AreaIndex = 3
        Me.fieldPORC_DESCUENTO.Caption = "PORC_DESCUENTO"
        Me.fieldPORC_DESCUENTO.FieldName = "PORC_DESCUENTO"
        Me.fieldPORC_DESCUENTO.Name = "fieldPORC_DESCUENTO"
        Me.fieldPORC_DESCUENTO.Options.GroupFilterMode = CType(0, Nullable(Of DevExpress.XtraPivotGrid.PivotGroupFilterMode))
        Me.fieldPORC_DESCUENTO.Options.ShowCustomTotals = False
        Me.fieldPORC_DESCUENTO.Options.ShowGrandTotal = False
        Me.fieldPORC_DESCUENTO.Options.ShowInCustomizationForm = False
        Me.fieldPORC_DESCUENTO.Options.ShowInPrefilter = False
        Me.fieldPORC_DESCUENTO.Options.ShowTotals = False
        Me.fieldPORC_DESCUENTO.Options.ShowValues = False
        Me.fieldPORC_DESCUENTO.TotalCellFormat.FormatString = "#.00"
        Me.fieldPORC_DESCUENTO.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldPORC_DESCUENTO.TotalsVisibility = DevExpress.XtraPivotGrid.PivotTotalsVisibility.None
        Me.fieldPORC_DESCUENTO.TotalValueFormat.FormatString = "#.00"
        Me.fieldPORC_DESCUENTO.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldPORC_DESCUENTO.ValueFormat.FormatString = "#.00"
        Me.fieldPORC_DESCUENTO.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'fieldPORCENTAJE
        '
        Me.fieldPORCENTAJE.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldPORCENTAJE.AreaIndex = 4
        Me.fieldPORCENTAJE.Caption = "PORCENTAJE APLICADO"
        Me.fieldPORCENTAJE.FieldName = "PORCENTAJE"
        Me.fieldPORCENTAJE.Name = "fieldPORCENTAJE"
        Me.fieldPORCENTAJE.Options.GroupFilterMode = CType(0, Nullable(Of DevExpress.XtraPivotGrid.PivotGroupFilterMode))
        Me.fieldPORCENTAJE.Options.ShowCustomTotals = False
        Me.fieldPORCENTAJE.Options.ShowGrandTotal = False
        Me.fieldPORCENTAJE.Options.ShowInCustomizationForm = False
        Me.fieldPORCENTAJE.Options.ShowInPrefilter = False
        Me.fieldPORCENTAJE.Options.ShowTotals = False
        Me.fieldPORCENTAJE.Options.ShowValues = False
        Me.fieldPORCENTAJE.TotalCellFormat.FormatString = "#.00"
        Me.fieldPORCENTAJE.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldPORCENTAJE.TotalsVisibility = DevExpress.XtraPivotGrid.PivotTotalsVisibility.None
        Me.fieldPORCENTAJE.TotalValueFormat.FormatString = "#.00"
        Me.fieldPORCENTAJE.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldPORCENTAJE.ValueFormat.FormatString = "#.00"
        Me.fieldPORCENTAJE.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'fieldIMPORTE_DESCUENTO
        '
        Me.fieldIMPORTE_DESCUENTO.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldIMPORTE_DESCUENTO.AreaIndex = 5
        Me.fieldIMPORTE_DESCUENTO.Caption = "IMPORTE APLICADO"
        Me.fieldIMPORTE_DESCUENTO.FieldName = "IMPORTE_DESCUENTO"
        Me.fieldIMPORTE_DESCUENTO.Name = "fieldIMPORTE_DESCUENTO"
        Me.fieldIMPORTE_DESCUENTO.Options.GroupFilterMode = CType(0, Nullable(Of DevExpress.XtraPivotGrid.PivotGroupFilterMode))
        Me.fieldIMPORTE_DESCUENTO.Options.ShowCustomTotals = False
        Me.fieldIMPORTE_DESCUENTO.Options.ShowGrandTotal = False
        Me.fieldIMPORTE_DESCUENTO.Options.ShowInCustomizationForm = False
        Me.fieldIMPORTE_DESCUENTO.Options.ShowInPrefilter = False
        Me.fieldIMPORTE_DESCUENTO.Options.ShowTotals = False
        Me.fieldIMPORTE_DESCUENTO.Options.ShowValues = False
        Me.fieldIMPORTE_DESCUENTO.TotalCellFormat.FormatString = "#.00"
        Me.fieldIMPORTE_DESCUENTO.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldIMPORTE_DESCUENTO.TotalsVisibility = DevExpress.XtraPivotGrid.PivotTotalsVisibility.None
        Me.fieldIMPORTE_DESCUENTO.TotalValueFormat.FormatString = "#.00"
        Me.fieldIMPORTE_DESCUENTO.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldIMPORTE_DESCUENTO.ValueFormat.FormatString = "#.00"
        Me.fieldIMPORTE_DESCUENTO.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'fieldIDMOTOR
        '
        Me.fieldIDMOTOR.AreaIndex = 4
        Me.fieldIDMOTOR.Caption = "IDMOTOR"
        Me.fieldIDMOTOR.FieldName = "IDMOTOR"
        Me.fieldIDMOTOR.Name = "fieldIDMOTOR"
        Me.fieldIDMOTOR.Options.GroupFilterMode = CType(0, Nullable(Of DevExpress.XtraPivotGrid.PivotGroupFilterMode))
        Me.fieldIDMOTOR.Options.ShowCustomTotals = False
        Me.fieldIDMOTOR.Options.ShowGrandTotal = False
        Me.fieldIDMOTOR.Options.ShowInCustomizationForm = False
        Me.fieldIDMOTOR.Options.ShowInPrefilter = False
        Me.fieldIDMOTOR.Options.ShowTotals = False
        Me.fieldIDMOTOR.Options.ShowValues = False
        Me.fieldIDMOTOR.TotalsVisibility = DevExpress.XtraPivotGrid.PivotTotalsVisibility.None
        '
        'fieldDESCRIPCION
        '
        Me.fieldDESCRIPCION.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldDESCRIPCION.AreaIndex = 8
        Me.fieldDESCRIPCION.Caption = "DESCRIPCION"
        Me.fieldDESCRIPCION.FieldName = "DESCRIPCION"
        Me.fieldDESCRIPCION.Name = "fieldDESCRIPCION"
        Me.fieldDESCRIPCION.Options.GroupFilterMode = CType(0, Nullable(Of DevExpress.XtraPivotGrid.PivotGroupFilterMode))
        Me.fieldDESCRIPCION.Options.ShowCustomTotals = False
        Me.fieldDESCRIPCION.Options.ShowGrandTotal = False
        Me.fieldDESCRIPCION.Options.ShowInCustomizationForm = False
        Me.fieldDESCRIPCION.Options.ShowInPrefilter = False
        Me.fieldDESCRIPCION.Options.ShowTotals = False
        Me.fieldDESCRIPCION.Options.ShowValues = False
        Me.fieldDESCRIPCION.TotalsVisibility = DevExpress.XtraPivotGrid.PivotTotalsVisibility.None
        '
        'fieldTIPO
        '
        Me.fieldTIPO.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldTIPO.AreaIndex = 7
        Me.fieldTIPO.Caption = "TIPO"
        Me.fieldTIPO.FieldName = "TIPO"
        Me.fieldTIPO.Name = "fieldTIPO"
        Me.fieldTIPO.Options.GroupFilterMode = CType(0, Nullable(Of DevExpress.XtraPivotGrid.PivotGroupFilterMode))
        Me.fieldTIPO.Options.ShowCustomTotals = False
        Me.fieldTIPO.Options.ShowGrandTotal = False
        Me.fieldTIPO.Options.ShowInCustomizationForm = False
        Me.fieldTIPO.Options.ShowInPrefilter = False
        Me.fieldTIPO.Options.ShowTotals = False
        Me.fieldTIPO.Options.ShowValues = False
        Me.fieldTIPO.TotalsVisibility = DevExpress.XtraPivotGrid.PivotTotalsVisibility.None
        '
        'fieldFECHA_INICIO
        '
        Me.fieldFECHA_INICIO.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldFECHA_INICIO.AreaIndex = 9
        Me.fieldFECHA_INICIO.Caption = "FECHA_INICIO"
        Me.fieldFECHA_INICIO.FieldName = "FECHA_INICIO"
        Me.fieldFECHA_INICIO.Name = "fieldFECHA_INICIO"
        Me.fieldFECHA_INICIO.Options.GroupFilterMode = CType(0, Nullable(Of DevExpress.XtraPivotGrid.PivotGroupFilterMode))
        Me.fieldFECHA_INICIO.Options.ShowCustomTotals = False
        Me.fieldFECHA_INICIO.Options.ShowGrandTotal = False
        Me.fieldFECHA_INICIO.Options.ShowInCustomizationForm = False
        Me.fieldFECHA_INICIO.Options.ShowInPrefilter = False
        Me.fieldFECHA_INICIO.Options.ShowTotals = False
        Me.fieldFECHA_INICIO.Options.ShowValues = False
        Me.fieldFECHA_INICIO.TotalCellFormat.FormatString = "d"
        Me.fieldFECHA_INICIO.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.fieldFECHA_INICIO.TotalsVisibility = DevExpress.XtraPivotGrid.PivotTotalsVisibility.None
        Me.fieldFECHA_INICIO.TotalValueFormat.FormatString = "d"
        Me.fieldFECHA_INICIO.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.fieldFECHA_INICIO.ValueFormat.FormatString = "d"
        Me.fieldFECHA_INICIO.ValueFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        '
        'fieldFECHA_FIN
        '
        Me.fieldFECHA_FIN.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldFECHA_FIN.AreaIndex = 10
        Me.fieldFECHA_FIN.Caption = "FECHA_FIN"
        Me.fieldFECHA_FIN.FieldName = "FECHA_FIN"
        Me.fieldFECHA_FIN.Name = "fieldFECHA_FIN"
        Me.fieldFECHA_FIN.Options.GroupFilterMode = CType(0, Nullable(Of DevExpress.XtraPivotGrid.PivotGroupFilterMode))
        Me.fieldFECHA_FIN.Options.ShowCustomTotals = False
        Me.fieldFECHA_FIN.Options.ShowGrandTotal = False
        Me.fieldFECHA_FIN.Options.ShowInCustomizationForm = False
        Me.fieldFECHA_FIN.Options.ShowInPrefilter = False
        Me.fieldFECHA_FIN.Options.ShowTotals = False
        Me.fieldFECHA_FIN.Options.ShowValues = False
        Me.fieldFECHA_FIN.TotalCellFormat.FormatString = "d"
        Me.fieldFECHA_FIN.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.fieldFECHA_FIN.TotalsVisibility = DevExpress.XtraPivotGrid.PivotTotalsVisibility.None
        Me.fieldFECHA_FIN.TotalValueFormat.FormatString = "d"
        Me.fieldFECHA_FIN.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.fieldFECHA_FIN.ValueFormat.FormatString = "d"
        Me.fieldFECHA_FIN.ValueFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        '
        'fieldFECHA_CREACION
        '
        Me.fieldFECHA_CREACION.AreaIndex = 5
        Me.fieldFECHA_CREACION.Caption = "FECHA_VENTA"
        Me.fieldFECHA_CREACION.FieldName = "FECHA_CREACION"
        Me.fieldFECHA_CREACION.Name = "fieldFECHA_CREACION"
        Me.fieldFECHA_CREACION.Options.GroupFilterMode = CType(0, Nullable(Of DevExpress.XtraPivotGrid.PivotGroupFilterMode))
        Me.fieldFECHA_CREACION.Options.ShowCustomTotals = False
        Me.fieldFECHA_CREACION.Options.ShowGrandTotal = False
        Me.fieldFECHA_CREACION.Options.ShowInCustomizationForm = False
        Me.fieldFECHA_CREACION.Options.ShowInPrefilter = False
        Me.fieldFECHA_CREACION.Options.ShowTotals = False
        Me.fieldFECHA_CREACION.Options.ShowValues = False
        Me.fieldFECHA_CREACION.TotalCellFormat.FormatString = "g"
        Me.fieldFECHA_CREACION.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.fieldFECHA_CREACION.TotalsVisibility = DevExpress.XtraPivotGrid.PivotTotalsVisibility.None
        Me.fieldFECHA_CREACION.TotalValueFormat.FormatString = "g"
        Me.fieldFECHA_CREACION.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.fieldFECHA_CREACION.ValueFormat.FormatString = "g"
        Me.fieldFECHA_CREACION.ValueFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        '
        'fieldPRECIO_FINAL
        '
        Me.fieldPRECIO_FINAL.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldPRECIO_FINAL.AreaIndex = 6
        Me.fieldPRECIO_FINAL.Caption = "PRECIO_FINAL"
        Me.fieldPRECIO_FINAL.FieldName = "PRECIO_FINAL"
        Me.fieldPRECIO_FINAL.Name = "fieldPRECIO_FINAL"
        Me.fieldPRECIO_FINAL.Options.GroupFilterMode = CType(0, Nullable(Of DevExpress.XtraPivotGrid.PivotGroupFilterMode))
        Me.fieldPRECIO_FINAL.Options.ShowCustomTotals = False
        Me.fieldPRECIO_FINAL.Options.ShowGrandTotal = False
        Me.fieldPRECIO_FINAL.Options.ShowInCustomizationForm = False
        Me.fieldPRECIO_FINAL.Options.ShowInPrefilter = False
        Me.fieldPRECIO_FINAL.Options.ShowTotals = False
        Me.fieldPRECIO_FINAL.Options.ShowValues = False
        Me.fieldPRECIO_FINAL.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.fieldPRECIO_FINAL.TotalCellFormat.FormatString = "#.00"
        Me.fieldPRECIO_FINAL.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldPRECIO_FINAL.TotalValueFormat.FormatString = "#.00"
        Me.fieldPRECIO_FINAL.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldPRECIO_FINAL.ValueFormat.FormatString = "#.00"
        Me.fieldPRECIO_FINAL.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.PivotGridControl1)
        Me.Panel1.Location = New System.Drawing.Point(0, 37)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(976, 204)
        Me.Panel1.TabIndex = 19
        '
        'fieldSUCURSAL
        '
        Me.fieldSUCURSAL.AreaIndex = 1
        Me.fieldSUCURSAL.Caption = "SUCURSAL"
        Me.fieldSUCURSAL.FieldName = "SUCURSAL"
        Me.fieldSUCURSAL.Name = "fieldSUCURSAL"
        Me.fieldSUCURSAL.Options.GroupFilterMode = CType(0, Nullable(Of DevExpress.XtraPivotGrid.PivotGroupFilterMode))
        Me.fieldSUCURSAL.Options.ShowCustomTotals = False
        Me.fieldSUCURSAL.Options.ShowGrandTotal = False
        Me.fieldSUCURSAL.Options.ShowInCustomizationForm = False
        Me.fieldSUCURSAL.Options.ShowInPrefilter = False
        Me.fieldSUCURSAL.Options.ShowTotals = False
        Me.fieldSUCURSAL.Options.ShowValues = False
        '
        'fieldLINEA
        '
        Me.fieldLINEA.AreaIndex = 7
        Me.fieldLINEA.Caption = "LINEA"
        Me.fieldLINEA.FieldName = "LINEA"
        Me.fieldLINEA.Name = "fieldLINEA"
        Me.fieldLINEA.Options.GroupFilterMode = CType(0, Nullable(Of DevExpress.XtraPivotGrid.PivotGroupFilterMode))
        Me.fieldLINEA.Options.ShowCustomTotals = False
        Me.fieldLINEA.Options.ShowGrandTotal = False
        Me.fieldLINEA.Options.ShowInCustomizationForm = False
        Me.fieldLINEA.Options.ShowInPrefilter = False
        Me.fieldLINEA.Options.ShowTotals = False
        Me.fieldLINEA.Options.ShowValues = False
        '
        'fieldSUBLINEA
        '
        Me.fieldSUBLINEA.AreaIndex = 8
        Me.fieldSUBLINEA.Caption = "SUBLINEA"
        Me.fieldSUBLINEA.FieldName = "SUBLINEA"
        Me.fieldSUBLINEA.Name = "fieldSUBLINEA"
        Me.fieldSUBLINEA.Options.GroupFilterMode = CType(0, Nullable(Of DevExpress.XtraPivotGrid.PivotGroupFilterMode))
        Me.fieldSUBLINEA.Options.ShowCustomTotals = False
        Me.fieldSUBLINEA.Options.ShowGrandTotal = False
        Me.fieldSUBLINEA.Options.ShowInCustomizationForm = False
        Me.fieldSUBLINEA.Options.ShowInPrefilter = False
        Me.fieldSUBLINEA.Options.ShowTotals = False
        Me.fieldSUBLINEA.Options.ShowValues = False
        '
        'fieldTEMPORADA
        '
        Me.fieldTEMPORADA.AreaIndex = 9
        Me.fieldTEMPORADA.Caption = "TEMPORADA"
        Me.fieldTEMPORADA.FieldName = "TEMPORADA"
        Me.fieldTEMPORADA.Name = "fieldTEMPORADA"
        Me.fieldTEMPORADA.Options.GroupFilterMode = CType(0, Nullable(Of DevExpress.XtraPivotGrid.PivotGroupFilterMode))
        Me.fieldTEMPORADA.Options.ShowCustomTotals = False
        Me.fieldTEMPORADA.Options.ShowGrandTotal = False
        Me.fieldTEMPORADA.Options.ShowInCustomizationForm = False
        Me.fieldTEMPORADA.Options.ShowInPrefilter = False
        Me.fieldTEMPORADA.Options.ShowTotals = False
        Me.fieldTEMPORADA.Options.ShowValues = False
        '
        'fieldCATEGORIA
        '
        Me.fieldCATEGORIA.AreaIndex = 10
        Me.fieldCATEGORIA.Caption = "CATEGORIA"
        Me.fieldCATEGORIA.FieldName = "CATEGORIA"
        Me.fieldCATEGORIA.Name = "fieldCATEGORIA"
        Me.fieldCATEGORIA.Options.GroupFilterMode = CType(0, Nullable(Of DevExpress.XtraPivotGrid.PivotGroupFilterMode))
        Me.fieldCATEGORIA.Options.ShowCustomTotals = False
        Me.fieldCATEGORIA.Options.ShowGrandTotal = False
        Me.fieldCATEGORIA.Options.ShowInCustomizationForm = False
        Me.fieldCATEGORIA.Options.ShowInPrefilter = False
        Me.fieldCATEGORIA.Options.ShowTotals = False
        Me.fieldCATEGORIA.Options.ShowValues = False
        '
        'fieldCOLECCION
        '
        Me.fieldCOLECCION.AreaIndex = 11
        Me.fieldCOLECCION.Caption = "COLECCION"
        Me.fieldCOLECCION.FieldName = "COLECCION"
        Me.fieldCOLECCION.Name = "fieldCOLECCION"
        Me.fieldCOLECCION.Options.GroupFilterMode = CType(0, Nullable(Of DevExpress.XtraPivotGrid.PivotGroupFilterMode))
        Me.fieldCOLECCION.Options.ShowCustomTotals = False
        Me.fieldCOLECCION.Options.ShowGrandTotal = False
        Me.fieldCOLECCION.Options.ShowInCustomizationForm = False
        Me.fieldCOLECCION.Options.ShowInPrefilter = False
        Me.fieldCOLECCION.Options.ShowTotals = False
        Me.fieldCOLECCION.Options.ShowValues = False
        '
        'MotorPromocionesReporteVentas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(976, 273)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "MotorPromocionesReporteVentas"
        Me.Text = "Motor Promociones Reporte"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.cbMarca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PivotGridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents hiloDatos As System.ComponentModel.BackgroundWorker
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents btnExportar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnActualizar As DevExpress.XtraBars.BarLargeButtonItem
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
    Friend WithEvents lblProgreso As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnBuscar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cbMarca As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PivotGridControl1 As DevExpress.XtraPivotGrid.PivotGridControl
    Friend WithEvents fieldIDTRANSACCION As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldMARCA As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldCODIGO_PADRE As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldCODIGO_PRODUCTO As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldPRODUCTO As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldPRECIO As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldPRECIO_OFERTA As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldPORC_DESCUENTO As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldPORCENTAJE As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldIMPORTE_DESCUENTO As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldIDMOTOR As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldDESCRIPCION As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldTIPO As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldFECHA_INICIO As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldFECHA_FIN As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldFECHA_CREACION As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents fieldPRECIO_FINAL As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldSUCURSAL As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldLINEA As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldSUBLINEA As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldTEMPORADA As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldCATEGORIA As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldCOLECCION As DevExpress.XtraPivotGrid.PivotGridField
End Class
