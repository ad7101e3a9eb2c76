<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DocumentosEdit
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
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCodTributario = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtComentario = New DevExpress.XtraEditors.MemoEdit()
        Me.chkRequiereSerie = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.rgDebeHaber = New DevExpress.XtraEditors.RadioGroup()
        Me.txtAbreviado = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.chkRequerimiento = New DevExpress.XtraEditors.CheckEdit()
        Me.chkOrdenCompra = New DevExpress.XtraEditors.CheckEdit()
        Me.chkPagoAdelantado = New DevExpress.XtraEditors.CheckEdit()
        Me.chkTicket = New DevExpress.XtraEditors.CheckEdit()
        Me.chkCotizacion = New DevExpress.XtraEditors.CheckEdit()
        Me.chkOrdenServicio = New DevExpress.XtraEditors.CheckEdit()
        Me.txtDocumento = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.chkDocNotaDebito = New DevExpress.XtraEditors.CheckEdit()
        Me.chkComprobantePercepcion = New DevExpress.XtraEditors.CheckEdit()
        Me.chkComprobanteRetencion = New DevExpress.XtraEditors.CheckEdit()
        Me.chkDocNotaCredito = New DevExpress.XtraEditors.CheckEdit()
        Me.chkDocGastos = New DevExpress.XtraEditors.CheckEdit()
        Me.chkReciboHonorarios = New DevExpress.XtraEditors.CheckEdit()
        Me.chkRegistroCompras = New DevExpress.XtraEditors.CheckEdit()
        Me.chkRegistroVentas = New DevExpress.XtraEditors.CheckEdit()
        Me.chkDocAlmacen = New DevExpress.XtraEditors.CheckEdit()
        Me.chkDocCredito = New DevExpress.XtraEditors.CheckEdit()
        Me.chkActivo = New DevExpress.XtraEditors.CheckEdit()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.btnEditar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAnular = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAgregar = New DevExpress.XtraEditors.SimpleButton()
        Me.gcMotivos = New DevExpress.XtraGrid.GridControl()
        Me.gvMotivos = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkEstado = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkPredeterminado = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.chkFacturaElectronica = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.txtCodTributario.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComentario.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkRequiereSerie.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgDebeHaber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAbreviado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.chkRequerimiento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOrdenCompra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPagoAdelantado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTicket.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCotizacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOrdenServicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDocumento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.chkDocNotaDebito.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkComprobantePercepcion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkComprobanteRetencion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDocNotaCredito.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDocGastos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkReciboHonorarios.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkRegistroCompras.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkRegistroVentas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDocAlmacen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDocCredito.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkActivo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.gcMotivos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvMotivos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEstado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPredeterminado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFacturaElectronica.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Bar3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.Bar3.Appearance.Options.UseFont = True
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
        Me.btnGuardar.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.btnGuardar.Appearance.Options.UseFont = True
        Me.btnGuardar.Caption = "Guardar"
        Me.btnGuardar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnGuardar.Id = 2
        Me.btnGuardar.LargeGlyph = My.Resources.Resources.accept1
        Me.btnGuardar.Name = "btnGuardar"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnSalir.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.btnSalir.Appearance.Options.UseFont = True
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
        Me.BarStaticItem1.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.BarStaticItem1.Appearance.Options.UseFont = True
        Me.BarStaticItem1.Caption = "Documentos"
        Me.BarStaticItem1.Glyph = My.Resources.Resources.green_button
        Me.BarStaticItem1.Id = 4
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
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
        Me.barDockControlTop.Size = New System.Drawing.Size(895, 28)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 322)
        Me.barDockControlBottom.Size = New System.Drawing.Size(895, 33)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 28)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 294)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(895, 28)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 294)
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 28)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(895, 294)
        Me.LayoutControl1.TabIndex = 196
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(895, 294)
        Me.LayoutControlGroup1.Text = "LayoutControlGroup1"
        Me.LayoutControlGroup1.TextVisible = False
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.Header.Options.UseTextOptions = True
        Me.XtraTabControl1.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 28)
        Me.XtraTabControl1.LookAndFeel.SkinName = "Black"
        Me.XtraTabControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(895, 294)
        Me.XtraTabControl1.TabIndex = 197
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.chkFacturaElectronica)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl5)
        Me.XtraTabPage1.Controls.Add(Me.txtCodTributario)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl4)
        Me.XtraTabPage1.Controls.Add(Me.txtComentario)
        Me.XtraTabPage1.Controls.Add(Me.chkRequiereSerie)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl3)
        Me.XtraTabPage1.Controls.Add(Me.rgDebeHaber)
        Me.XtraTabPage1.Controls.Add(Me.txtAbreviado)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl2)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl2)
        Me.XtraTabPage1.Controls.Add(Me.txtDocumento)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl1)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl1)
        Me.XtraTabPage1.Controls.Add(Me.chkActivo)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(889, 268)
        Me.XtraTabPage1.Text = "GENERAL"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Location = New System.Drawing.Point(12, 68)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(92, 16)
        Me.LabelControl5.TabIndex = 205
        Me.LabelControl5.Text = "Cod. Tributario :"
        '
        'txtCodTributario
        '
        Me.txtCodTributario.EditValue = ""
        Me.txtCodTributario.EnterMoveNextControl = True
        Me.txtCodTributario.Location = New System.Drawing.Point(106, 65)
        Me.txtCodTributario.Name = "txtCodTributario"
        Me.txtCodTributario.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodTributario.Properties.Appearance.Options.UseFont = True
        Me.txtCodTributario.Properties.Appearance.Options.UseTextOptions = True
        Me.txtCodTributario.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtCodTributario.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodTributario.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtCodTributario.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtCodTributario.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtCodTributario.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCodTributario.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtCodTributario.Properties.MaxLength = 10
        Me.txtCodTributario.Size = New System.Drawing.Size(80, 22)
        Me.txtCodTributario.TabIndex = 195
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl4.Location = New System.Drawing.Point(33, 118)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(71, 14)
        Me.LabelControl4.TabIndex = 204
        Me.LabelControl4.Text = "Domentario :"
        '
        'txtComentario
        '
        Me.txtComentario.Location = New System.Drawing.Point(108, 116)
        Me.txtComentario.MenuManager = Me.BarManager1
        Me.txtComentario.Name = "txtComentario"
        Me.txtComentario.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtComentario.Size = New System.Drawing.Size(300, 96)
        Me.txtComentario.TabIndex = 197
        '
        'chkRequiereSerie
        '
        Me.chkRequiereSerie.EditValue = "N"
        Me.chkRequiereSerie.Location = New System.Drawing.Point(256, 37)
        Me.chkRequiereSerie.MenuManager = Me.BarManager1
        Me.chkRequiereSerie.Name = "chkRequiereSerie"
        Me.chkRequiereSerie.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkRequiereSerie.Properties.Appearance.Options.UseFont = True
        Me.chkRequiereSerie.Properties.Caption = "Requiere Serie/Numeración"
        Me.chkRequiereSerie.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.chkRequiereSerie.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chkRequiereSerie.Properties.ValueChecked = "S"
        Me.chkRequiereSerie.Properties.ValueGrayed = "S"
        Me.chkRequiereSerie.Properties.ValueUnchecked = "N"
        Me.chkRequiereSerie.Size = New System.Drawing.Size(175, 22)
        Me.chkRequiereSerie.TabIndex = 194
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl3.Location = New System.Drawing.Point(32, 93)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(74, 14)
        Me.LabelControl3.TabIndex = 203
        Me.LabelControl3.Text = "Debe/Haber :"
        '
        'rgDebeHaber
        '
        Me.rgDebeHaber.EditValue = "D"
        Me.rgDebeHaber.Location = New System.Drawing.Point(106, 87)
        Me.rgDebeHaber.MenuManager = Me.BarManager1
        Me.rgDebeHaber.Name = "rgDebeHaber"
        Me.rgDebeHaber.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgDebeHaber.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.rgDebeHaber.Properties.Appearance.Options.UseBackColor = True
        Me.rgDebeHaber.Properties.Appearance.Options.UseFont = True
        Me.rgDebeHaber.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgDebeHaber.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("D", "Debe"), New DevExpress.XtraEditors.Controls.RadioGroupItem("H", "Haber")})
        Me.rgDebeHaber.Size = New System.Drawing.Size(220, 30)
        Me.rgDebeHaber.TabIndex = 196
        '
        'txtAbreviado
        '
        Me.txtAbreviado.Location = New System.Drawing.Point(106, 39)
        Me.txtAbreviado.MenuManager = Me.BarManager1
        Me.txtAbreviado.Name = "txtAbreviado"
        Me.txtAbreviado.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAbreviado.Size = New System.Drawing.Size(144, 20)
        Me.txtAbreviado.TabIndex = 193
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl2.Location = New System.Drawing.Point(41, 41)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(62, 14)
        Me.LabelControl2.TabIndex = 202
        Me.LabelControl2.Text = "Abreviado :"
        '
        'GroupControl2
        '
        Me.GroupControl2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.GroupControl2.Appearance.Options.UseBackColor = True
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.Controls.Add(Me.chkRequerimiento)
        Me.GroupControl2.Controls.Add(Me.chkOrdenCompra)
        Me.GroupControl2.Controls.Add(Me.chkPagoAdelantado)
        Me.GroupControl2.Controls.Add(Me.chkTicket)
        Me.GroupControl2.Controls.Add(Me.chkCotizacion)
        Me.GroupControl2.Controls.Add(Me.chkOrdenServicio)
        Me.GroupControl2.Location = New System.Drawing.Point(666, 11)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(210, 218)
        Me.GroupControl2.TabIndex = 201
        Me.GroupControl2.Text = "Documentos del Sistema"
        '
        'chkRequerimiento
        '
        Me.chkRequerimiento.EditValue = "N"
        Me.chkRequerimiento.Location = New System.Drawing.Point(17, 118)
        Me.chkRequerimiento.MenuManager = Me.BarManager1
        Me.chkRequerimiento.Name = "chkRequerimiento"
        Me.chkRequerimiento.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkRequerimiento.Properties.Appearance.Options.UseFont = True
        Me.chkRequerimiento.Properties.Caption = "Requerimiento"
        Me.chkRequerimiento.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.chkRequerimiento.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chkRequerimiento.Properties.ValueChecked = "S"
        Me.chkRequerimiento.Properties.ValueGrayed = "S"
        Me.chkRequerimiento.Properties.ValueUnchecked = "N"
        Me.chkRequerimiento.Size = New System.Drawing.Size(175, 22)
        Me.chkRequerimiento.TabIndex = 20
        '
        'chkOrdenCompra
        '
        Me.chkOrdenCompra.EditValue = "N"
        Me.chkOrdenCompra.Location = New System.Drawing.Point(17, 31)
        Me.chkOrdenCompra.MenuManager = Me.BarManager1
        Me.chkOrdenCompra.Name = "chkOrdenCompra"
        Me.chkOrdenCompra.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkOrdenCompra.Properties.Appearance.Options.UseFont = True
        Me.chkOrdenCompra.Properties.Caption = "Orden de Compra"
        Me.chkOrdenCompra.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.chkOrdenCompra.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chkOrdenCompra.Properties.ValueChecked = "S"
        Me.chkOrdenCompra.Properties.ValueGrayed = "S"
        Me.chkOrdenCompra.Properties.ValueUnchecked = "N"
        Me.chkOrdenCompra.Size = New System.Drawing.Size(175, 22)
        Me.chkOrdenCompra.TabIndex = 15
        '
        'chkPagoAdelantado
        '
        Me.chkPagoAdelantado.EditValue = "N"
        Me.chkPagoAdelantado.Location = New System.Drawing.Point(17, 100)
        Me.chkPagoAdelantado.MenuManager = Me.BarManager1
        Me.chkPagoAdelantado.Name = "chkPagoAdelantado"
        Me.chkPagoAdelantado.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkPagoAdelantado.Properties.Appearance.Options.UseFont = True
        Me.chkPagoAdelantado.Properties.Caption = "Pago Adelantado"
        Me.chkPagoAdelantado.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.chkPagoAdelantado.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chkPagoAdelantado.Properties.ValueChecked = "S"
        Me.chkPagoAdelantado.Properties.ValueGrayed = "S"
        Me.chkPagoAdelantado.Properties.ValueUnchecked = "N"
        Me.chkPagoAdelantado.Size = New System.Drawing.Size(175, 22)
        Me.chkPagoAdelantado.TabIndex = 19
        '
        'chkTicket
        '
        Me.chkTicket.EditValue = "N"
        Me.chkTicket.Location = New System.Drawing.Point(17, 82)
        Me.chkTicket.MenuManager = Me.BarManager1
        Me.chkTicket.Name = "chkTicket"
        Me.chkTicket.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkTicket.Properties.Appearance.Options.UseFont = True
        Me.chkTicket.Properties.Caption = "Ticket Punto de Venta"
        Me.chkTicket.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.chkTicket.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chkTicket.Properties.ValueChecked = "S"
        Me.chkTicket.Properties.ValueGrayed = "S"
        Me.chkTicket.Properties.ValueUnchecked = "N"
        Me.chkTicket.Size = New System.Drawing.Size(175, 22)
        Me.chkTicket.TabIndex = 18
        '
        'chkCotizacion
        '
        Me.chkCotizacion.EditValue = "N"
        Me.chkCotizacion.Location = New System.Drawing.Point(17, 65)
        Me.chkCotizacion.MenuManager = Me.BarManager1
        Me.chkCotizacion.Name = "chkCotizacion"
        Me.chkCotizacion.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkCotizacion.Properties.Appearance.Options.UseFont = True
        Me.chkCotizacion.Properties.Caption = "Cotización"
        Me.chkCotizacion.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.chkCotizacion.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chkCotizacion.Properties.ValueChecked = "S"
        Me.chkCotizacion.Properties.ValueGrayed = "S"
        Me.chkCotizacion.Properties.ValueUnchecked = "N"
        Me.chkCotizacion.Size = New System.Drawing.Size(175, 22)
        Me.chkCotizacion.TabIndex = 17
        '
        'chkOrdenServicio
        '
        Me.chkOrdenServicio.EditValue = "N"
        Me.chkOrdenServicio.Location = New System.Drawing.Point(17, 48)
        Me.chkOrdenServicio.MenuManager = Me.BarManager1
        Me.chkOrdenServicio.Name = "chkOrdenServicio"
        Me.chkOrdenServicio.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkOrdenServicio.Properties.Appearance.Options.UseFont = True
        Me.chkOrdenServicio.Properties.Caption = "Orden de Servicio"
        Me.chkOrdenServicio.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.chkOrdenServicio.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chkOrdenServicio.Properties.ValueChecked = "S"
        Me.chkOrdenServicio.Properties.ValueGrayed = "S"
        Me.chkOrdenServicio.Properties.ValueUnchecked = "N"
        Me.chkOrdenServicio.Size = New System.Drawing.Size(175, 22)
        Me.chkOrdenServicio.TabIndex = 16
        '
        'txtDocumento
        '
        Me.txtDocumento.Location = New System.Drawing.Point(106, 14)
        Me.txtDocumento.MenuManager = Me.BarManager1
        Me.txtDocumento.Name = "txtDocumento"
        Me.txtDocumento.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDocumento.Size = New System.Drawing.Size(300, 20)
        Me.txtDocumento.TabIndex = 192
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl1.Location = New System.Drawing.Point(34, 17)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(72, 14)
        Me.LabelControl1.TabIndex = 199
        Me.LabelControl1.Text = "Documento :"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.chkDocNotaDebito)
        Me.GroupControl1.Controls.Add(Me.chkComprobantePercepcion)
        Me.GroupControl1.Controls.Add(Me.chkComprobanteRetencion)
        Me.GroupControl1.Controls.Add(Me.chkDocNotaCredito)
        Me.GroupControl1.Controls.Add(Me.chkDocGastos)
        Me.GroupControl1.Controls.Add(Me.chkReciboHonorarios)
        Me.GroupControl1.Controls.Add(Me.chkRegistroCompras)
        Me.GroupControl1.Controls.Add(Me.chkRegistroVentas)
        Me.GroupControl1.Controls.Add(Me.chkDocAlmacen)
        Me.GroupControl1.Controls.Add(Me.chkDocCredito)
        Me.GroupControl1.Location = New System.Drawing.Point(431, 11)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(229, 218)
        Me.GroupControl1.TabIndex = 200
        Me.GroupControl1.Text = "Definiciones"
        '
        'chkDocNotaDebito
        '
        Me.chkDocNotaDebito.EditValue = "N"
        Me.chkDocNotaDebito.Location = New System.Drawing.Point(17, 191)
        Me.chkDocNotaDebito.MenuManager = Me.BarManager1
        Me.chkDocNotaDebito.Name = "chkDocNotaDebito"
        Me.chkDocNotaDebito.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkDocNotaDebito.Properties.Appearance.Options.UseFont = True
        Me.chkDocNotaDebito.Properties.Caption = "Documento Nota de Debito"
        Me.chkDocNotaDebito.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.chkDocNotaDebito.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chkDocNotaDebito.Properties.ValueChecked = "S"
        Me.chkDocNotaDebito.Properties.ValueGrayed = "S"
        Me.chkDocNotaDebito.Properties.ValueUnchecked = "N"
        Me.chkDocNotaDebito.Size = New System.Drawing.Size(195, 22)
        Me.chkDocNotaDebito.TabIndex = 15
        '
        'chkComprobantePercepcion
        '
        Me.chkComprobantePercepcion.EditValue = "N"
        Me.chkComprobantePercepcion.Location = New System.Drawing.Point(17, 154)
        Me.chkComprobantePercepcion.MenuManager = Me.BarManager1
        Me.chkComprobantePercepcion.Name = "chkComprobantePercepcion"
        Me.chkComprobantePercepcion.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkComprobantePercepcion.Properties.Appearance.Options.UseFont = True
        Me.chkComprobantePercepcion.Properties.Caption = "Comprobante de Percepción"
        Me.chkComprobantePercepcion.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.chkComprobantePercepcion.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chkComprobantePercepcion.Properties.ValueChecked = "S"
        Me.chkComprobantePercepcion.Properties.ValueGrayed = "S"
        Me.chkComprobantePercepcion.Properties.ValueUnchecked = "N"
        Me.chkComprobantePercepcion.Size = New System.Drawing.Size(195, 22)
        Me.chkComprobantePercepcion.TabIndex = 13
        '
        'chkComprobanteRetencion
        '
        Me.chkComprobanteRetencion.EditValue = "N"
        Me.chkComprobanteRetencion.Location = New System.Drawing.Point(17, 172)
        Me.chkComprobanteRetencion.MenuManager = Me.BarManager1
        Me.chkComprobanteRetencion.Name = "chkComprobanteRetencion"
        Me.chkComprobanteRetencion.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkComprobanteRetencion.Properties.Appearance.Options.UseFont = True
        Me.chkComprobanteRetencion.Properties.Caption = "Comprobante de Retención"
        Me.chkComprobanteRetencion.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.chkComprobanteRetencion.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chkComprobanteRetencion.Properties.ValueChecked = "S"
        Me.chkComprobanteRetencion.Properties.ValueGrayed = "S"
        Me.chkComprobanteRetencion.Properties.ValueUnchecked = "N"
        Me.chkComprobanteRetencion.Size = New System.Drawing.Size(175, 22)
        Me.chkComprobanteRetencion.TabIndex = 14
        '
        'chkDocNotaCredito
        '
        Me.chkDocNotaCredito.EditValue = "N"
        Me.chkDocNotaCredito.Location = New System.Drawing.Point(17, 100)
        Me.chkDocNotaCredito.MenuManager = Me.BarManager1
        Me.chkDocNotaCredito.Name = "chkDocNotaCredito"
        Me.chkDocNotaCredito.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkDocNotaCredito.Properties.Appearance.Options.UseFont = True
        Me.chkDocNotaCredito.Properties.Caption = "Documento Nota de Credito"
        Me.chkDocNotaCredito.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.chkDocNotaCredito.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chkDocNotaCredito.Properties.ValueChecked = "S"
        Me.chkDocNotaCredito.Properties.ValueGrayed = "S"
        Me.chkDocNotaCredito.Properties.ValueUnchecked = "N"
        Me.chkDocNotaCredito.Size = New System.Drawing.Size(175, 22)
        Me.chkDocNotaCredito.TabIndex = 10
        '
        'chkDocGastos
        '
        Me.chkDocGastos.EditValue = "N"
        Me.chkDocGastos.Location = New System.Drawing.Point(17, 118)
        Me.chkDocGastos.MenuManager = Me.BarManager1
        Me.chkDocGastos.Name = "chkDocGastos"
        Me.chkDocGastos.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkDocGastos.Properties.Appearance.Options.UseFont = True
        Me.chkDocGastos.Properties.Caption = "Documento de Gastos"
        Me.chkDocGastos.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.chkDocGastos.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chkDocGastos.Properties.ValueChecked = "S"
        Me.chkDocGastos.Properties.ValueGrayed = "S"
        Me.chkDocGastos.Properties.ValueUnchecked = "N"
        Me.chkDocGastos.Size = New System.Drawing.Size(175, 22)
        Me.chkDocGastos.TabIndex = 11
        '
        'chkReciboHonorarios
        '
        Me.chkReciboHonorarios.EditValue = "N"
        Me.chkReciboHonorarios.Location = New System.Drawing.Point(17, 136)
        Me.chkReciboHonorarios.MenuManager = Me.BarManager1
        Me.chkReciboHonorarios.Name = "chkReciboHonorarios"
        Me.chkReciboHonorarios.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkReciboHonorarios.Properties.Appearance.Options.UseFont = True
        Me.chkReciboHonorarios.Properties.Caption = "Recibo de Honorarios"
        Me.chkReciboHonorarios.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.chkReciboHonorarios.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chkReciboHonorarios.Properties.ValueChecked = "S"
        Me.chkReciboHonorarios.Properties.ValueGrayed = "S"
        Me.chkReciboHonorarios.Properties.ValueUnchecked = "N"
        Me.chkReciboHonorarios.Size = New System.Drawing.Size(175, 22)
        Me.chkReciboHonorarios.TabIndex = 12
        '
        'chkRegistroCompras
        '
        Me.chkRegistroCompras.EditValue = "N"
        Me.chkRegistroCompras.Location = New System.Drawing.Point(17, 82)
        Me.chkRegistroCompras.MenuManager = Me.BarManager1
        Me.chkRegistroCompras.Name = "chkRegistroCompras"
        Me.chkRegistroCompras.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkRegistroCompras.Properties.Appearance.Options.UseFont = True
        Me.chkRegistroCompras.Properties.Caption = "Registro de Compras"
        Me.chkRegistroCompras.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.chkRegistroCompras.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chkRegistroCompras.Properties.ValueChecked = "S"
        Me.chkRegistroCompras.Properties.ValueGrayed = "S"
        Me.chkRegistroCompras.Properties.ValueUnchecked = "N"
        Me.chkRegistroCompras.Size = New System.Drawing.Size(175, 22)
        Me.chkRegistroCompras.TabIndex = 9
        '
        'chkRegistroVentas
        '
        Me.chkRegistroVentas.EditValue = "N"
        Me.chkRegistroVentas.Location = New System.Drawing.Point(17, 64)
        Me.chkRegistroVentas.MenuManager = Me.BarManager1
        Me.chkRegistroVentas.Name = "chkRegistroVentas"
        Me.chkRegistroVentas.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkRegistroVentas.Properties.Appearance.Options.UseFont = True
        Me.chkRegistroVentas.Properties.Caption = "Registro de Ventas"
        Me.chkRegistroVentas.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.chkRegistroVentas.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chkRegistroVentas.Properties.ValueChecked = "S"
        Me.chkRegistroVentas.Properties.ValueGrayed = "S"
        Me.chkRegistroVentas.Properties.ValueUnchecked = "N"
        Me.chkRegistroVentas.Size = New System.Drawing.Size(175, 22)
        Me.chkRegistroVentas.TabIndex = 8
        '
        'chkDocAlmacen
        '
        Me.chkDocAlmacen.EditValue = "N"
        Me.chkDocAlmacen.Location = New System.Drawing.Point(17, 46)
        Me.chkDocAlmacen.MenuManager = Me.BarManager1
        Me.chkDocAlmacen.Name = "chkDocAlmacen"
        Me.chkDocAlmacen.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkDocAlmacen.Properties.Appearance.Options.UseFont = True
        Me.chkDocAlmacen.Properties.Caption = "Documento de Almacén"
        Me.chkDocAlmacen.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.chkDocAlmacen.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chkDocAlmacen.Properties.ValueChecked = "S"
        Me.chkDocAlmacen.Properties.ValueGrayed = "S"
        Me.chkDocAlmacen.Properties.ValueUnchecked = "N"
        Me.chkDocAlmacen.Size = New System.Drawing.Size(175, 22)
        Me.chkDocAlmacen.TabIndex = 7
        '
        'chkDocCredito
        '
        Me.chkDocCredito.EditValue = "N"
        Me.chkDocCredito.Location = New System.Drawing.Point(17, 28)
        Me.chkDocCredito.MenuManager = Me.BarManager1
        Me.chkDocCredito.Name = "chkDocCredito"
        Me.chkDocCredito.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkDocCredito.Properties.Appearance.Options.UseFont = True
        Me.chkDocCredito.Properties.Caption = "Documento de Credito"
        Me.chkDocCredito.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.chkDocCredito.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chkDocCredito.Properties.ValueChecked = "S"
        Me.chkDocCredito.Properties.ValueGrayed = "S"
        Me.chkDocCredito.Properties.ValueUnchecked = "N"
        Me.chkDocCredito.Size = New System.Drawing.Size(175, 22)
        Me.chkDocCredito.TabIndex = 6
        '
        'chkActivo
        '
        Me.chkActivo.EditValue = "05"
        Me.chkActivo.Location = New System.Drawing.Point(801, 235)
        Me.chkActivo.MenuManager = Me.BarManager1
        Me.chkActivo.Name = "chkActivo"
        Me.chkActivo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkActivo.Properties.Appearance.Options.UseFont = True
        Me.chkActivo.Properties.Caption = "Activo"
        Me.chkActivo.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.chkActivo.Properties.ValueChecked = "01"
        Me.chkActivo.Properties.ValueUnchecked = "05"
        Me.chkActivo.Size = New System.Drawing.Size(75, 22)
        Me.chkActivo.TabIndex = 198
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.btnEditar)
        Me.XtraTabPage2.Controls.Add(Me.btnAnular)
        Me.XtraTabPage2.Controls.Add(Me.btnAgregar)
        Me.XtraTabPage2.Controls.Add(Me.gcMotivos)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(889, 268)
        Me.XtraTabPage2.Text = "MOTIVOS"
        '
        'btnEditar
        '
        Me.btnEditar.Image = My.Resources.Resources.edit
        Me.btnEditar.Location = New System.Drawing.Point(804, 52)
        Me.btnEditar.Name = "btnEditar"
        Me.btnEditar.Size = New System.Drawing.Size(75, 26)
        Me.btnEditar.TabIndex = 34
        Me.btnEditar.Text = "Editar"
        '
        'btnAnular
        '
        Me.btnAnular.Image = My.Resources.Resources.delete1
        Me.btnAnular.Location = New System.Drawing.Point(804, 84)
        Me.btnAnular.Name = "btnAnular"
        Me.btnAnular.Size = New System.Drawing.Size(75, 26)
        Me.btnAnular.TabIndex = 33
        Me.btnAnular.Text = "Anular"
        '
        'btnAgregar
        '
        Me.btnAgregar.Image = My.Resources.Resources.add3
        Me.btnAgregar.Location = New System.Drawing.Point(804, 20)
        Me.btnAgregar.Name = "btnAgregar"
        Me.btnAgregar.Size = New System.Drawing.Size(75, 26)
        Me.btnAgregar.TabIndex = 31
        Me.btnAgregar.Text = "Agregar"
        '
        'gcMotivos
        '
        Me.gcMotivos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcMotivos.Location = New System.Drawing.Point(17, 20)
        Me.gcMotivos.LookAndFeel.SkinName = "Blue"
        Me.gcMotivos.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcMotivos.MainView = Me.gvMotivos
        Me.gcMotivos.Name = "gcMotivos"
        Me.gcMotivos.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkEstado, Me.chkPredeterminado})
        Me.gcMotivos.Size = New System.Drawing.Size(776, 234)
        Me.gcMotivos.TabIndex = 2
        Me.gcMotivos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvMotivos, Me.GridView1})
        '
        'gvMotivos
        '
        Me.gvMotivos.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvMotivos.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvMotivos.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvMotivos.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvMotivos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4})
        Me.gvMotivos.GridControl = Me.gcMotivos
        Me.gvMotivos.Name = "gvMotivos"
        Me.gvMotivos.OptionsBehavior.Editable = False
        Me.gvMotivos.OptionsCustomization.AllowFilter = False
        Me.gvMotivos.OptionsView.ColumnAutoWidth = False
        Me.gvMotivos.OptionsView.ShowAutoFilterRow = True
        Me.gvMotivos.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Motivo"
        Me.GridColumn1.FieldName = "MOTIVO"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Abreviado"
        Me.GridColumn2.FieldName = "ABREVIADO"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Activo"
        Me.GridColumn3.ColumnEdit = Me.chkEstado
        Me.GridColumn3.FieldName = "CODIGO_ESTADO"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        '
        'chkEstado
        '
        Me.chkEstado.AutoHeight = False
        Me.chkEstado.Caption = ""
        Me.chkEstado.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.chkEstado.Name = "chkEstado"
        Me.chkEstado.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chkEstado.ValueChecked = "01"
        Me.chkEstado.ValueUnchecked = "05"
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Predeterminado"
        Me.GridColumn4.ColumnEdit = Me.chkPredeterminado
        Me.GridColumn4.FieldName = "FLAG_PREDETERMINADO"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        '
        'chkPredeterminado
        '
        Me.chkPredeterminado.AutoHeight = False
        Me.chkPredeterminado.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.chkPredeterminado.Name = "chkPredeterminado"
        Me.chkPredeterminado.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chkPredeterminado.ValueChecked = "S"
        Me.chkPredeterminado.ValueUnchecked = "N"
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.gcMotivos
        Me.GridView1.Name = "GridView1"
        '
        'chkFacturaElectronica
        '
        Me.chkFacturaElectronica.EditValue = "N"
        Me.chkFacturaElectronica.Location = New System.Drawing.Point(431, 230)
        Me.chkFacturaElectronica.MenuManager = Me.BarManager1
        Me.chkFacturaElectronica.Name = "chkFacturaElectronica"
        Me.chkFacturaElectronica.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkFacturaElectronica.Properties.Appearance.Options.UseFont = True
        Me.chkFacturaElectronica.Properties.Caption = "Factura Electrónica"
        Me.chkFacturaElectronica.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.chkFacturaElectronica.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chkFacturaElectronica.Properties.ValueChecked = "S"
        Me.chkFacturaElectronica.Properties.ValueGrayed = "S"
        Me.chkFacturaElectronica.Properties.ValueUnchecked = "N"
        Me.chkFacturaElectronica.Size = New System.Drawing.Size(195, 22)
        Me.chkFacturaElectronica.TabIndex = 207
        '
        'DocumentosEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(895, 355)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "DocumentosEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        CType(Me.txtCodTributario.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComentario.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkRequiereSerie.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgDebeHaber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAbreviado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.chkRequerimiento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOrdenCompra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPagoAdelantado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTicket.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCotizacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOrdenServicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDocumento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.chkDocNotaDebito.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkComprobantePercepcion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkComprobanteRetencion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDocNotaCredito.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDocGastos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkReciboHonorarios.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkRegistroCompras.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkRegistroVentas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDocAlmacen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDocCredito.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkActivo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.gcMotivos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvMotivos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEstado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPredeterminado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFacturaElectronica.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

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
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCodTributario As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtComentario As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents chkRequiereSerie As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents rgDebeHaber As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents txtAbreviado As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents chkRequerimiento As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkOrdenCompra As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkPagoAdelantado As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkTicket As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkCotizacion As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkOrdenServicio As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtDocumento As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents chkComprobantePercepcion As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkComprobanteRetencion As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkDocNotaCredito As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkDocGastos As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkReciboHonorarios As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkRegistroCompras As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkRegistroVentas As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkDocAlmacen As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkDocCredito As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkActivo As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnEditar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAnular As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAgregar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gcMotivos As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvMotivos As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkEstado As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkPredeterminado As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents chkDocNotaDebito As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkFacturaElectronica As DevExpress.XtraEditors.CheckEdit
End Class
