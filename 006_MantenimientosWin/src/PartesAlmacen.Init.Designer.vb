' Written for the build: the form's first designer code is lost; this lays out plainly the controls its code uses.
Partial Class PartesAlmacen

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController()
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnExportar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.cmdSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnBuscar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.deFechaFin = New DevExpress.XtraEditors.DateEdit()
        Me.deFechaInicio = New DevExpress.XtraEditors.DateEdit()
        Me.btnAnular = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.chSepPendientes = New DevExpress.XtraEditors.CheckEdit()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodigoEstado1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodigoEstado2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cbAlmacen = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.GridControl4 = New DevExpress.XtraGrid.GridControl()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnImprimir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn32 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemMarqueeProgressBar2 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.SuspendLayout()
        Me.BarManager1.Form = Me
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2})
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnSalir, Me.btnExportar, Me.BarStaticItem1, Me.btnBuscar, Me.btnAnular, Me.btnImprimir, Me.BarEditItem1})
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.Bar2.BarName = "Bar2"
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnBuscar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAnular), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImprimir), New DevExpress.XtraBars.LinkPersistInfo(Me.BarEditItem1)})
        Me.Bar2.Text = "Bar2"
        Me.btnSalir.Caption = "Salir"
        Me.btnExportar.Caption = "Exportar"
        Me.BarStaticItem1.Caption = "Static Item1"
        Me.btnBuscar.Caption = "Buscar"
        Me.btnAnular.Caption = "Anular"
        Me.btnImprimir.Caption = "Imprimir"
        Me.BarEditItem1.Caption = "Edit Item1"
        Me.GridControl1.MainView = Me.GridView2
        Me.GridView2.GridControl = Me.GridControl1
        Me.GridControl2.MainView = Me.GridView1
        Me.GridView1.GridControl = Me.GridControl2
        Me.GridControl3.MainView = Me.GridView3
        Me.GridView3.GridControl = Me.GridControl3
        Me.GridControl4.MainView = Me.GridView4
        Me.GridView4.GridControl = Me.GridControl4
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.RepositoryItemMarqueeProgressBar2, Me.RepositoryItemMarqueeProgressBar1})
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.colCodigoEstado1, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.colCodigoEstado2, Me.GridColumn18, Me.GridColumn19, Me.GridColumn20, Me.GridColumn21, Me.GridColumn22, Me.GridColumn23, Me.GridColumn24, Me.GridColumn25, Me.GridColumn26, Me.GridColumn27, Me.GridColumn28, Me.GridColumn29, Me.GridColumn30, Me.GridColumn8, Me.GridColumn17, Me.GridColumn31, Me.GridColumn32})
        Me.GridColumn1.Caption = "Grid Column1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn2.Caption = "Grid Column2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn3.Caption = "Grid Column3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn4.Caption = "Grid Column4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        Me.GridColumn5.Caption = "Grid Column5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        Me.GridColumn6.Caption = "Grid Column6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 5
        Me.GridColumn7.Caption = "Grid Column7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 6
        Me.colCodigoEstado1.Caption = "Codigo Estado1"
        Me.colCodigoEstado1.FieldName = "CodigoEstado1"
        Me.colCodigoEstado1.Visible = True
        Me.colCodigoEstado1.VisibleIndex = 7
        Me.GridColumn9.Caption = "Grid Column9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 8
        Me.GridColumn10.Caption = "Grid Column10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 9
        Me.GridColumn11.Caption = "Grid Column11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 10
        Me.GridColumn12.Caption = "Grid Column12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 11
        Me.GridColumn13.Caption = "Grid Column13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 12
        Me.GridColumn14.Caption = "Grid Column14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 13
        Me.GridColumn15.Caption = "Grid Column15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 14
        Me.GridColumn16.Caption = "Grid Column16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 15
        Me.colCodigoEstado2.Caption = "Codigo Estado2"
        Me.colCodigoEstado2.FieldName = "CodigoEstado2"
        Me.colCodigoEstado2.Visible = True
        Me.colCodigoEstado2.VisibleIndex = 16
        Me.GridColumn18.Caption = "Grid Column18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 17
        Me.GridColumn19.Caption = "Grid Column19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 18
        Me.GridColumn20.Caption = "Grid Column20"
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 19
        Me.GridColumn21.Caption = "Grid Column21"
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 20
        Me.GridColumn22.Caption = "Grid Column22"
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 21
        Me.GridColumn23.Caption = "Grid Column23"
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 22
        Me.GridColumn24.Caption = "Grid Column24"
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 23
        Me.GridColumn25.Caption = "Grid Column25"
        Me.GridColumn25.Visible = True
        Me.GridColumn25.VisibleIndex = 24
        Me.GridColumn26.Caption = "Grid Column26"
        Me.GridColumn26.Visible = True
        Me.GridColumn26.VisibleIndex = 25
        Me.GridColumn27.Caption = "Grid Column27"
        Me.GridColumn27.Visible = True
        Me.GridColumn27.VisibleIndex = 26
        Me.GridColumn28.Caption = "Grid Column28"
        Me.GridColumn28.Visible = True
        Me.GridColumn28.VisibleIndex = 27
        Me.GridColumn29.Caption = "Grid Column29"
        Me.GridColumn29.Visible = True
        Me.GridColumn29.VisibleIndex = 28
        Me.GridColumn30.Caption = "Grid Column30"
        Me.GridColumn30.Visible = True
        Me.GridColumn30.VisibleIndex = 29
        Me.GridColumn8.Caption = "Grid Column8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 30
        Me.GridColumn17.Caption = "Grid Column17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 31
        Me.GridColumn31.Caption = "Grid Column31"
        Me.GridColumn31.Visible = True
        Me.GridColumn31.VisibleIndex = 32
        Me.GridColumn32.Caption = "Grid Column32"
        Me.GridColumn32.Visible = True
        Me.GridColumn32.VisibleIndex = 33
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        Me.XtraTabPage1.Text = "Xtra Tab Page1"
        Me.XtraTabPage2.Text = "Xtra Tab Page2"
        Me.GroupControl1.Location = New System.Drawing.Point(12, 40)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(240, 22)
        Me.cmdSalir.Location = New System.Drawing.Point(272, 40)
        Me.cmdSalir.Name = "cmdSalir"
        Me.cmdSalir.Size = New System.Drawing.Size(240, 22)
        Me.cmdSalir.Text = "Salir"
        Me.LabelControl6.Location = New System.Drawing.Point(532, 40)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl6.Text = "Label Control6"
        Me.LabelControl5.Location = New System.Drawing.Point(12, 70)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl5.Text = "Label Control5"
        Me.deFechaFin.Location = New System.Drawing.Point(272, 70)
        Me.deFechaFin.Name = "deFechaFin"
        Me.deFechaFin.Size = New System.Drawing.Size(240, 22)
        Me.deFechaInicio.Location = New System.Drawing.Point(532, 70)
        Me.deFechaInicio.Name = "deFechaInicio"
        Me.deFechaInicio.Size = New System.Drawing.Size(240, 22)
        Me.chSepPendientes.Location = New System.Drawing.Point(12, 100)
        Me.chSepPendientes.Name = "chSepPendientes"
        Me.chSepPendientes.Size = New System.Drawing.Size(240, 22)
        Me.chSepPendientes.Text = "ch Sep Pendientes"
        Me.cbAlmacen.Location = New System.Drawing.Point(272, 100)
        Me.cbAlmacen.Name = "cbAlmacen"
        Me.cbAlmacen.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl7.Location = New System.Drawing.Point(532, 100)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl7.Text = "Label Control7"
        Me.GroupControl3.Location = New System.Drawing.Point(12, 130)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(240, 22)
        Me.GroupControl2.Location = New System.Drawing.Point(272, 130)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(240, 22)
        Me.GridControl1.Location = New System.Drawing.Point(12, 160)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(760, 300)
        Me.XtraTabControl1.Location = New System.Drawing.Point(12, 470)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.Size = New System.Drawing.Size(760, 300)
        Me.GridControl2.Location = New System.Drawing.Point(12, 780)
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(760, 300)
        Me.GridControl3.Location = New System.Drawing.Point(12, 1090)
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.Size = New System.Drawing.Size(760, 300)
        Me.GridControl4.Location = New System.Drawing.Point(12, 1400)
        Me.GridControl4.Name = "GridControl4"
        Me.GridControl4.Size = New System.Drawing.Size(760, 300)
        Me.SplitContainerControl1.Location = New System.Drawing.Point(12, 1710)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(760, 300)
        Me.SplitContainerControl2.Location = New System.Drawing.Point(12, 2020)
        Me.SplitContainerControl2.Name = "SplitContainerControl2"
        Me.SplitContainerControl2.Size = New System.Drawing.Size(760, 300)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.deFechaFin)
        Me.Controls.Add(Me.deFechaInicio)
        Me.Controls.Add(Me.chSepPendientes)
        Me.Controls.Add(Me.GridControl2)
        Me.Controls.Add(Me.cbAlmacen)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.GridControl3)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GridControl4)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.SplitContainerControl2)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.ClientSize = New System.Drawing.Size(784, 2370)
        Me.Name = "PartesAlmacen"
        Me.Text = "Partes Almacen"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
