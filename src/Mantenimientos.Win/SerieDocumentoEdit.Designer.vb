<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SerieDocumentoEdit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SerieDocumentoEdit))
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnComentario = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnGrabar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.lbCaja = New DevExpress.XtraBars.BarStaticItem()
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
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSerie = New DevExpress.XtraEditors.TextEdit()
        Me.seNumerador = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.seItems = New DevExpress.XtraEditors.SpinEdit()
        Me.cboDocumentos = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.cboPlantillas = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.cbCaja = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.chkPredeterminado = New DevExpress.XtraEditors.CheckEdit()
        Me.cboSucursales = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.rgTipoImpresion = New DevExpress.XtraEditors.RadioGroup()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSerie.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seNumerador.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seItems.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbCaja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPredeterminado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgTipoImpresion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.lbCaja, Me.btnSalir, Me.btnGrabar, Me.btnComentario})
        Me.BarManager1.MainMenu = Me.Bar1
        Me.BarManager1.MaxItemId = 51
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
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnComentario), New DevExpress.XtraBars.LinkPersistInfo(Me.btnGrabar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnComentario
        '
        Me.btnComentario.Caption = "Comentario [F6]"
        Me.btnComentario.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnComentario.Id = 50
        Me.btnComentario.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnComentario.ItemAppearance.Normal.Options.UseFont = True
        Me.btnComentario.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F6)
        Me.btnComentario.LargeGlyph = CType(resources.GetObject("btnComentario.LargeGlyph"), System.Drawing.Image)
        Me.btnComentario.Name = "btnComentario"
        '
        'btnGrabar
        '
        Me.btnGrabar.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Left
        Me.btnGrabar.Caption = "Grabar [F5]"
        Me.btnGrabar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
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
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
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
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.lbCaja, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.MultiLine = True
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Custom 3"
        '
        'lbCaja
        '
        Me.lbCaja.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Left
        Me.lbCaja.Border = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lbCaja.Caption = "Serie de Documento"
        Me.lbCaja.Glyph = CType(resources.GetObject("lbCaja.Glyph"), System.Drawing.Image)
        Me.lbCaja.Id = 19
        Me.lbCaja.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbCaja.ItemAppearance.Normal.Options.UseFont = True
        Me.lbCaja.Name = "lbCaja"
        Me.lbCaja.TextAlignment = System.Drawing.StringAlignment.[Far]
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
        Me.barDockControlTop.Size = New System.Drawing.Size(462, 30)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 208)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlBottom.Size = New System.Drawing.Size(462, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 30)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 178)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(462, 30)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 178)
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
        Me.cmdSalir.Location = New System.Drawing.Point(-136, 249)
        Me.cmdSalir.Name = "cmdSalir"
        Me.cmdSalir.Size = New System.Drawing.Size(75, 23)
        Me.cmdSalir.TabIndex = 94
        Me.cmdSalir.TabStop = False
        Me.cmdSalir.Text = "cmdSalir"
        '
        'AlertControl1
        '
        Me.AlertControl1.LookAndFeel.SkinName = "Black"
        Me.AlertControl1.LookAndFeel.UseDefaultLookAndFeel = False
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Location = New System.Drawing.Point(72, 102)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(38, 16)
        Me.LabelControl2.TabIndex = 116
        Me.LabelControl2.Text = "Serie :"
        '
        'txtSerie
        '
        Me.txtSerie.EditValue = ""
        Me.txtSerie.EnterMoveNextControl = True
        Me.txtSerie.Location = New System.Drawing.Point(113, 99)
        Me.txtSerie.Name = "txtSerie"
        Me.txtSerie.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSerie.Properties.Appearance.Options.UseFont = True
        Me.txtSerie.Properties.Appearance.Options.UseTextOptions = True
        Me.txtSerie.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtSerie.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSerie.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtSerie.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtSerie.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtSerie.Properties.LookAndFeel.SkinName = "Black"
        Me.txtSerie.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtSerie.Properties.MaxLength = 3
        Me.txtSerie.Size = New System.Drawing.Size(44, 22)
        Me.txtSerie.TabIndex = 1
        '
        'seNumerador
        '
        Me.seNumerador.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seNumerador.EnterMoveNextControl = True
        Me.seNumerador.Location = New System.Drawing.Point(229, 99)
        Me.seNumerador.MenuManager = Me.BarManager1
        Me.seNumerador.Name = "seNumerador"
        Me.seNumerador.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.seNumerador.Properties.Appearance.Options.UseFont = True
        Me.seNumerador.Properties.Appearance.Options.UseTextOptions = True
        Me.seNumerador.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.seNumerador.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.seNumerador.Properties.DisplayFormat.FormatString = "f0"
        Me.seNumerador.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.seNumerador.Properties.EditFormat.FormatString = "f0"
        Me.seNumerador.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.seNumerador.Properties.Mask.EditMask = "f0"
        Me.seNumerador.Size = New System.Drawing.Size(66, 22)
        Me.seNumerador.TabIndex = 2
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Location = New System.Drawing.Point(164, 102)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(63, 16)
        Me.LabelControl3.TabIndex = 158
        Me.LabelControl3.Text = "Nº Actual :"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(303, 102)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(58, 16)
        Me.LabelControl1.TabIndex = 165
        Me.LabelControl1.Text = "Nº Items :"
        '
        'seItems
        '
        Me.seItems.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seItems.EnterMoveNextControl = True
        Me.seItems.Location = New System.Drawing.Point(365, 99)
        Me.seItems.MenuManager = Me.BarManager1
        Me.seItems.Name = "seItems"
        Me.seItems.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.seItems.Properties.Appearance.Options.UseFont = True
        Me.seItems.Properties.Appearance.Options.UseTextOptions = True
        Me.seItems.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.seItems.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.seItems.Properties.DisplayFormat.FormatString = "f0"
        Me.seItems.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.seItems.Properties.EditFormat.FormatString = "f0"
        Me.seItems.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.seItems.Properties.Mask.EditMask = "f0"
        Me.seItems.Properties.MaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seItems.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seItems.Size = New System.Drawing.Size(49, 22)
        Me.seItems.TabIndex = 3
        '
        'cboDocumentos
        '
        Me.cboDocumentos.ActivaLimpiarSinBusqueda = False
        Me.cboDocumentos.Agregar = False
        Me.cboDocumentos.CargarTodo = True
        Me.cboDocumentos.Codigo = Nothing
        Me.cboDocumentos.Descripcion = Nothing
        Me.cboDocumentos.Editar = False
        Me.cboDocumentos.Filtro = Nothing
        Me.cboDocumentos.Flag_Masivo = False
        Me.cboDocumentos.Flag_Sede_Central = False
        Me.cboDocumentos.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboDocumentos.Location = New System.Drawing.Point(114, 70)
        Me.cboDocumentos.Modulo = TelviZo.BusinessEntities.General.eModulo.Cobranzas
        Me.cboDocumentos.Mostrar_Codigo = False
        Me.cboDocumentos.Name = "cboDocumentos"
        Me.cboDocumentos.Siguiente_Control = True
        Me.cboDocumentos.Size = New System.Drawing.Size(300, 23)
        Me.cboDocumentos.TabIndex = 0
        Me.cboDocumentos.Tabla = Nothing
        Me.cboDocumentos.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.TipoDocumentoSerie
        Me.cboDocumentos.VerRegistro = False
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl4.Location = New System.Drawing.Point(29, 72)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(81, 16)
        Me.LabelControl4.TabIndex = 167
        Me.LabelControl4.Text = "Documentos :"
        '
        'cboPlantillas
        '
        Me.cboPlantillas.ActivaLimpiarSinBusqueda = False
        Me.cboPlantillas.Agregar = False
        Me.cboPlantillas.CargarTodo = True
        Me.cboPlantillas.Codigo = Nothing
        Me.cboPlantillas.Descripcion = Nothing
        Me.cboPlantillas.Editar = False
        Me.cboPlantillas.Filtro = Nothing
        Me.cboPlantillas.Flag_Masivo = False
        Me.cboPlantillas.Flag_Sede_Central = False
        Me.cboPlantillas.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboPlantillas.Location = New System.Drawing.Point(113, 41)
        Me.cboPlantillas.Modulo = TelviZo.BusinessEntities.General.eModulo.Cobranzas
        Me.cboPlantillas.Mostrar_Codigo = False
        Me.cboPlantillas.Name = "cboPlantillas"
        Me.cboPlantillas.Siguiente_Control = True
        Me.cboPlantillas.Size = New System.Drawing.Size(300, 23)
        Me.cboPlantillas.TabIndex = 0
        Me.cboPlantillas.Tabla = Nothing
        Me.cboPlantillas.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.TipoPlantillaSerieDocumento
        Me.cboPlantillas.VerRegistro = False
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl5.Location = New System.Drawing.Point(56, 44)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(54, 16)
        Me.LabelControl5.TabIndex = 169
        Me.LabelControl5.Text = "Plantilla :"
        '
        'cbCaja
        '
        Me.cbCaja.Location = New System.Drawing.Point(114, 154)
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
        Me.cbCaja.Properties.NullText = " [ Todas las Cajas ]"
        Me.cbCaja.Properties.ShowFooter = False
        Me.cbCaja.Properties.ShowHeader = False
        Me.cbCaja.Properties.ValueMember = "indice"
        Me.cbCaja.Size = New System.Drawing.Size(300, 22)
        Me.cbCaja.TabIndex = 5
        '
        'LabelControl6
        '
        Me.LabelControl6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Location = New System.Drawing.Point(78, 157)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(32, 15)
        Me.LabelControl6.TabIndex = 174
        Me.LabelControl6.Text = "Caja :"
        '
        'chkPredeterminado
        '
        Me.chkPredeterminado.EditValue = "N"
        Me.chkPredeterminado.Location = New System.Drawing.Point(300, 180)
        Me.chkPredeterminado.MenuManager = Me.BarManager1
        Me.chkPredeterminado.Name = "chkPredeterminado"
        Me.chkPredeterminado.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.chkPredeterminado.Properties.Appearance.Options.UseFont = True
        Me.chkPredeterminado.Properties.Caption = "Predeterminado"
        Me.chkPredeterminado.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkPredeterminado.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chkPredeterminado.Properties.Tag = ""
        Me.chkPredeterminado.Properties.ValueChecked = "S"
        Me.chkPredeterminado.Properties.ValueGrayed = "N"
        Me.chkPredeterminado.Properties.ValueUnchecked = "N"
        Me.chkPredeterminado.Size = New System.Drawing.Size(122, 22)
        Me.chkPredeterminado.TabIndex = 7
        '
        'cboSucursales
        '
        Me.cboSucursales.ActivaLimpiarSinBusqueda = False
        Me.cboSucursales.Agregar = False
        Me.cboSucursales.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cboSucursales.Appearance.Options.UseFont = True
        Me.cboSucursales.CargarTodo = True
        Me.cboSucursales.Codigo = Nothing
        Me.cboSucursales.Descripcion = Nothing
        Me.cboSucursales.Editar = False
        Me.cboSucursales.Filtro = Nothing
        Me.cboSucursales.Flag_Masivo = False
        Me.cboSucursales.Flag_Sede_Central = False
        Me.cboSucursales.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboSucursales.Location = New System.Drawing.Point(114, 127)
        Me.cboSucursales.Modulo = TelviZo.BusinessEntities.General.eModulo.Cobranzas
        Me.cboSucursales.Mostrar_Codigo = False
        Me.cboSucursales.Name = "cboSucursales"
        Me.cboSucursales.Siguiente_Control = True
        Me.cboSucursales.Size = New System.Drawing.Size(300, 22)
        Me.cboSucursales.TabIndex = 4
        Me.cboSucursales.Tabla = Nothing
        Me.cboSucursales.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.ComboSucursal
        Me.cboSucursales.VerRegistro = False
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Location = New System.Drawing.Point(51, 130)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(59, 16)
        Me.LabelControl7.TabIndex = 182
        Me.LabelControl7.Text = "Sucursal :"
        '
        'rgTipoImpresion
        '
        Me.rgTipoImpresion.Enabled = False
        Me.rgTipoImpresion.Location = New System.Drawing.Point(112, 179)
        Me.rgTipoImpresion.Margin = New System.Windows.Forms.Padding(0)
        Me.rgTipoImpresion.MenuManager = Me.BarManager1
        Me.rgTipoImpresion.Name = "rgTipoImpresion"
        Me.rgTipoImpresion.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgTipoImpresion.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.rgTipoImpresion.Properties.Appearance.Options.UseBackColor = True
        Me.rgTipoImpresion.Properties.Appearance.Options.UseFont = True
        Me.rgTipoImpresion.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgTipoImpresion.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("T", "Ticket"), New DevExpress.XtraEditors.Controls.RadioGroupItem("P", "Pre-Impreso")})
        Me.rgTipoImpresion.Size = New System.Drawing.Size(185, 25)
        Me.rgTipoImpresion.TabIndex = 6
        '
        'SerieDocumentoEdit
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdSalir
        Me.ClientSize = New System.Drawing.Size(462, 242)
        Me.Controls.Add(Me.rgTipoImpresion)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.cboSucursales)
        Me.Controls.Add(Me.chkPredeterminado)
        Me.Controls.Add(Me.cbCaja)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.cboPlantillas)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.cboDocumentos)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.seItems)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.seNumerador)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.txtSerie)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.LookAndFeel.SkinName = "Black"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SerieDocumentoEdit"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Serie de Documento"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSerie.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seNumerador.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seItems.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbCaja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPredeterminado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgTipoImpresion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents RepositoryItemRichTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit
    Friend WithEvents lbCaja As DevExpress.XtraBars.BarStaticItem
    Private WithEvents DigitalBackgroundLayerComponent1 As DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents cmdSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnGrabar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSerie As DevExpress.XtraEditors.TextEdit
    Friend WithEvents seNumerador As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnComentario As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents cboPlantillas As UC_Buscador_Nuevo
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboDocumentos As UC_Buscador_Nuevo
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seItems As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkPredeterminado As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cbCaja As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboSucursales As UC_Buscador_Nuevo
    Friend WithEvents rgTipoImpresion As DevExpress.XtraEditors.RadioGroup
End Class
