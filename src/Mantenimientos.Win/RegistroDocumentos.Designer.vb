<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RegistroDocumentos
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
        Me.gcPrincipal = New DevExpress.XtraGrid.GridControl()
        Me.gvPrincipal = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.idarchivo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.area = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.usuario = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.responsable = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.fecha_registro = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.fecha_vencimiento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ubicacion_almacen = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.zona = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.areaTrabajador = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.fila = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ubicacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.glosa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.hiloDatos = New System.ComponentModel.BackgroundWorker()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnNuevo = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnEditar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnEliminar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnExportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnActualizar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnActivar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnAuditoria = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.beProgreso = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btnAnular = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        CType(Me.gcPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gcPrincipal
        '
        Me.gcPrincipal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcPrincipal.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcPrincipal.Location = New System.Drawing.Point(0, 0)
        Me.gcPrincipal.LookAndFeel.SkinName = "Blue"
        Me.gcPrincipal.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcPrincipal.MainView = Me.gvPrincipal
        Me.gcPrincipal.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcPrincipal.Name = "gcPrincipal"
        Me.gcPrincipal.Size = New System.Drawing.Size(1190, 292)
        Me.gcPrincipal.TabIndex = 1
        Me.gcPrincipal.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvPrincipal})
        '
        'gvPrincipal
        '
        Me.gvPrincipal.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvPrincipal.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvPrincipal.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvPrincipal.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvPrincipal.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.idarchivo, Me.area, Me.usuario, Me.responsable, Me.fecha_registro, Me.fecha_vencimiento, Me.ubicacion_almacen, Me.zona, Me.areaTrabajador, Me.fila, Me.ubicacion, Me.glosa})
        Me.gvPrincipal.GridControl = Me.gcPrincipal
        Me.gvPrincipal.Name = "gvPrincipal"
        Me.gvPrincipal.OptionsBehavior.Editable = False
        Me.gvPrincipal.OptionsCustomization.AllowFilter = False
        Me.gvPrincipal.OptionsView.ColumnAutoWidth = False
        Me.gvPrincipal.OptionsView.ShowAutoFilterRow = True
        Me.gvPrincipal.OptionsView.ShowGroupPanel = False
        '
        'idarchivo
        '
        Me.idarchivo.Caption = "Código"
        Me.idarchivo.FieldName = "idarchivo"
        Me.idarchivo.Name = "idarchivo"
        Me.idarchivo.Visible = True
        Me.idarchivo.VisibleIndex = 0
        '
        'area
        '
        Me.area.Caption = "Area"
        Me.area.FieldName = "area"
        Me.area.Name = "area"
        Me.area.Visible = True
        Me.area.VisibleIndex = 1
        '
        'usuario
        '
        Me.usuario.Caption = "Usuario"
        Me.usuario.FieldName = "usuario_registro"
        Me.usuario.Name = "usuario"
        Me.usuario.Visible = True
        Me.usuario.VisibleIndex = 2
        '
        'responsable
        '
        Me.responsable.Caption = "Responsable"
        Me.responsable.FieldName = "usuario_responsable"
        Me.responsable.Name = "responsable"
        Me.responsable.Visible = True
        Me.responsable.VisibleIndex = 3
        Me.responsable.Width = 97
        '
        'fecha_registro
        '
        Me.fecha_registro.Caption = "Fecha Archivo"
        Me.fecha_registro.FieldName = "fecha_registro"
        Me.fecha_registro.Name = "fecha_registro"
        Me.fecha_registro.Visible = True
        Me.fecha_registro.VisibleIndex = 4
        Me.fecha_registro.Width = 113
        '
        'fecha_vencimiento
        '
        Me.fecha_vencimiento.Caption = "Fecha Vencimiento"
        Me.fecha_vencimiento.FieldName = "fecha_vencimiento"
        Me.fecha_vencimiento.Name = "fecha_vencimiento"
        Me.fecha_vencimiento.Visible = True
        Me.fecha_vencimiento.VisibleIndex = 5
        Me.fecha_vencimiento.Width = 145
        '
        'ubicacion_almacen
        '
        Me.ubicacion_almacen.Caption = "Almacén"
        Me.ubicacion_almacen.FieldName = "ubicacion_almacen"
        Me.ubicacion_almacen.Name = "ubicacion_almacen"
        Me.ubicacion_almacen.Visible = True
        Me.ubicacion_almacen.VisibleIndex = 6
        '
        'zona
        '
        Me.zona.Caption = "Zona"
        Me.zona.FieldName = "ubicacion_zona"
        Me.zona.Name = "zona"
        Me.zona.Visible = True
        Me.zona.VisibleIndex = 7
        '
        'areaTrabajador
        '
        Me.areaTrabajador.Caption = "Area"
        Me.areaTrabajador.FieldName = "ubicacion_area"
        Me.areaTrabajador.Name = "areaTrabajador"
        Me.areaTrabajador.Visible = True
        Me.areaTrabajador.VisibleIndex = 8
        '
        'fila
        '
        Me.fila.Caption = "Fila"
        Me.fila.FieldName = "ubicacion_fila"
        Me.fila.Name = "fila"
        Me.fila.Visible = True
        Me.fila.VisibleIndex = 9
        '
        'ubicacion
        '
        Me.ubicacion.Caption = "Ubicación"
        Me.ubicacion.FieldName = "ubicacion"
        Me.ubicacion.Name = "ubicacion"
        Me.ubicacion.Visible = True
        Me.ubicacion.VisibleIndex = 10
        '
        'glosa
        '
        Me.glosa.Caption = "Glosa"
        Me.glosa.FieldName = "glosa"
        Me.glosa.Name = "glosa"
        Me.glosa.Visible = True
        Me.glosa.VisibleIndex = 11
        '
        'hiloDatos
        '
        Me.hiloDatos.WorkerReportsProgress = True
        Me.hiloDatos.WorkerSupportsCancellation = True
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnNuevo, Me.btnEditar, Me.btnAnular, Me.btnEliminar, Me.btnExportar, Me.btnActualizar, Me.btnAuditoria, Me.btnSalir, Me.beProgreso, Me.btnActivar})
        Me.BarManager1.MaxItemId = 11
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
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnNuevo), New DevExpress.XtraBars.LinkPersistInfo(Me.btnEditar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnEliminar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnActualizar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnActivar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAuditoria, True), New DevExpress.XtraBars.LinkPersistInfo(Me.beProgreso), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnNuevo
        '
        Me.btnNuevo.Caption = "Nuevo [F1]"
        Me.btnNuevo.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnNuevo.Id = 0
        Me.btnNuevo.LargeGlyph = My.Resources.Resources.add3
        Me.btnNuevo.Name = "btnNuevo"
        '
        'btnEditar
        '
        Me.btnEditar.Caption = "Editar [F2]"
        Me.btnEditar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnEditar.Id = 1
        Me.btnEditar.LargeGlyph = My.Resources.Resources.edit
        Me.btnEditar.Name = "btnEditar"
        '
        'btnEliminar
        '
        Me.btnEliminar.Caption = "Eliminar"
        Me.btnEliminar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnEliminar.Id = 3
        Me.btnEliminar.LargeGlyph = My.Resources.Resources.delete1
        Me.btnEliminar.Name = "btnEliminar"
        '
        'btnExportar
        '
        Me.btnExportar.Caption = "Exportar [F4]"
        Me.btnExportar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnExportar.Id = 4
        Me.btnExportar.LargeGlyph = My.Resources.Resources.excel_24
        Me.btnExportar.Name = "btnExportar"
        '
        'btnActualizar
        '
        Me.btnActualizar.Caption = "Actualizar [F5]"
        Me.btnActualizar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnActualizar.Id = 5
        Me.btnActualizar.LargeGlyph = My.Resources.Resources.refresh
        Me.btnActualizar.Name = "btnActualizar"
        '
        'btnActivar
        '
        Me.btnActivar.Caption = "Activar"
        Me.btnActivar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnActivar.Id = 9
        Me.btnActivar.LargeGlyph = My.Resources.Resources.accept2
        Me.btnActivar.Name = "btnActivar"
        Me.btnActivar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnAuditoria
        '
        Me.btnAuditoria.Caption = "Auditoria"
        Me.btnAuditoria.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnAuditoria.Id = 6
        Me.btnAuditoria.LargeGlyph = My.Resources.Resources.database_lock
        Me.btnAuditoria.Name = "btnAuditoria"
        Me.btnAuditoria.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'beProgreso
        '
        Me.beProgreso.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.beProgreso.Edit = Me.RepositoryItemMarqueeProgressBar1
        Me.beProgreso.Id = 8
        Me.beProgreso.Name = "beProgreso"
        Me.beProgreso.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'RepositoryItemMarqueeProgressBar1
        '
        Me.RepositoryItemMarqueeProgressBar1.Name = "RepositoryItemMarqueeProgressBar1"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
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
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlTop.Size = New System.Drawing.Size(1190, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 292)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1190, 44)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 292)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1190, 0)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 292)
        '
        'btnAnular
        '
        Me.btnAnular.Caption = "Anular [F3]"
        Me.btnAnular.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnAnular.Id = 2
        Me.btnAnular.LargeGlyph = My.Resources.Resources.block2
        Me.btnAnular.Name = "btnAnular"
        '
        'RegistroDocumentos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1190, 336)
        Me.Controls.Add(Me.gcPrincipal)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "RegistroDocumentos"
        Me.Text = "Registro de Documento"
        CType(Me.gcPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gcPrincipal As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvPrincipal As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents hiloDatos As System.ComponentModel.BackgroundWorker
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents btnNuevo As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnEditar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnAnular As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnEliminar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnExportar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnActualizar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnAuditoria As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents beProgreso As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents idarchivo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents area As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents usuario As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents fecha_registro As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents responsable As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents fecha_vencimiento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents glosa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents zona As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnActivar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents areaTrabajador As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents fila As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ubicacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ubicacion_almacen As DevExpress.XtraGrid.Columns.GridColumn
End Class
