<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LiquidacionCajaEdit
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
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnGrabar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnImprimir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnSalir2 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txtAnticipos = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSaldo = New DevExpress.XtraEditors.TextEdit()
        Me.txtTotalLiquidacion = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPorRendir = New DevExpress.XtraEditors.TextEdit()
        Me.txtTotalNoEfectivo = New DevExpress.XtraEditors.TextEdit()
        Me.txtTotalEfectivo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.deFechaEmision = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.cboVendedor = New UC_Buscador_Nuevo()
        Me.cboOrdenDistribucion = New UC_Buscador_Nuevo()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.cbCaja = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.btnElimina = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAgregar = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboClientes = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.Ba = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboMonedas = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.deFecha = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkDiferido = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.txtAnticipos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSaldo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalLiquidacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPorRendir.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalNoEfectivo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalEfectivo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.deFechaEmision.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFechaEmision.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbCaja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboClientes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboMonedas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFecha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFecha.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDiferido, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar3, Me.Bar2})
        Me.BarManager1.Controller = Me.BarAndDockingController1
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnGrabar, Me.btnSalir, Me.btnSalir2, Me.BarStaticItem1, Me.btnImprimir})
        Me.BarManager1.MainMenu = Me.Bar2
        Me.BarManager1.MaxItemId = 7
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1, Me.RepositoryItemTextEdit2})
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar3
        '
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnGrabar), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnImprimir, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir2)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnGrabar
        '
        Me.btnGrabar.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnGrabar.Appearance.Options.UseFont = True
        Me.btnGrabar.Caption = "Grabar"
        Me.btnGrabar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnGrabar.Id = 0
        Me.btnGrabar.LargeGlyph = My.Resources.Resources.accept1
        Me.btnGrabar.Name = "btnGrabar"
        '
        'btnImprimir
        '
        Me.btnImprimir.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.btnImprimir.Appearance.Options.UseFont = True
        Me.btnImprimir.Caption = "Imprimir"
        Me.btnImprimir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnImprimir.Id = 6
        Me.btnImprimir.LargeGlyph = My.Resources.Resources.printer_accept
        Me.btnImprimir.Name = "btnImprimir"
        '
        'btnSalir2
        '
        Me.btnSalir2.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnSalir2.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnSalir2.Appearance.Options.UseFont = True
        Me.btnSalir2.Caption = "Salir"
        Me.btnSalir2.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnSalir2.Id = 2
        Me.btnSalir2.LargeGlyph = My.Resources.Resources._next
        Me.btnSalir2.Name = "btnSalir2"
        '
        'Bar2
        '
        Me.Bar2.BarName = "Custom 4"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarStaticItem1, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar2.OptionsBar.MultiLine = True
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.Text = "Custom 4"
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarStaticItem1.Appearance.Options.UseFont = True
        Me.BarStaticItem1.Caption = "Liquidación de caja"
        Me.BarStaticItem1.Glyph = My.Resources.Resources.turquoise_button
        Me.BarStaticItem1.Id = 5
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BarAndDockingController1
        '
        Me.BarAndDockingController1.LookAndFeel.SkinName = "Black"
        Me.BarAndDockingController1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BarAndDockingController1.PaintStyleName = "Skin"
        Me.BarAndDockingController1.PropertiesBar.AllowLinkLighting = False
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(864, 30)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 404)
        Me.barDockControlBottom.Size = New System.Drawing.Size(864, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 30)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 374)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(864, 30)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 374)
        '
        'btnSalir
        '
        Me.btnSalir.Caption = "Salir"
        Me.btnSalir.Id = 1
        Me.btnSalir.Name = "btnSalir"
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LabelControl9)
        Me.GroupBox1.Controls.Add(Me.txtAnticipos)
        Me.GroupBox1.Controls.Add(Me.LabelControl2)
        Me.GroupBox1.Controls.Add(Me.txtSaldo)
        Me.GroupBox1.Controls.Add(Me.txtTotalLiquidacion)
        Me.GroupBox1.Controls.Add(Me.LabelControl1)
        Me.GroupBox1.Controls.Add(Me.txtPorRendir)
        Me.GroupBox1.Controls.Add(Me.txtTotalNoEfectivo)
        Me.GroupBox1.Controls.Add(Me.txtTotalEfectivo)
        Me.GroupBox1.Controls.Add(Me.LabelControl7)
        Me.GroupBox1.Controls.Add(Me.LabelControl6)
        Me.GroupBox1.Controls.Add(Me.LabelControl5)
        Me.GroupBox1.Location = New System.Drawing.Point(479, 36)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(374, 151)
        Me.GroupBox1.TabIndex = 134
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Totales"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl9.Location = New System.Drawing.Point(11, 72)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(115, 15)
        Me.LabelControl9.TabIndex = 136
        Me.LabelControl9.Text = "Anticipos Anteriores :"
        '
        'txtAnticipos
        '
        Me.txtAnticipos.EditValue = "0.0"
        Me.txtAnticipos.Location = New System.Drawing.Point(132, 69)
        Me.txtAnticipos.MenuManager = Me.BarManager1
        Me.txtAnticipos.Name = "txtAnticipos"
        Me.txtAnticipos.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtAnticipos.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnticipos.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtAnticipos.Properties.Appearance.Options.UseBackColor = True
        Me.txtAnticipos.Properties.Appearance.Options.UseFont = True
        Me.txtAnticipos.Properties.Appearance.Options.UseForeColor = True
        Me.txtAnticipos.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAnticipos.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAnticipos.Properties.DisplayFormat.FormatString = "n"
        Me.txtAnticipos.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtAnticipos.Properties.EditFormat.FormatString = "n"
        Me.txtAnticipos.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtAnticipos.Properties.Mask.EditMask = "n"
        Me.txtAnticipos.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtAnticipos.Size = New System.Drawing.Size(100, 21)
        Me.txtAnticipos.TabIndex = 135
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl2.Location = New System.Drawing.Point(263, 51)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(55, 15)
        Me.LabelControl2.TabIndex = 134
        Me.LabelControl2.Text = "Adelantos"
        '
        'txtSaldo
        '
        Me.txtSaldo.EditValue = "0.0"
        Me.txtSaldo.Location = New System.Drawing.Point(238, 69)
        Me.txtSaldo.MenuManager = Me.BarManager1
        Me.txtSaldo.Name = "txtSaldo"
        Me.txtSaldo.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSaldo.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSaldo.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtSaldo.Properties.Appearance.Options.UseBackColor = True
        Me.txtSaldo.Properties.Appearance.Options.UseFont = True
        Me.txtSaldo.Properties.Appearance.Options.UseForeColor = True
        Me.txtSaldo.Properties.Appearance.Options.UseTextOptions = True
        Me.txtSaldo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtSaldo.Properties.DisplayFormat.FormatString = "n"
        Me.txtSaldo.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtSaldo.Properties.EditFormat.FormatString = "n"
        Me.txtSaldo.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtSaldo.Properties.Mask.EditMask = "n"
        Me.txtSaldo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtSaldo.Size = New System.Drawing.Size(100, 21)
        Me.txtSaldo.TabIndex = 133
        '
        'txtTotalLiquidacion
        '
        Me.txtTotalLiquidacion.EditValue = "0.0"
        Me.txtTotalLiquidacion.Enabled = False
        Me.txtTotalLiquidacion.Location = New System.Drawing.Point(132, 18)
        Me.txtTotalLiquidacion.MenuManager = Me.BarManager1
        Me.txtTotalLiquidacion.Name = "txtTotalLiquidacion"
        Me.txtTotalLiquidacion.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtTotalLiquidacion.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalLiquidacion.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtTotalLiquidacion.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalLiquidacion.Properties.Appearance.Options.UseFont = True
        Me.txtTotalLiquidacion.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalLiquidacion.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTotalLiquidacion.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTotalLiquidacion.Properties.DisplayFormat.FormatString = "n"
        Me.txtTotalLiquidacion.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTotalLiquidacion.Properties.EditFormat.FormatString = "n"
        Me.txtTotalLiquidacion.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTotalLiquidacion.Properties.Mask.EditMask = "n"
        Me.txtTotalLiquidacion.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtTotalLiquidacion.Size = New System.Drawing.Size(100, 21)
        Me.txtTotalLiquidacion.TabIndex = 132
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl1.Location = New System.Drawing.Point(26, 23)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(100, 15)
        Me.LabelControl1.TabIndex = 131
        Me.LabelControl1.Text = "Total Liquidación :"
        '
        'txtPorRendir
        '
        Me.txtPorRendir.EditValue = "0.0"
        Me.txtPorRendir.Enabled = False
        Me.txtPorRendir.Location = New System.Drawing.Point(132, 119)
        Me.txtPorRendir.MenuManager = Me.BarManager1
        Me.txtPorRendir.Name = "txtPorRendir"
        Me.txtPorRendir.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtPorRendir.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPorRendir.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPorRendir.Properties.Appearance.Options.UseBackColor = True
        Me.txtPorRendir.Properties.Appearance.Options.UseFont = True
        Me.txtPorRendir.Properties.Appearance.Options.UseForeColor = True
        Me.txtPorRendir.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPorRendir.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPorRendir.Properties.DisplayFormat.FormatString = "n"
        Me.txtPorRendir.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtPorRendir.Properties.EditFormat.FormatString = "n"
        Me.txtPorRendir.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtPorRendir.Properties.Mask.EditMask = "n"
        Me.txtPorRendir.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtPorRendir.Properties.ReadOnly = True
        Me.txtPorRendir.Size = New System.Drawing.Size(100, 21)
        Me.txtPorRendir.TabIndex = 130
        '
        'txtTotalNoEfectivo
        '
        Me.txtTotalNoEfectivo.EditValue = "0.0"
        Me.txtTotalNoEfectivo.Enabled = False
        Me.txtTotalNoEfectivo.Location = New System.Drawing.Point(132, 94)
        Me.txtTotalNoEfectivo.MenuManager = Me.BarManager1
        Me.txtTotalNoEfectivo.Name = "txtTotalNoEfectivo"
        Me.txtTotalNoEfectivo.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtTotalNoEfectivo.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalNoEfectivo.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtTotalNoEfectivo.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalNoEfectivo.Properties.Appearance.Options.UseFont = True
        Me.txtTotalNoEfectivo.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalNoEfectivo.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTotalNoEfectivo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTotalNoEfectivo.Properties.DisplayFormat.FormatString = "n"
        Me.txtTotalNoEfectivo.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTotalNoEfectivo.Properties.EditFormat.FormatString = "n"
        Me.txtTotalNoEfectivo.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTotalNoEfectivo.Properties.Mask.EditMask = "n"
        Me.txtTotalNoEfectivo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtTotalNoEfectivo.Size = New System.Drawing.Size(100, 21)
        Me.txtTotalNoEfectivo.TabIndex = 129
        '
        'txtTotalEfectivo
        '
        Me.txtTotalEfectivo.EditValue = "0.0"
        Me.txtTotalEfectivo.Location = New System.Drawing.Point(132, 43)
        Me.txtTotalEfectivo.MenuManager = Me.BarManager1
        Me.txtTotalEfectivo.Name = "txtTotalEfectivo"
        Me.txtTotalEfectivo.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtTotalEfectivo.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalEfectivo.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtTotalEfectivo.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalEfectivo.Properties.Appearance.Options.UseFont = True
        Me.txtTotalEfectivo.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalEfectivo.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTotalEfectivo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTotalEfectivo.Properties.DisplayFormat.FormatString = "n"
        Me.txtTotalEfectivo.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTotalEfectivo.Properties.EditFormat.FormatString = "n"
        Me.txtTotalEfectivo.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTotalEfectivo.Properties.Mask.EditMask = "n"
        Me.txtTotalEfectivo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtTotalEfectivo.Size = New System.Drawing.Size(100, 21)
        Me.txtTotalEfectivo.TabIndex = 128
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl7.Location = New System.Drawing.Point(48, 46)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(78, 15)
        Me.LabelControl7.TabIndex = 127
        Me.LabelControl7.Text = "Total Efectivo :"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl6.Location = New System.Drawing.Point(29, 96)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(97, 15)
        Me.LabelControl6.TabIndex = 126
        Me.LabelControl6.Text = "Total No Efectivo :"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl5.Location = New System.Drawing.Point(61, 121)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(65, 15)
        Me.LabelControl5.TabIndex = 125
        Me.LabelControl5.Text = "Por Rendir :"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.deFechaEmision)
        Me.GroupBox2.Controls.Add(Me.LabelControl10)
        Me.GroupBox2.Controls.Add(Me.cboVendedor)
        Me.GroupBox2.Controls.Add(Me.cboOrdenDistribucion)
        Me.GroupBox2.Controls.Add(Me.LabelControl8)
        Me.GroupBox2.Controls.Add(Me.LabelControl4)
        Me.GroupBox2.Controls.Add(Me.cbCaja)
        Me.GroupBox2.Controls.Add(Me.LabelControl3)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 36)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(461, 151)
        Me.GroupBox2.TabIndex = 135
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "General"
        '
        'deFechaEmision
        '
        Me.deFechaEmision.EditValue = Nothing
        Me.deFechaEmision.Location = New System.Drawing.Point(95, 18)
        Me.deFechaEmision.MenuManager = Me.BarManager1
        Me.deFechaEmision.Name = "deFechaEmision"
        Me.deFechaEmision.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaEmision.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFechaEmision.Size = New System.Drawing.Size(100, 20)
        Me.deFechaEmision.TabIndex = 123
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl10.Location = New System.Drawing.Point(50, 19)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(40, 15)
        Me.LabelControl10.TabIndex = 122
        Me.LabelControl10.Text = "Fecha :"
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
        Me.cboVendedor.Location = New System.Drawing.Point(95, 44)
        Me.cboVendedor.Modulo = TelviZo.BusinessEntities.General.eModulo.TesoreriaCajaBanco
        Me.cboVendedor.Mostrar_Codigo = False
        Me.cboVendedor.Name = "cboVendedor"
        Me.cboVendedor.Siguiente_Control = True
        Me.cboVendedor.Size = New System.Drawing.Size(350, 22)
        Me.cboVendedor.TabIndex = 118
        Me.cboVendedor.Tabla = Nothing
        Me.cboVendedor.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Vendedores
        Me.cboVendedor.VerRegistro = False
        '
        'cboOrdenDistribucion
        '
        Me.cboOrdenDistribucion.Agregar = False
        Me.cboOrdenDistribucion.CargarTodo = True
        Me.cboOrdenDistribucion.Codigo = Nothing
        Me.cboOrdenDistribucion.Descripcion = Nothing
        Me.cboOrdenDistribucion.Editar = False
        Me.cboOrdenDistribucion.Filtro = Nothing
        Me.cboOrdenDistribucion.Flag_Masivo = False
        Me.cboOrdenDistribucion.Flag_Sede_Central = False
        Me.cboOrdenDistribucion.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboOrdenDistribucion.Location = New System.Drawing.Point(95, 73)
        Me.cboOrdenDistribucion.Modulo = TelviZo.BusinessEntities.General.eModulo.TesoreriaCajaBanco
        Me.cboOrdenDistribucion.Mostrar_Codigo = False
        Me.cboOrdenDistribucion.Name = "cboOrdenDistribucion"
        Me.cboOrdenDistribucion.Siguiente_Control = True
        Me.cboOrdenDistribucion.Size = New System.Drawing.Size(350, 22)
        Me.cboOrdenDistribucion.TabIndex = 119
        Me.cboOrdenDistribucion.Tabla = Nothing
        Me.cboOrdenDistribucion.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Orden_Distribucion
        Me.cboOrdenDistribucion.VerRegistro = False
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl8.Location = New System.Drawing.Point(16, 44)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(73, 15)
        Me.LabelControl8.TabIndex = 121
        Me.LabelControl8.Text = "Vendedores :"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl4.Location = New System.Drawing.Point(65, 75)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(24, 15)
        Me.LabelControl4.TabIndex = 120
        Me.LabelControl4.Text = "OD :"
        '
        'cbCaja
        '
        Me.cbCaja.Location = New System.Drawing.Point(95, 102)
        Me.cbCaja.Margin = New System.Windows.Forms.Padding(2)
        Me.cbCaja.Name = "cbCaja"
        Me.cbCaja.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCaja.Properties.Appearance.Options.UseFont = True
        Me.cbCaja.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cbCaja.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbCaja.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbCaja.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("indice", "indice", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_banco", "codigo_banco", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("cuenta_banco", "cuenta_banco", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descripcion", "descripcion"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("serie_impresora", "serie_impresora", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default])})
        Me.cbCaja.Properties.DisplayMember = "descripcion"
        Me.cbCaja.Properties.LookAndFeel.SkinName = "Black"
        Me.cbCaja.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbCaja.Properties.NullText = " [ Todas las Cajas ]"
        Me.cbCaja.Properties.ShowFooter = False
        Me.cbCaja.Properties.ShowHeader = False
        Me.cbCaja.Properties.ValueMember = "indice"
        Me.cbCaja.Size = New System.Drawing.Size(350, 21)
        Me.cbCaja.TabIndex = 116
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl3.Location = New System.Drawing.Point(55, 105)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(35, 15)
        Me.LabelControl3.TabIndex = 117
        Me.LabelControl3.Text = "Caja : "
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btnElimina)
        Me.GroupBox3.Controls.Add(Me.btnAgregar)
        Me.GroupBox3.Controls.Add(Me.GridControl1)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 187)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(841, 212)
        Me.GroupBox3.TabIndex = 140
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Cheques"
        '
        'btnElimina
        '
        Me.btnElimina.Image = My.Resources.Resources.delete1
        Me.btnElimina.Location = New System.Drawing.Point(44, 20)
        Me.btnElimina.Name = "btnElimina"
        Me.btnElimina.Size = New System.Drawing.Size(32, 23)
        Me.btnElimina.TabIndex = 144
        '
        'btnAgregar
        '
        Me.btnAgregar.Image = My.Resources.Resources.add3
        Me.btnAgregar.Location = New System.Drawing.Point(7, 19)
        Me.btnAgregar.Name = "btnAgregar"
        Me.btnAgregar.Size = New System.Drawing.Size(32, 23)
        Me.btnAgregar.TabIndex = 143
        '
        'GridControl1
        '
        Me.GridControl1.Location = New System.Drawing.Point(7, 48)
        Me.GridControl1.LookAndFeel.SkinName = "iMaginary"
        Me.GridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.MenuManager = Me.BarManager1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkDiferido, Me.cboMonedas, Me.cboClientes, Me.deFecha})
        Me.GridControl1.Size = New System.Drawing.Size(825, 153)
        Me.GridControl1.TabIndex = 142
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn6, Me.Ba, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn1, Me.GridColumn5})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Cliente"
        Me.GridColumn6.ColumnEdit = Me.cboClientes
        Me.GridColumn6.FieldName = "idpersona"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 0
        Me.GridColumn6.Width = 180
        '
        'cboClientes
        '
        Me.cboClientes.AutoHeight = False
        Me.cboClientes.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboClientes.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboClientes.CaseSensitiveSearch = True
        Me.cboClientes.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idpersona", "Name1", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("persona", "Name2")})
        Me.cboClientes.DisplayMember = "persona"
        Me.cboClientes.Name = "cboClientes"
        Me.cboClientes.NullText = ""
        Me.cboClientes.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cboClientes.ShowFooter = False
        Me.cboClientes.ShowHeader = False
        Me.cboClientes.ShowLines = False
        Me.cboClientes.SortColumnIndex = 1
        Me.cboClientes.ValueMember = "idpersona"
        '
        'Ba
        '
        Me.Ba.Caption = "Banco"
        Me.Ba.FieldName = "banco"
        Me.Ba.Name = "Ba"
        Me.Ba.Visible = True
        Me.Ba.VisibleIndex = 1
        Me.Ba.Width = 119
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Importe"
        Me.GridColumn2.DisplayFormat.FormatString = "n"
        Me.GridColumn2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn2.FieldName = "importe"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 2
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Moneda"
        Me.GridColumn3.ColumnEdit = Me.cboMonedas
        Me.GridColumn3.FieldName = "codigo_moneda"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 3
        Me.GridColumn3.Width = 72
        '
        'cboMonedas
        '
        Me.cboMonedas.AutoHeight = False
        Me.cboMonedas.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboMonedas.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("abreviado", "Name3"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_moneda", "Name4", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default])})
        Me.cboMonedas.DisplayMember = "abreviado"
        Me.cboMonedas.Name = "cboMonedas"
        Me.cboMonedas.NullText = ""
        Me.cboMonedas.ShowFooter = False
        Me.cboMonedas.ShowHeader = False
        Me.cboMonedas.ShowLines = False
        Me.cboMonedas.ValueMember = "codigo_moneda"
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Fecha Emisión"
        Me.GridColumn4.ColumnEdit = Me.deFecha
        Me.GridColumn4.DisplayFormat.FormatString = "d"
        Me.GridColumn4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn4.FieldName = "fecha_emision"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 4
        Me.GridColumn4.Width = 101
        '
        'deFecha
        '
        Me.deFecha.AutoHeight = False
        Me.deFecha.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFecha.Name = "deFecha"
        Me.deFecha.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Fecha Pago"
        Me.GridColumn1.ColumnEdit = Me.deFecha
        Me.GridColumn1.DisplayFormat.FormatString = "d"
        Me.GridColumn1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn1.FieldName = "fecha_pago"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 5
        Me.GridColumn1.Width = 87
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Diferido"
        Me.GridColumn5.ColumnEdit = Me.chkDiferido
        Me.GridColumn5.FieldName = "flag_diferido"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 6
        '
        'chkDiferido
        '
        Me.chkDiferido.AutoHeight = False
        Me.chkDiferido.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkDiferido.Name = "chkDiferido"
        Me.chkDiferido.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chkDiferido.ValueChecked = "S"
        Me.chkDiferido.ValueGrayed = "N"
        Me.chkDiferido.ValueUnchecked = "N"
        '
        'LiquidacionCajaEdit
        '
        Me.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(864, 438)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "LiquidacionCajaEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Liquidación Caja"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.txtAnticipos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSaldo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalLiquidacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPorRendir.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalNoEfectivo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalEfectivo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.deFechaEmision.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaEmision.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbCaja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboClientes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboMonedas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFecha.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFecha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDiferido, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents btnGrabar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnSalir2 As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemTextEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cboVendedor As UC_Buscador_Nuevo
    Friend WithEvents cboOrdenDistribucion As UC_Buscador_Nuevo
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbCaja As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtTotalLiquidacion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPorRendir As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTotalNoEfectivo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTotalEfectivo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnElimina As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAgregar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboClientes As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents Ba As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboMonedas As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkDiferido As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents deFecha As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSaldo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAnticipos As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnImprimir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents deFechaEmision As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
End Class
