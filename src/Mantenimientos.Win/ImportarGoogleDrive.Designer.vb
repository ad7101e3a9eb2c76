<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ImportarGoogleDrive
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.dgFilesFromDrive = New DevExpress.XtraGrid.GridControl()
        Me.dgvFilesFromDrive = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.Nombre = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.IdArchivo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.BarLargeButtonItem4 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnCrearPlantilla = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarLargeButtonItem1 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarLargeButtonItem2 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarLargeButtonItem3 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockingMenuItem1 = New DevExpress.XtraBars.BarDockingMenuItem()
        Me.beProgreso = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.ProgressPanel = New DevExpress.XtraWaitForm.ProgressPanel()
        CType(Me.dgFilesFromDrive, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvFilesFromDrive, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgFilesFromDrive
        '
        Me.dgFilesFromDrive.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgFilesFromDrive.Location = New System.Drawing.Point(0, 24)
        Me.dgFilesFromDrive.MainView = Me.dgvFilesFromDrive
        Me.dgFilesFromDrive.Name = "dgFilesFromDrive"
        Me.dgFilesFromDrive.Size = New System.Drawing.Size(580, 270)
        Me.dgFilesFromDrive.TabIndex = 4
        Me.dgFilesFromDrive.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvFilesFromDrive})
        '
        'dgvFilesFromDrive
        '
        Me.dgvFilesFromDrive.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.Nombre, Me.GridColumn2, Me.IdArchivo})
        Me.dgvFilesFromDrive.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.dgvFilesFromDrive.GridControl = Me.dgFilesFromDrive
        Me.dgvFilesFromDrive.Name = "dgvFilesFromDrive"
        Me.dgvFilesFromDrive.OptionsBehavior.Editable = False
        Me.dgvFilesFromDrive.OptionsSelection.MultiSelect = True
        Me.dgvFilesFromDrive.OptionsView.ShowAutoFilterRow = True
        Me.dgvFilesFromDrive.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.dgvFilesFromDrive.OptionsView.ShowGroupPanel = False
        '
        'Nombre
        '
        Me.Nombre.Caption = "Nombre"
        Me.Nombre.FieldName = "name"
        Me.Nombre.Name = "Nombre"
        Me.Nombre.Visible = True
        Me.Nombre.VisibleIndex = 0
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Fecha Modificación"
        Me.GridColumn2.FieldName = "lastModified"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'IdArchivo
        '
        Me.IdArchivo.Caption = "IdArchivo"
        Me.IdArchivo.FieldName = "Id"
        Me.IdArchivo.Name = "IdArchivo"
        '
        'BarAndDockingController1
        '
        Me.BarAndDockingController1.PaintStyleName = "Skin"
        Me.BarAndDockingController1.PropertiesBar.AllowLinkLighting = False
        Me.BarAndDockingController1.PropertiesBar.DefaultGlyphSize = New System.Drawing.Size(16, 16)
        Me.BarAndDockingController1.PropertiesBar.DefaultLargeGlyphSize = New System.Drawing.Size(32, 32)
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarLargeButtonItem1, Me.BarLargeButtonItem2, Me.BarLargeButtonItem3, Me.BarDockingMenuItem1, Me.BarLargeButtonItem4, Me.beProgreso, Me.btnCrearPlantilla})
        Me.BarManager1.MainMenu = Me.Bar2
        Me.BarManager1.MaxItemId = 7
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemProgressBar1})
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar2
        '
        Me.Bar2.BarName = "Main menu"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarLargeButtonItem4)})
        Me.Bar2.OptionsBar.AllowQuickCustomization = False
        Me.Bar2.OptionsBar.DrawBorder = False
        Me.Bar2.OptionsBar.DrawDragBorder = False
        Me.Bar2.OptionsBar.MultiLine = True
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.Text = "Main menu"
        '
        'BarLargeButtonItem4
        '
        Me.BarLargeButtonItem4.Caption = "Google Drive"
        Me.BarLargeButtonItem4.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.BarLargeButtonItem4.Id = 4
        Me.BarLargeButtonItem4.LargeGlyph = My.Resources.Resources.Google_Drive_icon
        Me.BarLargeButtonItem4.Name = "BarLargeButtonItem4"
        '
        'Bar3
        '
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnCrearPlantilla, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.BarLargeButtonItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.BarLargeButtonItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.BarLargeButtonItem3)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnCrearPlantilla
        '
        Me.btnCrearPlantilla.Caption = "Crear Plantilla"
        Me.btnCrearPlantilla.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.btnCrearPlantilla.Id = 6
        Me.btnCrearPlantilla.LargeGlyph = My.Resources.Resources.add_pages
        Me.btnCrearPlantilla.Name = "btnCrearPlantilla"
        Me.btnCrearPlantilla.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarLargeButtonItem1
        '
        Me.BarLargeButtonItem1.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Left
        Me.BarLargeButtonItem1.Border = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.BarLargeButtonItem1.Caption = "Buscar Plantilla"
        Me.BarLargeButtonItem1.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.BarLargeButtonItem1.Id = 0
        Me.BarLargeButtonItem1.LargeGlyph = My.Resources.Resources.search
        Me.BarLargeButtonItem1.Name = "BarLargeButtonItem1"
        '
        'BarLargeButtonItem2
        '
        Me.BarLargeButtonItem2.Border = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.BarLargeButtonItem2.Caption = "Leer Plantilla"
        Me.BarLargeButtonItem2.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.BarLargeButtonItem2.Id = 1
        Me.BarLargeButtonItem2.LargeGlyph = My.Resources.Resources.accept1
        Me.BarLargeButtonItem2.Name = "BarLargeButtonItem2"
        '
        'BarLargeButtonItem3
        '
        Me.BarLargeButtonItem3.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarLargeButtonItem3.Caption = "Salir"
        Me.BarLargeButtonItem3.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.BarLargeButtonItem3.Id = 2
        Me.BarLargeButtonItem3.LargeGlyph = My.Resources.Resources._next
        Me.BarLargeButtonItem3.Name = "BarLargeButtonItem3"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(580, 24)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 294)
        Me.barDockControlBottom.Size = New System.Drawing.Size(580, 35)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 24)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 270)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(580, 24)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 270)
        '
        'BarDockingMenuItem1
        '
        Me.BarDockingMenuItem1.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Left
        Me.BarDockingMenuItem1.Border = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.BarDockingMenuItem1.Caption = "Google Drive"
        Me.BarDockingMenuItem1.Id = 3
        Me.BarDockingMenuItem1.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.BarDockingMenuItem1.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.BarDockingMenuItem1.LargeGlyph = My.Resources.Resources.green_button
        Me.BarDockingMenuItem1.Name = "BarDockingMenuItem1"
        '
        'beProgreso
        '
        Me.beProgreso.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Left
        Me.beProgreso.Caption = "BarEditItem1"
        Me.beProgreso.Edit = Me.RepositoryItemProgressBar1
        Me.beProgreso.Id = 5
        Me.beProgreso.Name = "beProgreso"
        '
        'RepositoryItemProgressBar1
        '
        Me.RepositoryItemProgressBar1.Name = "RepositoryItemProgressBar1"
        '
        'ProgressPanel
        '
        Me.ProgressPanel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ProgressPanel.Appearance.Options.UseBackColor = True
        Me.ProgressPanel.AppearanceCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.ProgressPanel.AppearanceCaption.Options.UseFont = True
        Me.ProgressPanel.AppearanceDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ProgressPanel.AppearanceDescription.Options.UseFont = True
        Me.ProgressPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ProgressPanel.Caption = "Espere un momento"
        Me.ProgressPanel.Description = "Cargando ..."
        Me.ProgressPanel.Location = New System.Drawing.Point(180, 122)
        Me.ProgressPanel.Name = "ProgressPanel"
        Me.ProgressPanel.Size = New System.Drawing.Size(246, 66)
        Me.ProgressPanel.TabIndex = 9
        Me.ProgressPanel.Text = "ProgressPanel1"
        Me.ProgressPanel.Visible = False
        '
        'ImportarGoogleDrive
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(580, 329)
        Me.Controls.Add(Me.ProgressPanel)
        Me.Controls.Add(Me.dgFilesFromDrive)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "ImportarGoogleDrive"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ImportarGoogleDrive"
        CType(Me.dgFilesFromDrive, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvFilesFromDrive, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents dgFilesFromDrive As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvFilesFromDrive As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Nombre As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents IdArchivo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents BarLargeButtonItem1 As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarLargeButtonItem2 As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarLargeButtonItem3 As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarDockingMenuItem1 As DevExpress.XtraBars.BarDockingMenuItem
    Friend WithEvents BarLargeButtonItem4 As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents beProgreso As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents ProgressPanel As DevExpress.XtraWaitForm.ProgressPanel
    Friend WithEvents btnCrearPlantilla As DevExpress.XtraBars.BarLargeButtonItem
End Class
