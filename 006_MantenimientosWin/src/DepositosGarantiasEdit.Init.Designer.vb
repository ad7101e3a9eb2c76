' Written for the build: the form's first designer code is lost; this lays out plainly the controls its code uses.
Partial Class DepositosGarantiasEdit
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl()
        Me.txtImportePrestamo = New DevExpress.XtraEditors.TextEdit()
        Me.cboGarantia = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.txtGlosa = New DevExpress.XtraEditors.TextEdit()
        Me.deFechaInicio = New DevExpress.XtraEditors.DateEdit()
        Me.cboClientes = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.btnGuardar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.txtDireccion = New DevExpress.XtraEditors.TextEdit()
        Me.txtRuc = New DevExpress.XtraEditors.TextEdit()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.ClipboardBar1 = New DevExpress.XtraRichEdit.UI.ClipboardBar()
        Me.FontBar1 = New DevExpress.XtraRichEdit.UI.FontBar()
        Me.ParagraphBar1 = New DevExpress.XtraRichEdit.UI.ParagraphBar()
        Me.SetSesquialteralParagraphSpacingItem1 = New DevExpress.XtraRichEdit.UI.SetSesquialteralParagraphSpacingItem()
        Me.SetDoubleParagraphSpacingItem1 = New DevExpress.XtraRichEdit.UI.SetDoubleParagraphSpacingItem()
        Me.ShowLineSpacingFormItem1 = New DevExpress.XtraRichEdit.UI.ShowLineSpacingFormItem()
        Me.AddSpacingBeforeParagraphItem1 = New DevExpress.XtraRichEdit.UI.AddSpacingBeforeParagraphItem()
        Me.RemoveSpacingBeforeParagraphItem1 = New DevExpress.XtraRichEdit.UI.RemoveSpacingBeforeParagraphItem()
        Me.AddSpacingAfterParagraphItem1 = New DevExpress.XtraRichEdit.UI.AddSpacingAfterParagraphItem()
        Me.RemoveSpacingAfterParagraphItem1 = New DevExpress.XtraRichEdit.UI.RemoveSpacingAfterParagraphItem()
        Me.ToggleBulletedListItem1 = New DevExpress.XtraRichEdit.UI.ToggleBulletedListItem()
        Me.ToggleNumberingListItem1 = New DevExpress.XtraRichEdit.UI.ToggleNumberingListItem()
        Me.ToggleMultiLevelListItem1 = New DevExpress.XtraRichEdit.UI.ToggleMultiLevelListItem()
        Me.DecreaseIndentItem1 = New DevExpress.XtraRichEdit.UI.DecreaseIndentItem()
        Me.IncreaseIndentItem1 = New DevExpress.XtraRichEdit.UI.IncreaseIndentItem()
        Me.ToggleShowWhitespaceItem1 = New DevExpress.XtraRichEdit.UI.ToggleShowWhitespaceItem()
        Me.ShowParagraphFormItem1 = New DevExpress.XtraRichEdit.UI.ShowParagraphFormItem()
        Me.ChangeStyleItem1 = New DevExpress.XtraRichEdit.UI.ChangeStyleItem()
        Me.RepositoryItemRichEditStyleEdit1 = New DevExpress.XtraRichEdit.Design.RepositoryItemRichEditStyleEdit()
        Me.FindItem1 = New DevExpress.XtraRichEdit.UI.FindItem()
        Me.ReplaceItem1 = New DevExpress.XtraRichEdit.UI.ReplaceItem()
        Me.RichEditBarController1 = New DevExpress.XtraRichEdit.UI.RichEditBarController()
        Me.reContrato = New DevExpress.XtraRichEdit.RichEditControl()
        Me.GridControl4 = New DevExpress.XtraGrid.GridControl()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnAgregar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cbUM = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.ColCajas = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColBotellas = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtDec = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.ColCantidad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cbPartida = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnEliminar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.deFechaEmision = New DevExpress.XtraEditors.DateEdit()
        Me.rgTipo = New DevExpress.XtraEditors.RadioGroup()
        Me.cbCaja = New DevExpress.XtraEditors.LookUpEdit()
        Me.txtImporte = New DevExpress.XtraEditors.TextEdit()
        Me.txtNumeroOperacion = New DevExpress.XtraEditors.TextEdit()
        Me.cboVendedor = New Mantenimientos.Win.UC_Buscador_Nuevo()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SuspendLayout()
        Me.BarManager1.Form = Me
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1, Me.ClipboardBar1, Me.FontBar1, Me.ParagraphBar1})
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnGuardar, Me.btnSalir, Me.SetSesquialteralParagraphSpacingItem1, Me.SetDoubleParagraphSpacingItem1, Me.ShowLineSpacingFormItem1, Me.AddSpacingBeforeParagraphItem1, Me.RemoveSpacingBeforeParagraphItem1, Me.AddSpacingAfterParagraphItem1, Me.RemoveSpacingAfterParagraphItem1, Me.ToggleBulletedListItem1, Me.ToggleNumberingListItem1, Me.ToggleMultiLevelListItem1, Me.DecreaseIndentItem1, Me.IncreaseIndentItem1, Me.ToggleShowWhitespaceItem1, Me.ShowParagraphFormItem1, Me.ChangeStyleItem1, Me.FindItem1, Me.ReplaceItem1, Me.btnAgregar, Me.btnEliminar})
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.Bar1.BarName = "Bar1"
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnGuardar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir), New DevExpress.XtraBars.LinkPersistInfo(Me.SetSesquialteralParagraphSpacingItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetDoubleParagraphSpacingItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ShowLineSpacingFormItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.AddSpacingBeforeParagraphItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.RemoveSpacingBeforeParagraphItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.AddSpacingAfterParagraphItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.RemoveSpacingAfterParagraphItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleBulletedListItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleNumberingListItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleMultiLevelListItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.DecreaseIndentItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.IncreaseIndentItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleShowWhitespaceItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ShowParagraphFormItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ChangeStyleItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.FindItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ReplaceItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAgregar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnEliminar)})
        Me.Bar1.Text = "Bar1"
        Me.ClipboardBar1.BarName = "ClipboardBar1"
        Me.ClipboardBar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.ClipboardBar1.Text = "ClipboardBar1"
        Me.FontBar1.BarName = "FontBar1"
        Me.FontBar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.FontBar1.Text = "FontBar1"
        Me.ParagraphBar1.BarName = "ParagraphBar1"
        Me.ParagraphBar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.ParagraphBar1.Text = "ParagraphBar1"
        Me.btnGuardar.Caption = "Guardar"
        Me.btnSalir.Caption = "Salir"
        Me.SetSesquialteralParagraphSpacingItem1.Caption = "Set Sesquialteral Paragraph Spacing Item1"
        Me.SetDoubleParagraphSpacingItem1.Caption = "Set Double Paragraph Spacing Item1"
        Me.ShowLineSpacingFormItem1.Caption = "Show Line Spacing Form Item1"
        Me.AddSpacingBeforeParagraphItem1.Caption = "Add Spacing Before Paragraph Item1"
        Me.RemoveSpacingBeforeParagraphItem1.Caption = "Remove Spacing Before Paragraph Item1"
        Me.AddSpacingAfterParagraphItem1.Caption = "Add Spacing After Paragraph Item1"
        Me.RemoveSpacingAfterParagraphItem1.Caption = "Remove Spacing After Paragraph Item1"
        Me.ToggleBulletedListItem1.Caption = "Toggle Bulleted List Item1"
        Me.ToggleNumberingListItem1.Caption = "Toggle Numbering List Item1"
        Me.ToggleMultiLevelListItem1.Caption = "Toggle Multi Level List Item1"
        Me.DecreaseIndentItem1.Caption = "Decrease Indent Item1"
        Me.IncreaseIndentItem1.Caption = "Increase Indent Item1"
        Me.ToggleShowWhitespaceItem1.Caption = "Toggle Show Whitespace Item1"
        Me.ShowParagraphFormItem1.Caption = "Show Paragraph Form Item1"
        Me.ChangeStyleItem1.Caption = "Change Style Item1"
        Me.FindItem1.Caption = "Find Item1"
        Me.ReplaceItem1.Caption = "Replace Item1"
        Me.btnAgregar.Caption = "Agregar"
        Me.btnEliminar.Caption = "Eliminar"
        Me.GridControl4.MainView = Me.GridView4
        Me.GridView4.GridControl = Me.GridControl4
        Me.GridControl1.MainView = Me.GridView1
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridControl4.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemRichEditStyleEdit1, Me.cbUM, Me.txtDec, Me.cbPartida})
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn13, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.ColCajas, Me.ColBotellas, Me.GridColumn11, Me.ColCantidad, Me.GridColumn1, Me.GridColumn2})
        Me.GridColumn13.Caption = "Grid Column13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 0
        Me.GridColumn5.Caption = "Grid Column5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 1
        Me.GridColumn6.Caption = "Grid Column6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 2
        Me.GridColumn7.Caption = "Grid Column7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 3
        Me.ColCajas.Caption = "Cajas"
        Me.ColCajas.FieldName = "Cajas"
        Me.ColCajas.Visible = True
        Me.ColCajas.VisibleIndex = 4
        Me.ColBotellas.Caption = "Botellas"
        Me.ColBotellas.FieldName = "Botellas"
        Me.ColBotellas.Visible = True
        Me.ColBotellas.VisibleIndex = 5
        Me.GridColumn11.Caption = "Grid Column11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 6
        Me.ColCantidad.Caption = "Cantidad"
        Me.ColCantidad.FieldName = "Cantidad"
        Me.ColCantidad.Visible = True
        Me.ColCantidad.VisibleIndex = 7
        Me.GridColumn1.Caption = "Grid Column1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 8
        Me.GridColumn2.Caption = "Grid Column2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 9
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage4})
        Me.XtraTabPage1.Text = "Xtra Tab Page1"
        Me.XtraTabPage2.Text = "Xtra Tab Page2"
        Me.XtraTabPage3.Text = "Xtra Tab Page3"
        Me.XtraTabPage4.Text = "Xtra Tab Page4"
        Me.txtImportePrestamo.Location = New System.Drawing.Point(12, 40)
        Me.txtImportePrestamo.Name = "txtImportePrestamo"
        Me.txtImportePrestamo.Size = New System.Drawing.Size(240, 22)
        Me.cboGarantia.Location = New System.Drawing.Point(272, 40)
        Me.cboGarantia.Name = "cboGarantia"
        Me.cboGarantia.Size = New System.Drawing.Size(240, 22)
        Me.txtGlosa.Location = New System.Drawing.Point(532, 40)
        Me.txtGlosa.Name = "txtGlosa"
        Me.txtGlosa.Size = New System.Drawing.Size(240, 22)
        Me.deFechaInicio.Location = New System.Drawing.Point(12, 70)
        Me.deFechaInicio.Name = "deFechaInicio"
        Me.deFechaInicio.Size = New System.Drawing.Size(240, 22)
        Me.cboClientes.Location = New System.Drawing.Point(272, 70)
        Me.cboClientes.Name = "cboClientes"
        Me.cboClientes.Size = New System.Drawing.Size(240, 22)
        Me.txtDireccion.Location = New System.Drawing.Point(532, 70)
        Me.txtDireccion.Name = "txtDireccion"
        Me.txtDireccion.Size = New System.Drawing.Size(240, 22)
        Me.txtRuc.Location = New System.Drawing.Point(12, 100)
        Me.txtRuc.Name = "txtRuc"
        Me.txtRuc.Size = New System.Drawing.Size(240, 22)
        Me.reContrato.Location = New System.Drawing.Point(272, 100)
        Me.reContrato.Name = "reContrato"
        Me.reContrato.Size = New System.Drawing.Size(240, 22)
        Me.GroupBox1.Location = New System.Drawing.Point(532, 100)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl8.Location = New System.Drawing.Point(12, 130)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl8.Text = "Label Control8"
        Me.LabelControl9.Location = New System.Drawing.Point(272, 130)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl9.Text = "Label Control9"
        Me.LabelControl10.Location = New System.Drawing.Point(532, 130)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl10.Text = "Label Control10"
        Me.LabelControl11.Location = New System.Drawing.Point(12, 160)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl11.Text = "Label Control11"
        Me.LabelControl12.Location = New System.Drawing.Point(272, 160)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(240, 22)
        Me.LabelControl12.Text = "Label Control12"
        Me.deFechaEmision.Location = New System.Drawing.Point(532, 160)
        Me.deFechaEmision.Name = "deFechaEmision"
        Me.deFechaEmision.Size = New System.Drawing.Size(240, 22)
        Me.rgTipo.Location = New System.Drawing.Point(12, 190)
        Me.rgTipo.Name = "rgTipo"
        Me.rgTipo.Size = New System.Drawing.Size(240, 22)
        Me.cbCaja.Location = New System.Drawing.Point(272, 190)
        Me.cbCaja.Name = "cbCaja"
        Me.cbCaja.Size = New System.Drawing.Size(240, 22)
        Me.txtImporte.Location = New System.Drawing.Point(532, 190)
        Me.txtImporte.Name = "txtImporte"
        Me.txtImporte.Size = New System.Drawing.Size(240, 22)
        Me.txtNumeroOperacion.Location = New System.Drawing.Point(12, 220)
        Me.txtNumeroOperacion.Name = "txtNumeroOperacion"
        Me.txtNumeroOperacion.Size = New System.Drawing.Size(240, 22)
        Me.cboVendedor.Location = New System.Drawing.Point(272, 220)
        Me.cboVendedor.Name = "cboVendedor"
        Me.cboVendedor.Size = New System.Drawing.Size(240, 22)
        Me.XtraTabControl1.Location = New System.Drawing.Point(12, 250)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.Size = New System.Drawing.Size(760, 300)
        Me.GridControl4.Location = New System.Drawing.Point(12, 560)
        Me.GridControl4.Name = "GridControl4"
        Me.GridControl4.Size = New System.Drawing.Size(760, 300)
        Me.GridControl1.Location = New System.Drawing.Point(12, 870)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(760, 300)
        Me.Controls.Add(Me.txtImportePrestamo)
        Me.Controls.Add(Me.cboGarantia)
        Me.Controls.Add(Me.txtGlosa)
        Me.Controls.Add(Me.deFechaInicio)
        Me.Controls.Add(Me.cboClientes)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.txtDireccion)
        Me.Controls.Add(Me.txtRuc)
        Me.Controls.Add(Me.reContrato)
        Me.Controls.Add(Me.GridControl4)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.LabelControl11)
        Me.Controls.Add(Me.LabelControl12)
        Me.Controls.Add(Me.deFechaEmision)
        Me.Controls.Add(Me.rgTipo)
        Me.Controls.Add(Me.cbCaja)
        Me.Controls.Add(Me.txtImporte)
        Me.Controls.Add(Me.txtNumeroOperacion)
        Me.Controls.Add(Me.cboVendedor)
        Me.Controls.Add(Me.barDockControlTop)
        Me.ClientSize = New System.Drawing.Size(784, 1220)
        Me.Name = "DepositosGarantiasEdit"
        Me.Text = "Depositos Garantias Edit"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
