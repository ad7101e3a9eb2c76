<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ImportacionesGastos
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnAgregar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.cboConcepto = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.cbMoneda = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.deFecha = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtGlosa = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.txtImporteTotal = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTipoCambio = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtImporteME = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtImporteMN = New DevExpress.XtraEditors.TextEdit()
        Me.rgTipoProrrateo = New DevExpress.XtraEditors.RadioGroup()
        Me.cboProveedor = New Mantenimientos.Win.UC_Buscador_Nuevo()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbMoneda.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFecha.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFecha.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGlosa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImporteTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTipoCambio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImporteME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImporteMN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgTipoProrrateo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2, Me.Bar3})
        Me.BarManager1.Controller = Me.BarAndDockingController1
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarStaticItem1, Me.btnAgregar, Me.btnSalir})
        Me.BarManager1.MainMenu = Me.Bar2
        Me.BarManager1.MaxItemId = 3
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar2
        '
        Me.Bar2.BarName = "Main menu"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarStaticItem1, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar2.OptionsBar.AllowQuickCustomization = False
        Me.Bar2.OptionsBar.DrawDragBorder = False
        Me.Bar2.OptionsBar.RotateWhenVertical = False
        Me.Bar2.Text = "Main menu"
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.BarStaticItem1.Appearance.Options.UseFont = True
        Me.BarStaticItem1.Caption = "Gastos"
        Me.BarStaticItem1.Glyph = Global.Mantenimientos.Win.My.Resources.Resources.green_button
        Me.BarStaticItem1.Id = 0
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'Bar3
        '
        Me.Bar3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.Bar3.Appearance.Options.UseFont = True
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnAgregar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnAgregar
        '
        Me.btnAgregar.Caption = "Agregar"
        Me.btnAgregar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnAgregar.Id = 1
        Me.btnAgregar.LargeGlyph = Global.Mantenimientos.Win.My.Resources.Resources.accept1
        Me.btnAgregar.Name = "btnAgregar"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnSalir.Caption = "Salir"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnSalir.Id = 2
        Me.btnSalir.LargeGlyph = Global.Mantenimientos.Win.My.Resources.Resources._next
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
        Me.barDockControlTop.Size = New System.Drawing.Size(553, 28)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 228)
        Me.barDockControlBottom.Size = New System.Drawing.Size(553, 33)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 28)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 200)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(553, 28)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 200)
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.LabelControl7.Location = New System.Drawing.Point(36, 48)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(63, 14)
        Me.LabelControl7.TabIndex = 16
        Me.LabelControl7.Text = "Concepto. :"
        '
        'cboConcepto
        '
        Me.cboConcepto.Agregar = False
        Me.cboConcepto.CargarTodo = True
        Me.cboConcepto.Codigo = Nothing
        Me.cboConcepto.Descripcion = Nothing
        Me.cboConcepto.Editar = False
        Me.cboConcepto.Filtro = ""
        Me.cboConcepto.Flag_Masivo = False
        Me.cboConcepto.Flag_Sede_Central = False
        Me.cboConcepto.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboConcepto.Location = New System.Drawing.Point(102, 44)
        Me.cboConcepto.Modulo = TelviZo.BusinessEntities.General.eModulo.Contabilidad
        Me.cboConcepto.Mostrar_Codigo = False
        Me.cboConcepto.Name = "cboConcepto"
        Me.cboConcepto.Siguiente_Control = True
        Me.cboConcepto.Size = New System.Drawing.Size(266, 22)
        Me.cboConcepto.TabIndex = 15
        Me.cboConcepto.Tabla = Nothing
        Me.cboConcepto.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.ConceptoImportacion
        Me.cboConcepto.VerRegistro = False
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.LabelControl4.Location = New System.Drawing.Point(37, 75)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(62, 14)
        Me.LabelControl4.TabIndex = 14
        Me.LabelControl4.Text = "Proveedor :"
        '
        'cbMoneda
        '
        Me.cbMoneda.EnterMoveNextControl = True
        Me.cbMoneda.Location = New System.Drawing.Point(102, 98)
        Me.cbMoneda.Name = "cbMoneda"
        Me.cbMoneda.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbMoneda.Properties.Appearance.Options.UseFont = True
        Me.cbMoneda.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbMoneda.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbMoneda.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbMoneda.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbMoneda.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbMoneda.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.cbMoneda.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbMoneda.Properties.AppearanceFocused.Options.UseFont = True
        Me.cbMoneda.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbMoneda.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cbMoneda.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cbMoneda.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbMoneda.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_moneda", "codigo_moneda", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("moneda", "moneda"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("abreviado", "abreviado", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default])})
        Me.cbMoneda.Properties.DisplayMember = "moneda"
        Me.cbMoneda.Properties.LookAndFeel.SkinName = "Black"
        Me.cbMoneda.Properties.NullText = ""
        Me.cbMoneda.Properties.ShowFooter = False
        Me.cbMoneda.Properties.ShowHeader = False
        Me.cbMoneda.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cbMoneda.Properties.ValueMember = "codigo_moneda"
        Me.cbMoneda.Size = New System.Drawing.Size(266, 22)
        Me.cbMoneda.TabIndex = 160
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl22.Location = New System.Drawing.Point(45, 101)
        Me.LabelControl22.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(54, 16)
        Me.LabelControl22.TabIndex = 161
        Me.LabelControl22.Text = "Moneda :"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.LabelControl3.Location = New System.Drawing.Point(57, 127)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(39, 14)
        Me.LabelControl3.TabIndex = 163
        Me.LabelControl3.Text = "Fecha :"
        '
        'deFecha
        '
        Me.deFecha.EditValue = Nothing
        Me.deFecha.Location = New System.Drawing.Point(102, 124)
        Me.deFecha.MenuManager = Me.BarManager1
        Me.deFecha.Name = "deFecha"
        Me.deFecha.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFecha.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFecha.Size = New System.Drawing.Size(100, 20)
        Me.deFecha.TabIndex = 162
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.LabelControl1.Location = New System.Drawing.Point(62, 198)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(37, 14)
        Me.LabelControl1.TabIndex = 165
        Me.LabelControl1.Text = "Glosa :"
        '
        'txtGlosa
        '
        Me.txtGlosa.Location = New System.Drawing.Point(102, 194)
        Me.txtGlosa.MenuManager = Me.BarManager1
        Me.txtGlosa.Name = "txtGlosa"
        Me.txtGlosa.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtGlosa.Size = New System.Drawing.Size(266, 20)
        Me.txtGlosa.TabIndex = 164
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.LabelControl10.Location = New System.Drawing.Point(18, 174)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(81, 14)
        Me.LabelControl10.TabIndex = 173
        Me.LabelControl10.Text = "Importe Total :"
        '
        'txtImporteTotal
        '
        Me.txtImporteTotal.Location = New System.Drawing.Point(102, 171)
        Me.txtImporteTotal.MenuManager = Me.BarManager1
        Me.txtImporteTotal.Name = "txtImporteTotal"
        Me.txtImporteTotal.Properties.Mask.EditMask = "f2"
        Me.txtImporteTotal.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtImporteTotal.Size = New System.Drawing.Size(100, 20)
        Me.txtImporteTotal.TabIndex = 172
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.LabelControl9.Location = New System.Drawing.Point(66, 150)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(30, 14)
        Me.LabelControl9.TabIndex = 171
        Me.LabelControl9.Text = "T.C. :"
        '
        'txtTipoCambio
        '
        Me.txtTipoCambio.Location = New System.Drawing.Point(102, 148)
        Me.txtTipoCambio.MenuManager = Me.BarManager1
        Me.txtTipoCambio.Name = "txtTipoCambio"
        Me.txtTipoCambio.Size = New System.Drawing.Size(100, 20)
        Me.txtTipoCambio.TabIndex = 170
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.LabelControl2.Location = New System.Drawing.Point(368, 173)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(70, 14)
        Me.LabelControl2.TabIndex = 177
        Me.LabelControl2.Text = "Importe ME :"
        '
        'txtImporteME
        '
        Me.txtImporteME.Location = New System.Drawing.Point(441, 170)
        Me.txtImporteME.MenuManager = Me.BarManager1
        Me.txtImporteME.Name = "txtImporteME"
        Me.txtImporteME.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtImporteME.Properties.Appearance.Options.UseBackColor = True
        Me.txtImporteME.Properties.Mask.EditMask = "f2"
        Me.txtImporteME.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtImporteME.Size = New System.Drawing.Size(100, 20)
        Me.txtImporteME.TabIndex = 176
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.LabelControl5.Location = New System.Drawing.Point(367, 150)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(71, 14)
        Me.LabelControl5.TabIndex = 175
        Me.LabelControl5.Text = "Importe MN :"
        '
        'txtImporteMN
        '
        Me.txtImporteMN.Location = New System.Drawing.Point(441, 147)
        Me.txtImporteMN.MenuManager = Me.BarManager1
        Me.txtImporteMN.Name = "txtImporteMN"
        Me.txtImporteMN.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtImporteMN.Properties.Appearance.Options.UseBackColor = True
        Me.txtImporteMN.Properties.Mask.EditMask = "f2"
        Me.txtImporteMN.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtImporteMN.Size = New System.Drawing.Size(100, 20)
        Me.txtImporteMN.TabIndex = 174
        '
        'rgTipoProrrateo
        '
        Me.rgTipoProrrateo.EditValue = "S"
        Me.rgTipoProrrateo.Location = New System.Drawing.Point(395, 44)
        Me.rgTipoProrrateo.MenuManager = Me.BarManager1
        Me.rgTipoProrrateo.Name = "rgTipoProrrateo"
        Me.rgTipoProrrateo.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgTipoProrrateo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.rgTipoProrrateo.Properties.Appearance.Options.UseBackColor = True
        Me.rgTipoProrrateo.Properties.Appearance.Options.UseFont = True
        Me.rgTipoProrrateo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgTipoProrrateo.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "Prorrateo Automático"), New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "Prorrateo Manual")})
        Me.rgTipoProrrateo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.rgTipoProrrateo.Size = New System.Drawing.Size(146, 76)
        Me.rgTipoProrrateo.TabIndex = 178
        '
        'cboProveedor
        '
        Me.cboProveedor.Agregar = False
        Me.cboProveedor.CargarTodo = False
        Me.cboProveedor.Codigo = Nothing
        Me.cboProveedor.Descripcion = Nothing
        Me.cboProveedor.Editar = False
        Me.cboProveedor.Filtro = "tipo_persona=2"
        Me.cboProveedor.Flag_Masivo = False
        Me.cboProveedor.Flag_Sede_Central = False
        Me.cboProveedor.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboProveedor.Location = New System.Drawing.Point(102, 72)
        Me.cboProveedor.Modulo = TelviZo.BusinessEntities.General.eModulo.Contabilidad
        Me.cboProveedor.Mostrar_Codigo = False
        Me.cboProveedor.Name = "cboProveedor"
        Me.cboProveedor.Siguiente_Control = True
        Me.cboProveedor.Size = New System.Drawing.Size(266, 22)
        Me.cboProveedor.TabIndex = 179
        Me.cboProveedor.Tabla = Nothing
        Me.cboProveedor.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Proveedor
        Me.cboProveedor.VerRegistro = False
        '
        'ImportacionesGastos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(553, 261)
        Me.Controls.Add(Me.cboProveedor)
        Me.Controls.Add(Me.rgTipoProrrateo)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.txtImporteME)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.txtImporteMN)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.txtImporteTotal)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.txtTipoCambio)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.txtGlosa)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.deFecha)
        Me.Controls.Add(Me.cbMoneda)
        Me.Controls.Add(Me.LabelControl22)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.cboConcepto)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "ImportacionesGastos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Importaciones Gastos"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbMoneda.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFecha.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFecha.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGlosa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImporteTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTipoCambio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImporteME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImporteMN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgTipoProrrateo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents btnAgregar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboConcepto As UC_Buscador_Nuevo
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbMoneda As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtGlosa As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deFecha As DevExpress.XtraEditors.DateEdit
    Friend WithEvents rgTipoProrrateo As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtImporteME As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtImporteMN As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtImporteTotal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTipoCambio As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cboProveedor As UC_Buscador_Nuevo
End Class
