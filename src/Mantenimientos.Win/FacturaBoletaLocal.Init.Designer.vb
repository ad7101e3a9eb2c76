' The form's first designer code is lost; this lays out plainly the controls its code uses.
Partial Class FacturaBoletaLocal
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnExportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.cmdSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl()
        Me.btnAceptar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.deFechaFin = New DevExpress.XtraEditors.DateEdit()
        Me.deFechaInicio = New DevExpress.XtraEditors.DateEdit()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnBuscar = New DevExpress.XtraEditors.SimpleButton()
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn32 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn33 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemMarqueeProgressBar2 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.SuspendLayout()
        Me.BarManager1.Form = Me
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnSalir, Me.btnExportar, Me.btnAceptar, Me.BarEditItem1})
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.Bar1.BarName = "Bar1"
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAceptar), New DevExpress.XtraBars.LinkPersistInfo(Me.BarEditItem1)})
        Me.Bar1.Text = "Bar1"
        Me.btnSalir.Caption = "Salir"
        Me.btnExportar.Caption = "Exportar"
        Me.btnAceptar.Caption = "Aceptar"
        Me.BarEditItem1.Caption = "Edit Item1"
        Me.GridControl1.MainView = Me.GridView2
        Me.GridView2.GridControl = Me.GridControl1
        Me.GridControl2.MainView = Me.GridView1
        Me.GridView1.GridControl = Me.GridControl2
        Me.GridControl3.MainView = Me.GridView3
        Me.GridView3.GridControl = Me.GridControl3
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMarqueeProgressBar2})
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn31, Me.GridColumn32, Me.GridColumn33})
        Me.GridColumn31.Caption = "Documento"
        Me.GridColumn31.FieldName = "documento"
        Me.GridColumn31.Visible = True
        Me.GridColumn31.VisibleIndex = 0
        Me.GridColumn32.Caption = "Fecha"
        Me.GridColumn32.FieldName = "fecha_documento"
        Me.GridColumn32.Visible = True
        Me.GridColumn32.VisibleIndex = 1
        Me.GridColumn33.Caption = "Saldo"
        Me.GridColumn33.FieldName = "saldo"
        Me.GridColumn33.Visible = True
        Me.GridColumn33.VisibleIndex = 2
        Me.cmdSalir.Location = New System.Drawing.Point(12, 40)
        Me.cmdSalir.Name = "cmdSalir"
        Me.cmdSalir.Size = New System.Drawing.Size(240, 22)
        Me.cmdSalir.Text = "Salir"
        Me.deFechaFin.Location = New System.Drawing.Point(272, 40)
        Me.deFechaFin.Name = "deFechaFin"
        Me.deFechaFin.Size = New System.Drawing.Size(240, 22)
        Me.deFechaInicio.Location = New System.Drawing.Point(532, 40)
        Me.deFechaInicio.Name = "deFechaInicio"
        Me.deFechaInicio.Size = New System.Drawing.Size(240, 22)
        Me.btnBuscar.Location = New System.Drawing.Point(12, 70)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(240, 22)
        Me.btnBuscar.Text = "Buscar"
        Me.GridControl1.Location = New System.Drawing.Point(12, 100)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(760, 300)
        Me.GridControl2.Location = New System.Drawing.Point(12, 410)
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(760, 300)
        Me.GridControl3.Location = New System.Drawing.Point(12, 720)
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.Size = New System.Drawing.Size(760, 300)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.deFechaFin)
        Me.Controls.Add(Me.deFechaInicio)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.GridControl2)
        Me.Controls.Add(Me.GridControl3)
        Me.Controls.Add(Me.btnBuscar)
        Me.Controls.Add(Me.barDockControlTop)
        Me.ClientSize = New System.Drawing.Size(784, 1070)
        Me.Name = "FacturaBoletaLocal"
        Me.Text = "Factura Boleta Local"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
