<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Man_MaestroRutas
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
        Me.btnActualizar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnGuardar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarMaestroRutas = New DevExpress.XtraBars.BarStaticItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl1 = New DevExpress.XtraBars.BarDockControl()
        Me.BarHeaderItem1 = New DevExpress.XtraBars.BarHeaderItem()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.gcDespacho = New DevExpress.XtraGrid.GridControl()
        Me.gvDespacho = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.EMPRESA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.MARCA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LOCAL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.FLAG_REPOSICION = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkReposicion = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.Lunes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkLunes = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.Martes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkMartes = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.Miercoles = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkMiercoles = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.Jueves = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkJueves = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.Viernes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkViernes = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.Sabado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkSabado = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.Domingo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkDomingo = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.gcDespacho, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvDespacho, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkReposicion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkLunes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMartes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMiercoles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkJueves, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkViernes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSabado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDomingo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar3, Me.Bar1})
        Me.BarManager1.Categories.AddRange(New DevExpress.XtraBars.BarManagerCategory() {New DevExpress.XtraBars.BarManagerCategory("ok", New System.Guid("f1314da8-e4c3-4d8e-996e-c604ef0db562"))})
        Me.BarManager1.Controller = Me.BarAndDockingController1
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.DockControls.Add(Me.BarDockControl1)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnActualizar, Me.btnSalir, Me.btnGuardar, Me.BarMaestroRutas, Me.BarHeaderItem1})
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
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnActualizar), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnGuardar, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnActualizar
        '
        Me.btnActualizar.Caption = "Actualizar"
        Me.btnActualizar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnActualizar.Id = 0
        Me.btnActualizar.LargeGlyph = My.Resources.Resources.refresh
        Me.btnActualizar.Name = "btnActualizar"
        '
        'btnGuardar
        '
        Me.btnGuardar.Caption = "Guardar"
        Me.btnGuardar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnGuardar.Id = 3
        Me.btnGuardar.LargeGlyph = My.Resources.Resources.accept1
        Me.btnGuardar.Name = "btnGuardar"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnSalir.Caption = "Salir"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnSalir.Id = 1
        Me.btnSalir.LargeGlyph = My.Resources.Resources._next
        Me.btnSalir.Name = "btnSalir"
        '
        'Bar1
        '
        Me.Bar1.BarName = "Custom 3"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.FloatLocation = New System.Drawing.Point(394, 106)
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarMaestroRutas, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.Text = "Custom 3"
        '
        'BarMaestroRutas
        '
        Me.BarMaestroRutas.Caption = "Maestro de Rutas"
        Me.BarMaestroRutas.Glyph = My.Resources.Resources.green_button
        Me.BarMaestroRutas.GlyphDisabled = My.Resources.Resources.green_button
        Me.BarMaestroRutas.Id = 4
        Me.BarMaestroRutas.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 14.0!)
        Me.BarMaestroRutas.ItemAppearance.Normal.Options.UseFont = True
        Me.BarMaestroRutas.LargeGlyph = My.Resources.Resources.green_button
        Me.BarMaestroRutas.Name = "BarMaestroRutas"
        Me.BarMaestroRutas.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BarAndDockingController1
        '
        Me.BarAndDockingController1.LookAndFeel.SkinName = "Black"
        Me.BarAndDockingController1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BarAndDockingController1.PropertiesBar.AllowLinkLighting = False
        Me.BarAndDockingController1.PropertiesBar.DefaultGlyphSize = New System.Drawing.Size(16, 16)
        Me.BarAndDockingController1.PropertiesBar.DefaultLargeGlyphSize = New System.Drawing.Size(32, 32)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.barDockControlBottom.Appearance.Options.UseFont = True
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1124, 36)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 606)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlLeft.Size = New System.Drawing.Size(1124, 40)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlRight.Location = New System.Drawing.Point(0, 36)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 570)
        '
        'BarDockControl1
        '
        Me.BarDockControl1.CausesValidation = False
        Me.BarDockControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl1.Location = New System.Drawing.Point(1124, 36)
        Me.BarDockControl1.Size = New System.Drawing.Size(0, 570)
        '
        'BarHeaderItem1
        '
        Me.BarHeaderItem1.Caption = "s<zxz<<zx<zx"
        Me.BarHeaderItem1.Id = 5
        Me.BarHeaderItem1.Name = "BarHeaderItem1"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.LabelControl1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 36)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1124, 29)
        Me.Panel1.TabIndex = 12
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl1.Location = New System.Drawing.Point(464, 1)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(160, 24)
        Me.LabelControl1.TabIndex = 7
        Me.LabelControl1.Text = "Días de Despacho"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.gcDespacho)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 65)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1124, 541)
        Me.Panel2.TabIndex = 13
        '
        'gcDespacho
        '
        Me.gcDespacho.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcDespacho.Location = New System.Drawing.Point(0, 0)
        Me.gcDespacho.MainView = Me.gvDespacho
        Me.gcDespacho.MenuManager = Me.BarManager1
        Me.gcDespacho.Name = "gcDespacho"
        Me.gcDespacho.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkLunes, Me.chkMartes, Me.chkMiercoles, Me.chkJueves, Me.chkViernes, Me.chkSabado, Me.chkDomingo, Me.chkReposicion})
        Me.gcDespacho.Size = New System.Drawing.Size(1124, 541)
        Me.gcDespacho.TabIndex = 6
        Me.gcDespacho.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvDespacho})
        '
        'gvDespacho
        '
        Me.gvDespacho.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.EMPRESA, Me.MARCA, Me.LOCAL, Me.FLAG_REPOSICION, Me.Lunes, Me.Martes, Me.Miercoles, Me.Jueves, Me.Viernes, Me.Sabado, Me.Domingo})
        Me.gvDespacho.GridControl = Me.gcDespacho
        Me.gvDespacho.Name = "gvDespacho"
        Me.gvDespacho.OptionsView.ShowAutoFilterRow = True
        Me.gvDespacho.OptionsView.ShowGroupPanel = False
        '
        'EMPRESA
        '
        Me.EMPRESA.Caption = "Empresa"
        Me.EMPRESA.FieldName = "EMPRESA"
        Me.EMPRESA.Name = "EMPRESA"
        Me.EMPRESA.Visible = True
        Me.EMPRESA.VisibleIndex = 0
        Me.EMPRESA.Width = 225
        '
        'MARCA
        '
        Me.MARCA.Caption = "Marca Tienda"
        Me.MARCA.FieldName = "MARCA"
        Me.MARCA.Name = "MARCA"
        Me.MARCA.Visible = True
        Me.MARCA.VisibleIndex = 1
        Me.MARCA.Width = 230
        '
        'LOCAL
        '
        Me.LOCAL.Caption = "Local"
        Me.LOCAL.FieldName = "LOCAL"
        Me.LOCAL.Name = "LOCAL"
        Me.LOCAL.Visible = True
        Me.LOCAL.VisibleIndex = 2
        Me.LOCAL.Width = 247
        '
        'FLAG_REPOSICION
        '
        Me.FLAG_REPOSICION.Caption = "Reposición Automática"
        Me.FLAG_REPOSICION.ColumnEdit = Me.chkReposicion
        Me.FLAG_REPOSICION.FieldName = "FLAG_REPOSICION"
        Me.FLAG_REPOSICION.Name = "FLAG_REPOSICION"
        Me.FLAG_REPOSICION.OptionsColumn.AllowEdit = False
        Me.FLAG_REPOSICION.Visible = True
        Me.FLAG_REPOSICION.VisibleIndex = 3
        '
        'chkReposicion
        '
        Me.chkReposicion.AutoHeight = False
        Me.chkReposicion.Name = "chkReposicion"
        Me.chkReposicion.ValueChecked = "S"
        Me.chkReposicion.ValueUnchecked = "N"
        '
        'Lunes
        '
        Me.Lunes.Caption = "Lunes"
        Me.Lunes.ColumnEdit = Me.chkLunes
        Me.Lunes.FieldName = "FLAG_LUNES"
        Me.Lunes.Name = "Lunes"
        Me.Lunes.Visible = True
        Me.Lunes.VisibleIndex = 4
        Me.Lunes.Width = 52
        '
        'chkLunes
        '
        Me.chkLunes.AutoHeight = False
        Me.chkLunes.Name = "chkLunes"
        Me.chkLunes.ValueChecked = "S"
        Me.chkLunes.ValueUnchecked = "N"
        '
        'Martes
        '
        Me.Martes.Caption = "Martes"
        Me.Martes.ColumnEdit = Me.chkMartes
        Me.Martes.FieldName = "FLAG_MARTES"
        Me.Martes.Name = "Martes"
        Me.Martes.Visible = True
        Me.Martes.VisibleIndex = 5
        Me.Martes.Width = 52
        '
        'chkMartes
        '
        Me.chkMartes.AutoHeight = False
        Me.chkMartes.Name = "chkMartes"
        Me.chkMartes.ValueChecked = "S"
        Me.chkMartes.ValueUnchecked = "N"
        '
        'Miercoles
        '
        Me.Miercoles.Caption = "Miércoles"
        Me.Miercoles.ColumnEdit = Me.chkMiercoles
        Me.Miercoles.FieldName = "FLAG_MIERCOLES"
        Me.Miercoles.Name = "Miercoles"
        Me.Miercoles.Visible = True
        Me.Miercoles.VisibleIndex = 6
        Me.Miercoles.Width = 72
        '
        'chkMiercoles
        '
        Me.chkMiercoles.AutoHeight = False
        Me.chkMiercoles.Name = "chkMiercoles"
        Me.chkMiercoles.ValueChecked = "S"
        Me.chkMiercoles.ValueUnchecked = "N"
        '
        'Jueves
        '
        Me.Jueves.Caption = "Jueves"
        Me.Jueves.ColumnEdit = Me.chkJueves
        Me.Jueves.FieldName = "FLAG_JUEVES"
        Me.Jueves.Name = "Jueves"
        Me.Jueves.Visible = True
        Me.Jueves.VisibleIndex = 7
        Me.Jueves.Width = 57
        '
        'chkJueves
        '
        Me.chkJueves.AutoHeight = False
        Me.chkJueves.Name = "chkJueves"
        Me.chkJueves.ValueChecked = "S"
        Me.chkJueves.ValueUnchecked = "N"
        '
        'Viernes
        '
        Me.Viernes.Caption = "Viernes"
        Me.Viernes.ColumnEdit = Me.chkViernes
        Me.Viernes.FieldName = "FLAG_VIERNES"
        Me.Viernes.Name = "Viernes"
        Me.Viernes.Visible = True
        Me.Viernes.VisibleIndex = 8
        Me.Viernes.Width = 57
        '
        'chkViernes
        '
        Me.chkViernes.AutoHeight = False
        Me.chkViernes.Name = "chkViernes"
        Me.chkViernes.ValueChecked = "S"
        Me.chkViernes.ValueUnchecked = "N"
        '
        'Sabado
        '
        Me.Sabado.Caption = "Sábado"
        Me.Sabado.ColumnEdit = Me.chkSabado
        Me.Sabado.FieldName = "FLAG_SABADO"
        Me.Sabado.Name = "Sabado"
        Me.Sabado.Visible = True
        Me.Sabado.VisibleIndex = 9
        Me.Sabado.Width = 53
        '
        'chkSabado
        '
        Me.chkSabado.AutoHeight = False
        Me.chkSabado.Name = "chkSabado"
        Me.chkSabado.ValueChecked = "S"
        Me.chkSabado.ValueUnchecked = "N"
        '
        'Domingo
        '
        Me.Domingo.Caption = "Domingo"
        Me.Domingo.ColumnEdit = Me.chkDomingo
        Me.Domingo.FieldName = "FLAG_DOMINGO"
        Me.Domingo.Name = "Domingo"
        Me.Domingo.Visible = True
        Me.Domingo.VisibleIndex = 10
        Me.Domingo.Width = 59
        '
        'chkDomingo
        '
        Me.chkDomingo.AutoHeight = False
        Me.chkDomingo.Name = "chkDomingo"
        Me.chkDomingo.ValueChecked = "S"
        Me.chkDomingo.ValueUnchecked = "N"
        '
        'Man_MaestroRutas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1124, 646)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.BarDockControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "Man_MaestroRutas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Días de Despacho"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.gcDespacho, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvDespacho, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkReposicion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkLunes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMartes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMiercoles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkJueves, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkViernes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSabado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDomingo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents btnActualizar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents btnGuardar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents BarDockControl1 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents gcDespacho As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvDespacho As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents EMPRESA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents MARCA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LOCAL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Lunes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkLunes As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents Martes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Miercoles As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Jueves As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Viernes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Sabado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Domingo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkMartes As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents chkMiercoles As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents chkJueves As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents chkViernes As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents chkSabado As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents chkDomingo As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents BarMaestroRutas As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarHeaderItem1 As DevExpress.XtraBars.BarHeaderItem
    Friend WithEvents FLAG_REPOSICION As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkReposicion As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
End Class
