<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TopeEdit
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
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnAceptar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.cboProductos = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.txtMinimo = New DevExpress.XtraEditors.TextEdit()
        Me.txtMaximo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.cboAlmacenes = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMinimo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMaximo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnAceptar, Me.BarStaticItem1, Me.btnSalir})
        Me.BarManager1.MainMenu = Me.Bar2
        Me.BarManager1.MaxItemId = 4
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1})
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar2
        '
        Me.Bar2.BarName = "Main menu"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarStaticItem1, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar2.OptionsBar.MultiLine = True
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.Text = "Main menu"
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Appearance.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.BarStaticItem1.Appearance.Options.UseFont = True
        Me.BarStaticItem1.Caption = "Mínimo y Máximo"
        Me.BarStaticItem1.Glyph = My.Resources.Resources.green_button
        Me.BarStaticItem1.Id = 2
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'Bar3
        '
        Me.Bar3.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Bar3.Appearance.Options.UseFont = True
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnAceptar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnAceptar
        '
        Me.btnAceptar.Caption = "Aceptar"
        Me.btnAceptar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnAceptar.Id = 0
        Me.btnAceptar.LargeGlyph = My.Resources.Resources.accept1
        Me.btnAceptar.Name = "btnAceptar"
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
        Me.barDockControlTop.Size = New System.Drawing.Size(550, 30)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 131)
        Me.barDockControlBottom.Size = New System.Drawing.Size(550, 34)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 30)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 101)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(550, 30)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 101)
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'cboProductos
        '
        Me.cboProductos.Agregar = False
        Me.cboProductos.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cboProductos.Appearance.Options.UseFont = True
        Me.cboProductos.CargarTodo = True
        Me.cboProductos.Codigo = Nothing
        Me.cboProductos.Descripcion = Nothing
        Me.cboProductos.Editar = False
        Me.cboProductos.Filtro = Nothing
        Me.cboProductos.Flag_Masivo = False
        Me.cboProductos.Flag_Sede_Central = False
        Me.cboProductos.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboProductos.Location = New System.Drawing.Point(82, 70)
        Me.cboProductos.Modulo = TelviZo.BusinessEntities.General.eModulo.ND
        Me.cboProductos.Mostrar_Codigo = False
        Me.cboProductos.Name = "cboProductos"
        Me.cboProductos.Siguiente_Control = True
        Me.cboProductos.Size = New System.Drawing.Size(445, 22)
        Me.cboProductos.TabIndex = 4
        Me.cboProductos.Tabla = Nothing
        Me.cboProductos.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.ProductosTopes
        Me.cboProductos.VerRegistro = False
        '
        'txtMinimo
        '
        Me.txtMinimo.EditValue = "0.0"
        Me.txtMinimo.Location = New System.Drawing.Point(82, 98)
        Me.txtMinimo.MenuManager = Me.BarManager1
        Me.txtMinimo.Name = "txtMinimo"
        Me.txtMinimo.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtMinimo.Properties.Appearance.Options.UseFont = True
        Me.txtMinimo.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtMinimo.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtMinimo.Properties.Mask.EditMask = "#,0.00######"
        Me.txtMinimo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtMinimo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtMinimo.Size = New System.Drawing.Size(100, 21)
        Me.txtMinimo.TabIndex = 5
        '
        'txtMaximo
        '
        Me.txtMaximo.EditValue = "0.0"
        Me.txtMaximo.Location = New System.Drawing.Point(314, 98)
        Me.txtMaximo.MenuManager = Me.BarManager1
        Me.txtMaximo.Name = "txtMaximo"
        Me.txtMaximo.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtMaximo.Properties.Appearance.Options.UseFont = True
        Me.txtMaximo.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtMaximo.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtMaximo.Properties.Mask.EditMask = "#,0.00######"
        Me.txtMaximo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtMaximo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtMaximo.Size = New System.Drawing.Size(100, 21)
        Me.txtMaximo.TabIndex = 6
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl1.Location = New System.Drawing.Point(260, 100)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(48, 15)
        Me.LabelControl1.TabIndex = 7
        Me.LabelControl1.Text = "Máximo :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl2.Location = New System.Drawing.Point(30, 100)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(46, 15)
        Me.LabelControl2.TabIndex = 8
        Me.LabelControl2.Text = "Mínimo :"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl3.Location = New System.Drawing.Point(21, 73)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(55, 15)
        Me.LabelControl3.TabIndex = 9
        Me.LabelControl3.Text = "Producto :"
        '
        'cboAlmacenes
        '
        Me.cboAlmacenes.Agregar = False
        Me.cboAlmacenes.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cboAlmacenes.Appearance.Options.UseFont = True
        Me.cboAlmacenes.CargarTodo = True
        Me.cboAlmacenes.Codigo = Nothing
        Me.cboAlmacenes.Descripcion = Nothing
        Me.cboAlmacenes.Editar = False
        Me.cboAlmacenes.Filtro = Nothing
        Me.cboAlmacenes.Flag_Masivo = False
        Me.cboAlmacenes.Flag_Sede_Central = False
        Me.cboAlmacenes.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboAlmacenes.Location = New System.Drawing.Point(82, 42)
        Me.cboAlmacenes.Modulo = TelviZo.BusinessEntities.General.eModulo.ND
        Me.cboAlmacenes.Mostrar_Codigo = False
        Me.cboAlmacenes.Name = "cboAlmacenes"
        Me.cboAlmacenes.Siguiente_Control = True
        Me.cboAlmacenes.Size = New System.Drawing.Size(445, 22)
        Me.cboAlmacenes.TabIndex = 14
        Me.cboAlmacenes.Tabla = Nothing
        Me.cboAlmacenes.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.AlmacenesTopes
        Me.cboAlmacenes.VerRegistro = False
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabelControl4.Location = New System.Drawing.Point(21, 44)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(54, 15)
        Me.LabelControl4.TabIndex = 15
        Me.LabelControl4.Text = "Almacén :"
        '
        'TopeEdit
        '
        Me.Appearance.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(550, 165)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.cboAlmacenes)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.txtMaximo)
        Me.Controls.Add(Me.txtMinimo)
        Me.Controls.Add(Me.cboProductos)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "TopeEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TopeEdit"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMinimo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMaximo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents btnAceptar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtMaximo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtMinimo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cboProductos As Mantenimientos.Win.UC_Buscador_Nuevo
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboAlmacenes As Mantenimientos.Win.UC_Buscador_Nuevo
End Class
