<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GCCorporativo_Edit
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
        Dim Resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GCCorporativo_Edit))
        Me.BarLargeButtonItem3 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.components = New System.ComponentModel.Container()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnGrabar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.lbReferencia = New DevExpress.XtraBars.BarStaticItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarLargeButtonItem1 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.cbTipoDoc = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemRichTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.DigitalBackgroundLayerComponent1 = New DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.cmdSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.lblGC = New DevExpress.XtraEditors.LabelControl()
        Me.lblBeneficiario = New DevExpress.XtraEditors.LabelControl()
        Me.lblImporte = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtGC = New DevExpress.XtraEditors.TextEdit()
        Me.txtBeneficiario = New DevExpress.XtraEditors.TextEdit()
        Me.txtImporte = New DevExpress.XtraEditors.TextEdit()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.BusCliente = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.CCostos = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.DsDistribucion1 = New Reportes.Win.DSDistribucion()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbTipoDoc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBeneficiario.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImporte.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.DsDistribucion1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarLargeButtonItem3
        '
        Me.BarLargeButtonItem3.Caption = "&Salir (ESC)"
        Me.BarLargeButtonItem3.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.BarLargeButtonItem3.Id = 2
        Me.BarLargeButtonItem3.LargeGlyph = CType(Resources.GetObject("BarLargeButtonItem3.LargeGlyph"), System.Drawing.Image)
        Me.BarLargeButtonItem3.Name = "BarLargeButtonItem3"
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnGrabar, Me.BarLargeButtonItem1, Me.lbReferencia, Me.btnSalir})
        Me.BarManager1.MainMenu = Me.Bar1
        Me.BarManager1.MaxItemId = 45
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cbTipoDoc, Me.RepositoryItemRichTextEdit1, Me.RepositoryItemMarqueeProgressBar1})
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar3
        '
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnGrabar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnGrabar
        '
        Me.btnGrabar.Caption = "Grabar [F5]"
        Me.btnGrabar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnGrabar.Id = 0
        Me.btnGrabar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGrabar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnGrabar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.btnGrabar.LargeGlyph = CType(Resources.GetObject("btnGrabar.LargeGlyph"), System.Drawing.Image)
        Me.btnGrabar.Name = "btnGrabar"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnSalir.Caption = "Salir [ESC]"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnSalir.Id = 44
        Me.btnSalir.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnSalir.ItemAppearance.Normal.Options.UseFont = True
        Me.btnSalir.LargeGlyph = CType(Resources.GetObject("btnSalir.LargeGlyph"), System.Drawing.Image)
        Me.btnSalir.Name = "btnSalir"
        '
        'Bar1
        '
        Me.Bar1.BarName = "Custom 3"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.FloatLocation = New System.Drawing.Point(33, 115)
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.lbReferencia, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.MultiLine = True
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Custom 3"
        '
        'lbReferencia
        '
        Me.lbReferencia.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Left
        Me.lbReferencia.Border = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lbReferencia.Caption = "Mantenimiento Gift Card Corporativo"
        Me.lbReferencia.Glyph = CType(Resources.GetObject("lbReferencia.Glyph"), System.Drawing.Image)
        Me.lbReferencia.Id = 19
        Me.lbReferencia.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbReferencia.ItemAppearance.Normal.Options.UseFont = True
        Me.lbReferencia.Name = "lbReferencia"
        Me.lbReferencia.TextAlignment = System.Drawing.StringAlignment.Far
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
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlTop.Size = New System.Drawing.Size(1029, 36)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 335)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1029, 40)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 36)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 299)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1029, 36)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 299)
        '
        'BarLargeButtonItem1
        '
        Me.BarLargeButtonItem1.Caption = "Borrar (F4)"
        Me.BarLargeButtonItem1.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.BarLargeButtonItem1.Id = 5
        Me.BarLargeButtonItem1.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F4)
        Me.BarLargeButtonItem1.Name = "BarLargeButtonItem1"
        '
        'cbTipoDoc
        '
        Me.cbTipoDoc.AutoHeight = False
        Me.cbTipoDoc.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbTipoDoc.Name = "cbTipoDoc"
        Me.cbTipoDoc.NullText = "[Tipo Doc]"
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
        Me.DigitalBackgroundLayerComponent1.ShapeType = DevExpress.XtraGauges.Core.Model.DigitalBackgroundShapeSetType.DigitalFull
        Me.DigitalBackgroundLayerComponent1.TopLeft = New DevExpress.XtraGauges.Core.Base.PointF2D(20.0!, 0.0!)
        Me.DigitalBackgroundLayerComponent1.ZOrder = 1000
        '
        'AlertControl1
        '
        Me.AlertControl1.LookAndFeel.SkinName = "Black"
        Me.AlertControl1.LookAndFeel.UseDefaultLookAndFeel = False
        '
        'cmdSalir
        '
        Me.cmdSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdSalir.Location = New System.Drawing.Point(-29, 190)
        Me.cmdSalir.Name = "cmdSalir"
        Me.cmdSalir.Size = New System.Drawing.Size(14, 23)
        Me.cmdSalir.TabIndex = 109
        Me.cmdSalir.TabStop = False
        Me.cmdSalir.Text = "cmdSalir"
        '
        'lblGC
        '
        Me.lblGC.Appearance.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGC.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblGC.Location = New System.Drawing.Point(37, 46)
        Me.lblGC.Name = "lblGC"
        Me.lblGC.Size = New System.Drawing.Size(36, 19)
        Me.lblGC.TabIndex = 117
        Me.lblGC.Text = "GC :"
        '
        'lblBeneficiario
        '
        Me.lblBeneficiario.Appearance.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBeneficiario.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblBeneficiario.Location = New System.Drawing.Point(37, 107)
        Me.lblBeneficiario.Name = "lblBeneficiario"
        Me.lblBeneficiario.Size = New System.Drawing.Size(103, 19)
        Me.lblBeneficiario.TabIndex = 5568
        Me.lblBeneficiario.Text = "Beneficiario :"
        '
        'lblImporte
        '
        Me.lblImporte.Appearance.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblImporte.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblImporte.Location = New System.Drawing.Point(37, 135)
        Me.lblImporte.Name = "lblImporte"
        Me.lblImporte.Size = New System.Drawing.Size(71, 19)
        Me.lblImporte.TabIndex = 5576
        Me.lblImporte.Text = "Importe :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl2.Location = New System.Drawing.Point(37, 163)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(141, 19)
        Me.LabelControl2.TabIndex = 5573
        Me.LabelControl2.Text = "Centro de Costo :"
        '
        'txtGC
        '
        Me.txtGC.Location = New System.Drawing.Point(178, 42)
        Me.txtGC.MenuManager = Me.BarManager1
        Me.txtGC.Name = "txtGC"
        Me.txtGC.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtGC.Size = New System.Drawing.Size(511, 22)
        Me.txtGC.TabIndex = 5585
        '
        'txtBeneficiario
        '
        Me.txtBeneficiario.Location = New System.Drawing.Point(178, 101)
        Me.txtBeneficiario.MenuManager = Me.BarManager1
        Me.txtBeneficiario.Name = "txtBeneficiario"
        Me.txtBeneficiario.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtBeneficiario.Size = New System.Drawing.Size(511, 22)
        Me.txtBeneficiario.TabIndex = 5590
        '
        'txtImporte
        '
        Me.txtImporte.Location = New System.Drawing.Point(178, 128)
        Me.txtImporte.MenuManager = Me.BarManager1
        Me.txtImporte.Name = "txtImporte"
        Me.txtImporte.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtImporte.Size = New System.Drawing.Size(232, 22)
        Me.txtImporte.TabIndex = 5591
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 36)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1029, 300)
        Me.XtraTabControl1.TabIndex = 5599
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.LabelControl1)
        Me.XtraTabPage1.Controls.Add(Me.BusCliente)
        Me.XtraTabPage1.Controls.Add(Me.CCostos)
        Me.XtraTabPage1.Controls.Add(Me.lblGC)
        Me.XtraTabPage1.Controls.Add(Me.lblBeneficiario)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl2)
        Me.XtraTabPage1.Controls.Add(Me.txtImporte)
        Me.XtraTabPage1.Controls.Add(Me.lblImporte)
        Me.XtraTabPage1.Controls.Add(Me.txtBeneficiario)
        Me.XtraTabPage1.Controls.Add(Me.txtGC)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1027, 270)
        Me.XtraTabPage1.Text = "Manteniento"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl1.Location = New System.Drawing.Point(37, 77)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(59, 18)
        Me.LabelControl1.TabIndex = 5594
        Me.LabelControl1.Text = "Cliente :"
        '
        'BusCliente
        '
        Me.BusCliente.ActivaLimpiarSinBusqueda = False
        Me.BusCliente.Agregar = False
        Me.BusCliente.CargarTodo = False
        Me.BusCliente.Codigo = Nothing
        Me.BusCliente.Descripcion = Nothing
        Me.BusCliente.Editar = False
        Me.BusCliente.Filtro = Nothing
        Me.BusCliente.Flag_Masivo = False
        Me.BusCliente.Flag_Sede_Central = False
        Me.BusCliente.Fuente = New System.Drawing.Font("Tahoma", 7.8!)
        Me.BusCliente.Location = New System.Drawing.Point(178, 71)
        Me.BusCliente.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BusCliente.Modulo = TelviZo.BusinessEntities.General.eModulo.CuentasXPagar
        Me.BusCliente.Mostrar_Codigo = False
        Me.BusCliente.Name = "BusCliente"
        Me.BusCliente.Siguiente_Control = True
        Me.BusCliente.Size = New System.Drawing.Size(350, 23)
        Me.BusCliente.TabIndex = 5593
        Me.BusCliente.Tabla = Nothing
        Me.BusCliente.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Cliente
        Me.BusCliente.VerRegistro = False
        '
        'CCostos
        '
        Me.CCostos.ActivaLimpiarSinBusqueda = False
        Me.CCostos.Agregar = False
        Me.CCostos.CargarTodo = True
        Me.CCostos.Codigo = Nothing
        Me.CCostos.Descripcion = Nothing
        Me.CCostos.Editar = False
        Me.CCostos.Filtro = Nothing
        Me.CCostos.Flag_Masivo = False
        Me.CCostos.Flag_Sede_Central = False
        Me.CCostos.Fuente = New System.Drawing.Font("Tahoma", 7.8!)
        Me.CCostos.Location = New System.Drawing.Point(178, 163)
        Me.CCostos.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CCostos.Modulo = TelviZo.BusinessEntities.General.eModulo.CuentasXPagar
        Me.CCostos.Mostrar_Codigo = False
        Me.CCostos.Name = "CCostos"
        Me.CCostos.Siguiente_Control = True
        Me.CCostos.Size = New System.Drawing.Size(350, 23)
        Me.CCostos.TabIndex = 5592
        Me.CCostos.Tabla = Nothing
        Me.CCostos.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Centro_Costos
        Me.CCostos.VerRegistro = False
        '
        'DsDistribucion1
        '
        Me.DsDistribucion1.DataSetName = "DSDistribucion"
        Me.DsDistribucion1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GCCorporativo_Edit
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(11.0!, 23.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(1029, 375)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.SkinName = "Metropolis"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "GCCorporativo_Edit"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mantenimiento Agencias"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbTipoDoc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBeneficiario.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImporte.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        CType(Me.DsDistribucion1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BarLargeButtonItem3 As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents btnGrabar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents BarLargeButtonItem1 As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents cbTipoDoc As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemRichTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit
    Friend WithEvents lbReferencia As DevExpress.XtraBars.BarStaticItem
    Private WithEvents DigitalBackgroundLayerComponent1 As DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents cmdSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblGC As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblBeneficiario As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblImporte As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtGC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtImporte As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBeneficiario As DevExpress.XtraEditors.TextEdit
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents UC_Buscador_Nuevo1 As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents DsDistribucion1 As Reportes.Win.DSDistribucion
    Friend WithEvents CCostos As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BusCliente As Mantenimientos.Win.UC_Buscador_Nuevo
End Class
