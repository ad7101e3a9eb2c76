<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FactorImportacionProveedorEdit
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
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnGuardar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.lblFactor = New DevExpress.XtraEditors.LabelControl()
        Me.chkActivo = New DevExpress.XtraEditors.CheckEdit()
        Me.busProveedor = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.lblTipoembarque = New DevExpress.XtraEditors.LabelControl()
        Me.cbTipoEmbarque = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblPuerto = New DevExpress.XtraEditors.LabelControl()
        Me.cbPuerto = New DevExpress.XtraEditors.LookUpEdit()
        Me.txtFactorChico = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.chkChico = New DevExpress.XtraEditors.CheckEdit()
        Me.chkGrande = New DevExpress.XtraEditors.CheckEdit()
        Me.chkEstandar = New DevExpress.XtraEditors.CheckEdit()
        Me.txtFactorGrande = New DevExpress.XtraEditors.TextEdit()
        Me.txtFactorEstandar = New DevExpress.XtraEditors.TextEdit()
        Me.txtMayorIgual = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkActivo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbTipoEmbarque.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbPuerto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFactorChico.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkChico.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGrande.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEstandar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFactorGrande.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFactorEstandar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMayorIgual.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnGuardar, Me.btnSalir, Me.BarStaticItem1})
        Me.BarManager1.MainMenu = Me.Bar1
        Me.BarManager1.MaxItemId = 6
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
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnGuardar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DisableClose = True
        Me.Bar3.OptionsBar.DisableCustomization = True
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnGuardar
        '
        Me.btnGuardar.Caption = "Guardar"
        Me.btnGuardar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnGuardar.Id = 2
        Me.btnGuardar.LargeGlyph = My.Resources.Resources.accept1
        Me.btnGuardar.Name = "btnGuardar"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnSalir.Caption = "Salir"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnSalir.Id = 3
        Me.btnSalir.LargeGlyph = My.Resources.Resources._next
        Me.btnSalir.Name = "btnSalir"
        '
        'Bar1
        '
        Me.Bar1.BarName = "Custom 3"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarStaticItem1, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.RotateWhenVertical = False
        Me.Bar1.Text = "Custom 3"
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Caption = "Factor Importación Proveedor"
        Me.BarStaticItem1.Glyph = My.Resources.Resources.green_button
        Me.BarStaticItem1.Id = 4
        Me.BarStaticItem1.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.BarStaticItem1.ItemAppearance.Normal.Options.UseFont = True
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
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
        Me.barDockControlTop.Size = New System.Drawing.Size(533, 30)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 270)
        Me.barDockControlBottom.Size = New System.Drawing.Size(533, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 30)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 240)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(533, 30)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 240)
        '
        'lblFactor
        '
        Me.lblFactor.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblFactor.Location = New System.Drawing.Point(28, 174)
        Me.lblFactor.Name = "lblFactor"
        Me.lblFactor.Size = New System.Drawing.Size(58, 14)
        Me.lblFactor.TabIndex = 39
        Me.lblFactor.Text = "Factor % :"
        '
        'chkActivo
        '
        Me.chkActivo.EditValue = "02"
        Me.chkActivo.Location = New System.Drawing.Point(96, 226)
        Me.chkActivo.MenuManager = Me.BarManager1
        Me.chkActivo.Name = "chkActivo"
        Me.chkActivo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkActivo.Properties.Appearance.Options.UseFont = True
        Me.chkActivo.Properties.Caption = "Activo"
        Me.chkActivo.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkActivo.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.chkActivo.Properties.ValueChecked = "01"
        Me.chkActivo.Properties.ValueUnchecked = "02"
        Me.chkActivo.Size = New System.Drawing.Size(75, 22)
        Me.chkActivo.TabIndex = 37
        '
        'busProveedor
        '
        Me.busProveedor.ActivaLimpiarSinBusqueda = False
        Me.busProveedor.Agregar = False
        Me.busProveedor.CargarTodo = True
        Me.busProveedor.Codigo = Nothing
        Me.busProveedor.Descripcion = Nothing
        Me.busProveedor.Editar = False
        Me.busProveedor.Filtro = "a.tipo_persona=2 and isnull(idcalificacion,1) <=3"
        Me.busProveedor.Flag_Masivo = False
        Me.busProveedor.Flag_Sede_Central = False
        Me.busProveedor.Fuente = New System.Drawing.Font("Arial", 9.75!)
        Me.busProveedor.Location = New System.Drawing.Point(96, 52)
        Me.busProveedor.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.busProveedor.Modulo = TelviZo.BusinessEntities.General.eModulo.Comercial
        Me.busProveedor.Mostrar_Codigo = False
        Me.busProveedor.Name = "busProveedor"
        Me.busProveedor.Siguiente_Control = True
        Me.busProveedor.Size = New System.Drawing.Size(425, 22)
        Me.busProveedor.TabIndex = 161
        Me.busProveedor.Tabla = Nothing
        Me.busProveedor.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Persona
        Me.busProveedor.VerRegistro = False
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Location = New System.Drawing.Point(22, 53)
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(65, 16)
        Me.LabelControl14.TabIndex = 162
        Me.LabelControl14.Text = "Proveedor :"
        '
        'lblTipoembarque
        '
        Me.lblTipoembarque.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipoembarque.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblTipoembarque.Location = New System.Drawing.Point(20, 82)
        Me.lblTipoembarque.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblTipoembarque.Name = "lblTipoembarque"
        Me.lblTipoembarque.Size = New System.Drawing.Size(67, 16)
        Me.lblTipoembarque.TabIndex = 555726
        Me.lblTipoembarque.Text = "Embarque :"
        '
        'cbTipoEmbarque
        '
        Me.cbTipoEmbarque.Location = New System.Drawing.Point(96, 81)
        Me.cbTipoEmbarque.MenuManager = Me.BarManager1
        Me.cbTipoEmbarque.Name = "cbTipoEmbarque"
        Me.cbTipoEmbarque.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cbTipoEmbarque.Properties.Appearance.Options.UseFont = True
        Me.cbTipoEmbarque.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbTipoEmbarque.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idtipo_embarque", "Id", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("concepto", "Concepto")})
        Me.cbTipoEmbarque.Properties.DisplayMember = "concepto"
        Me.cbTipoEmbarque.Properties.NullText = ""
        Me.cbTipoEmbarque.Properties.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.LiveResize
        Me.cbTipoEmbarque.Properties.ShowFooter = False
        Me.cbTipoEmbarque.Properties.ShowHeader = False
        Me.cbTipoEmbarque.Properties.ShowLines = False
        Me.cbTipoEmbarque.Properties.Tag = "abreviado"
        Me.cbTipoEmbarque.Properties.ValueMember = "idtipo_embarque"
        Me.cbTipoEmbarque.Size = New System.Drawing.Size(177, 22)
        Me.cbTipoEmbarque.TabIndex = 555725
        '
        'lblPuerto
        '
        Me.lblPuerto.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPuerto.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblPuerto.Location = New System.Drawing.Point(41, 114)
        Me.lblPuerto.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblPuerto.Name = "lblPuerto"
        Me.lblPuerto.Size = New System.Drawing.Size(46, 16)
        Me.lblPuerto.TabIndex = 555728
        Me.lblPuerto.Text = "Puerto :"
        '
        'cbPuerto
        '
        Me.cbPuerto.Location = New System.Drawing.Point(96, 113)
        Me.cbPuerto.MenuManager = Me.BarManager1
        Me.cbPuerto.Name = "cbPuerto"
        Me.cbPuerto.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cbPuerto.Properties.Appearance.Options.UseFont = True
        Me.cbPuerto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbPuerto.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idpuerto", "Id", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("concepto", "Concepto")})
        Me.cbPuerto.Properties.DisplayMember = "concepto"
        Me.cbPuerto.Properties.NullText = ""
        Me.cbPuerto.Properties.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.LiveResize
        Me.cbPuerto.Properties.ShowFooter = False
        Me.cbPuerto.Properties.ShowHeader = False
        Me.cbPuerto.Properties.ShowLines = False
        Me.cbPuerto.Properties.ValueMember = "idpuerto"
        Me.cbPuerto.Size = New System.Drawing.Size(177, 22)
        Me.cbPuerto.TabIndex = 555727
        '
        'txtFactorChico
        '
        Me.txtFactorChico.EditValue = "0.00"
        Me.txtFactorChico.Location = New System.Drawing.Point(96, 171)
        Me.txtFactorChico.Name = "txtFactorChico"
        Me.txtFactorChico.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFactorChico.Properties.Appearance.Options.UseFont = True
        Me.txtFactorChico.Properties.Appearance.Options.UseTextOptions = True
        Me.txtFactorChico.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtFactorChico.Properties.DisplayFormat.FormatString = "0.00"
        Me.txtFactorChico.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtFactorChico.Properties.EditFormat.FormatString = "0.00"
        Me.txtFactorChico.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtFactorChico.Properties.Mask.EditMask = "n2"
        Me.txtFactorChico.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtFactorChico.Size = New System.Drawing.Size(61, 22)
        Me.txtFactorChico.TabIndex = 555729
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl1.Location = New System.Drawing.Point(35, 146)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(52, 14)
        Me.LabelControl1.TabIndex = 555735
        Me.LabelControl1.Text = "Tamaño :"
        '
        'chkChico
        '
        Me.chkChico.EditValue = "02"
        Me.chkChico.Location = New System.Drawing.Point(96, 143)
        Me.chkChico.MenuManager = Me.BarManager1
        Me.chkChico.Name = "chkChico"
        Me.chkChico.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkChico.Properties.Appearance.Options.UseFont = True
        Me.chkChico.Properties.Caption = "Chico"
        Me.chkChico.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkChico.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.chkChico.Properties.ValueChecked = "S"
        Me.chkChico.Properties.ValueUnchecked = "N"
        Me.chkChico.Size = New System.Drawing.Size(75, 22)
        Me.chkChico.TabIndex = 555740
        '
        'chkGrande
        '
        Me.chkGrande.EditValue = "02"
        Me.chkGrande.Location = New System.Drawing.Point(193, 141)
        Me.chkGrande.MenuManager = Me.BarManager1
        Me.chkGrande.Name = "chkGrande"
        Me.chkGrande.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkGrande.Properties.Appearance.Options.UseFont = True
        Me.chkGrande.Properties.Caption = "Grande"
        Me.chkGrande.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkGrande.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.chkGrande.Properties.ValueChecked = "S"
        Me.chkGrande.Properties.ValueUnchecked = "N"
        Me.chkGrande.Size = New System.Drawing.Size(75, 22)
        Me.chkGrande.TabIndex = 555741
        '
        'chkEstandar
        '
        Me.chkEstandar.EditValue = "02"
        Me.chkEstandar.Location = New System.Drawing.Point(301, 138)
        Me.chkEstandar.MenuManager = Me.BarManager1
        Me.chkEstandar.Name = "chkEstandar"
        Me.chkEstandar.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkEstandar.Properties.Appearance.Options.UseFont = True
        Me.chkEstandar.Properties.Caption = "Estandar"
        Me.chkEstandar.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkEstandar.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.chkEstandar.Properties.ValueChecked = "S"
        Me.chkEstandar.Properties.ValueUnchecked = "N"
        Me.chkEstandar.Size = New System.Drawing.Size(75, 22)
        Me.chkEstandar.TabIndex = 555742
        '
        'txtFactorGrande
        '
        Me.txtFactorGrande.EditValue = "0.00"
        Me.txtFactorGrande.Location = New System.Drawing.Point(193, 171)
        Me.txtFactorGrande.Name = "txtFactorGrande"
        Me.txtFactorGrande.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFactorGrande.Properties.Appearance.Options.UseFont = True
        Me.txtFactorGrande.Properties.Appearance.Options.UseTextOptions = True
        Me.txtFactorGrande.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtFactorGrande.Properties.DisplayFormat.FormatString = "0.00"
        Me.txtFactorGrande.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtFactorGrande.Properties.EditFormat.FormatString = "0.00"
        Me.txtFactorGrande.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtFactorGrande.Properties.Mask.EditMask = "n2"
        Me.txtFactorGrande.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtFactorGrande.Size = New System.Drawing.Size(61, 22)
        Me.txtFactorGrande.TabIndex = 555743
        '
        'txtFactorEstandar
        '
        Me.txtFactorEstandar.EditValue = "0.00"
        Me.txtFactorEstandar.Location = New System.Drawing.Point(301, 171)
        Me.txtFactorEstandar.Name = "txtFactorEstandar"
        Me.txtFactorEstandar.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFactorEstandar.Properties.Appearance.Options.UseFont = True
        Me.txtFactorEstandar.Properties.Appearance.Options.UseTextOptions = True
        Me.txtFactorEstandar.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtFactorEstandar.Properties.DisplayFormat.FormatString = "0.00"
        Me.txtFactorEstandar.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtFactorEstandar.Properties.EditFormat.FormatString = "0.00"
        Me.txtFactorEstandar.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtFactorEstandar.Properties.Mask.EditMask = "n2"
        Me.txtFactorEstandar.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtFactorEstandar.Size = New System.Drawing.Size(61, 22)
        Me.txtFactorEstandar.TabIndex = 555744
        '
        'txtMayorIgual
        '
        Me.txtMayorIgual.EditValue = "0.00"
        Me.txtMayorIgual.Location = New System.Drawing.Point(96, 199)
        Me.txtMayorIgual.Name = "txtMayorIgual"
        Me.txtMayorIgual.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMayorIgual.Properties.Appearance.Options.UseFont = True
        Me.txtMayorIgual.Properties.Appearance.Options.UseTextOptions = True
        Me.txtMayorIgual.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtMayorIgual.Properties.DisplayFormat.FormatString = "0.00"
        Me.txtMayorIgual.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtMayorIgual.Properties.EditFormat.FormatString = "0.00"
        Me.txtMayorIgual.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtMayorIgual.Properties.Mask.EditMask = "n2"
        Me.txtMayorIgual.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtMayorIgual.Size = New System.Drawing.Size(158, 22)
        Me.txtMayorIgual.TabIndex = 555750
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl2.Location = New System.Drawing.Point(17, 202)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(70, 14)
        Me.LabelControl2.TabIndex = 555749
        Me.LabelControl2.Text = "Mayor Igual :"
        '
        'FactorImportacionProveedorEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(533, 304)
        Me.Controls.Add(Me.txtMayorIgual)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.txtFactorEstandar)
        Me.Controls.Add(Me.txtFactorGrande)
        Me.Controls.Add(Me.chkEstandar)
        Me.Controls.Add(Me.chkGrande)
        Me.Controls.Add(Me.chkChico)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.txtFactorChico)
        Me.Controls.Add(Me.lblPuerto)
        Me.Controls.Add(Me.cbPuerto)
        Me.Controls.Add(Me.lblTipoembarque)
        Me.Controls.Add(Me.cbTipoEmbarque)
        Me.Controls.Add(Me.busProveedor)
        Me.Controls.Add(Me.LabelControl14)
        Me.Controls.Add(Me.lblFactor)
        Me.Controls.Add(Me.chkActivo)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FactorImportacionProveedorEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkActivo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbTipoEmbarque.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbPuerto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFactorChico.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkChico.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGrande.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEstandar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFactorGrande.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFactorEstandar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMayorIgual.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents btnGuardar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents lblFactor As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkActivo As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents busProveedor As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPuerto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbPuerto As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblTipoembarque As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbTipoEmbarque As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents txtFactorChico As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFactorGrande As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkEstandar As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkGrande As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkChico As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtFactorEstandar As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtMayorIgual As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
End Class
