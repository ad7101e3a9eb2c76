' The form's first designer code is lost; this lays out plainly the controls its code uses.
Partial Class DepositosGarantiasEdit
    Private components As System.ComponentModel.IContainer
    Friend WithEvents LabelControl1, LabelControl2, LabelControl3, LabelControl4, LabelControl5, LabelControl6, LabelControl7 As DevExpress.XtraEditors.LabelControl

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
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.SuspendLayout()
        Me.BarManager1.Form = Me
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1, Me.ClipboardBar1, Me.FontBar1, Me.ParagraphBar1})
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnGuardar, Me.btnSalir, Me.SetSesquialteralParagraphSpacingItem1, Me.SetDoubleParagraphSpacingItem1, Me.ShowLineSpacingFormItem1, Me.AddSpacingBeforeParagraphItem1, Me.RemoveSpacingBeforeParagraphItem1, Me.AddSpacingAfterParagraphItem1, Me.RemoveSpacingAfterParagraphItem1, Me.ToggleBulletedListItem1, Me.ToggleNumberingListItem1, Me.ToggleMultiLevelListItem1, Me.DecreaseIndentItem1, Me.IncreaseIndentItem1, Me.ToggleShowWhitespaceItem1, Me.ShowParagraphFormItem1, Me.ChangeStyleItem1, Me.FindItem1, Me.ReplaceItem1, Me.btnAgregar, Me.btnEliminar})
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.Bar1.BarName = "Bar1"
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnAgregar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnEliminar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnGuardar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar1.Text = "Bar1"
        Me.ParagraphBar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.SetSesquialteralParagraphSpacingItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetDoubleParagraphSpacingItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ShowLineSpacingFormItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.AddSpacingBeforeParagraphItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.RemoveSpacingBeforeParagraphItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.AddSpacingAfterParagraphItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.RemoveSpacingAfterParagraphItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleBulletedListItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleNumberingListItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleMultiLevelListItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.DecreaseIndentItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.IncreaseIndentItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleShowWhitespaceItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ShowParagraphFormItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ChangeStyleItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.FindItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ReplaceItem1)})
        Me.ClipboardBar1.BarName = "ClipboardBar1"
        Me.ClipboardBar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.FontBar1.BarName = "FontBar1"
        Me.FontBar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.ParagraphBar1.BarName = "ParagraphBar1"
        Me.ParagraphBar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.btnAgregar.Caption = "Agregar"
        Me.btnEliminar.Caption = "Eliminar"
        Me.btnGuardar.Caption = "Guardar"
        Me.btnSalir.Caption = "Salir"
        Me.SetSesquialteralParagraphSpacingItem1.Caption = "Interlineado 1,5"
        Me.SetDoubleParagraphSpacingItem1.Caption = "Interlineado doble"
        Me.ShowLineSpacingFormItem1.Caption = "Interlineado..."
        Me.AddSpacingBeforeParagraphItem1.Caption = "Espacio antes"
        Me.RemoveSpacingBeforeParagraphItem1.Caption = "Quitar espacio antes"
        Me.AddSpacingAfterParagraphItem1.Caption = "Espacio después"
        Me.RemoveSpacingAfterParagraphItem1.Caption = "Quitar espacio después"
        Me.ToggleBulletedListItem1.Caption = "Viñetas"
        Me.ToggleNumberingListItem1.Caption = "Numeración"
        Me.ToggleMultiLevelListItem1.Caption = "Lista multinivel"
        Me.DecreaseIndentItem1.Caption = "Reducir sangría"
        Me.IncreaseIndentItem1.Caption = "Aumentar sangría"
        Me.ToggleShowWhitespaceItem1.Caption = "Mostrar espacios"
        Me.ShowParagraphFormItem1.Caption = "Párrafo..."
        Me.ChangeStyleItem1.Caption = "Estilo"
        Me.FindItem1.Caption = "Buscar"
        Me.ReplaceItem1.Caption = "Reemplazar"
        Me.GridControl4.MainView = Me.GridView4
        Me.GridView4.GridControl = Me.GridControl4
        Me.GridControl1.MainView = Me.GridView1
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemRichEditStyleEdit1, Me.cbUM, Me.txtDec, Me.cbPartida})
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn13, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.ColCajas, Me.ColBotellas, Me.ColCantidad, Me.GridColumn1})
        Me.GridColumn13.Caption = "Item"
        Me.GridColumn13.FieldName = "secuencia"
        Me.GridColumn13.OptionsColumn.AllowEdit = False
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 0
        Me.GridColumn5.Caption = "Código"
        Me.GridColumn5.FieldName = "codigo_producto"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 1
        Me.GridColumn6.Caption = "Producto"
        Me.GridColumn6.FieldName = "producto"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 2
        Me.GridColumn7.Caption = "U.M."
        Me.GridColumn7.FieldName = "codigo_unimed"
        Me.GridColumn7.ColumnEdit = Me.cbUM
        Me.GridColumn7.OptionsColumn.AllowEdit = False
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 3
        Me.ColCajas.Caption = "Cajas"
        Me.ColCajas.FieldName = "cajas"
        Me.ColCajas.Visible = True
        Me.ColCajas.VisibleIndex = 4
        Me.ColBotellas.Caption = "Botellas"
        Me.ColBotellas.FieldName = "botellas"
        Me.ColBotellas.Visible = True
        Me.ColBotellas.VisibleIndex = 5
        Me.ColCantidad.Caption = "Cantidad"
        Me.ColCantidad.FieldName = "cantidad"
        Me.ColCantidad.ColumnEdit = Me.txtDec
        Me.ColCantidad.Visible = True
        Me.ColCantidad.VisibleIndex = 6
        Me.GridColumn1.Caption = "Importe"
        Me.GridColumn1.FieldName = "importe"
        Me.GridColumn1.ColumnEdit = Me.txtDec
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 7
        Me.cbUM.DisplayMember = "unidad_medida"
        Me.cbUM.ValueMember = "codigo_unimed"
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage4})
        Me.XtraTabPage1.Text = "Productos"
        Me.XtraTabPage2.Text = "Ingreso a Caja"
        Me.XtraTabPage3.Text = "Depósitos"
        Me.XtraTabPage4.Text = "Contrato"
        Me.LabelControl1.Location = New System.Drawing.Point(12, 43)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Text = "Cliente :"
        Me.cboClientes.Location = New System.Drawing.Point(100, 40)
        Me.cboClientes.Name = "cboClientes"
        Me.cboClientes.Size = New System.Drawing.Size(330, 22)
        Me.LabelControl2.Location = New System.Drawing.Point(450, 43)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Text = "RUC / DNI :"
        Me.txtRuc.Location = New System.Drawing.Point(530, 40)
        Me.txtRuc.Name = "txtRuc"
        Me.txtRuc.Size = New System.Drawing.Size(150, 22)
        Me.LabelControl3.Location = New System.Drawing.Point(12, 71)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Text = "Dirección :"
        Me.txtDireccion.Location = New System.Drawing.Point(100, 68)
        Me.txtDireccion.Name = "txtDireccion"
        Me.txtDireccion.Size = New System.Drawing.Size(580, 22)
        Me.LabelControl4.Location = New System.Drawing.Point(12, 99)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Text = "Fecha :"
        Me.deFechaInicio.Location = New System.Drawing.Point(100, 96)
        Me.deFechaInicio.Name = "deFechaInicio"
        Me.deFechaInicio.Size = New System.Drawing.Size(130, 22)
        Me.LabelControl5.Location = New System.Drawing.Point(250, 99)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Text = "Garantía :"
        Me.cboGarantia.Location = New System.Drawing.Point(330, 96)
        Me.cboGarantia.Name = "cboGarantia"
        Me.cboGarantia.Size = New System.Drawing.Size(190, 22)
        Me.LabelControl6.Location = New System.Drawing.Point(530, 99)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Text = "Importe :"
        Me.txtImportePrestamo.Location = New System.Drawing.Point(600, 96)
        Me.txtImportePrestamo.Name = "txtImportePrestamo"
        Me.txtImportePrestamo.Size = New System.Drawing.Size(130, 22)
        Me.LabelControl7.Location = New System.Drawing.Point(12, 127)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Text = "Glosa :"
        Me.txtGlosa.Location = New System.Drawing.Point(100, 124)
        Me.txtGlosa.Name = "txtGlosa"
        Me.txtGlosa.Size = New System.Drawing.Size(630, 22)
        Me.txtRuc.Properties.ReadOnly = True
        Me.txtDireccion.Properties.ReadOnly = True
        Me.cboClientes.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Clientes
        Me.cboGarantia.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.garantias
        Me.cboVendedor.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Vendedor
        Me.XtraTabControl1.Location = New System.Drawing.Point(12, 156)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.Size = New System.Drawing.Size(760, 330)
        Me.XtraTabControl1.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Name = "GridControl1"
        Me.XtraTabPage1.Controls.Add(Me.GridControl1)
        Me.GridControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl4.Name = "GridControl4"
        Me.XtraTabPage3.Controls.Add(Me.GridControl4)
        Me.reContrato.Dock = System.Windows.Forms.DockStyle.Fill
        Me.reContrato.Name = "reContrato"
        Me.XtraTabPage4.Controls.Add(Me.reContrato)
        Me.GroupBox1.Text = "Depósito del anticipo en caja"
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(560, 200)
        Me.XtraTabPage2.Controls.Add(Me.GroupBox1)
        Me.LabelControl8.Location = New System.Drawing.Point(12, 23)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Text = "Fecha :"
        Me.deFechaEmision.Location = New System.Drawing.Point(120, 20)
        Me.deFechaEmision.Name = "deFechaEmision"
        Me.deFechaEmision.Size = New System.Drawing.Size(150, 22)
        Me.GroupBox1.Controls.Add(Me.LabelControl8)
        Me.GroupBox1.Controls.Add(Me.deFechaEmision)
        Me.LabelControl9.Location = New System.Drawing.Point(12, 53)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Text = "Caja :"
        Me.cbCaja.Location = New System.Drawing.Point(120, 50)
        Me.cbCaja.Name = "cbCaja"
        Me.cbCaja.Size = New System.Drawing.Size(300, 22)
        Me.GroupBox1.Controls.Add(Me.LabelControl9)
        Me.GroupBox1.Controls.Add(Me.cbCaja)
        Me.LabelControl10.Location = New System.Drawing.Point(12, 83)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Text = "Importe :"
        Me.txtImporte.Location = New System.Drawing.Point(120, 80)
        Me.txtImporte.Name = "txtImporte"
        Me.txtImporte.Size = New System.Drawing.Size(150, 22)
        Me.GroupBox1.Controls.Add(Me.LabelControl10)
        Me.GroupBox1.Controls.Add(Me.txtImporte)
        Me.LabelControl11.Location = New System.Drawing.Point(12, 113)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Text = "Nro. Operación :"
        Me.txtNumeroOperacion.Location = New System.Drawing.Point(120, 110)
        Me.txtNumeroOperacion.Name = "txtNumeroOperacion"
        Me.txtNumeroOperacion.Size = New System.Drawing.Size(200, 22)
        Me.GroupBox1.Controls.Add(Me.LabelControl11)
        Me.GroupBox1.Controls.Add(Me.txtNumeroOperacion)
        Me.LabelControl12.Location = New System.Drawing.Point(12, 143)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Text = "Vendedor :"
        Me.cboVendedor.Location = New System.Drawing.Point(120, 140)
        Me.cboVendedor.Name = "cboVendedor"
        Me.cboVendedor.Size = New System.Drawing.Size(300, 22)
        Me.GroupBox1.Controls.Add(Me.LabelControl12)
        Me.GroupBox1.Controls.Add(Me.cboVendedor)
        Me.rgTipo.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Anticipo"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Regularización")})
        Me.rgTipo.EditValue = 1
        Me.rgTipo.Location = New System.Drawing.Point(300, 78)
        Me.rgTipo.Name = "rgTipo"
        Me.rgTipo.Size = New System.Drawing.Size(250, 28)
        Me.GroupBox1.Controls.Add(Me.rgTipo)
        Me.cbCaja.Properties.DisplayMember = "descripcion"
        Me.cbCaja.Properties.ValueMember = "indice"
        Me.txtImporte.Properties.ReadOnly = True
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.cboClientes)
        Me.Controls.Add(Me.txtRuc)
        Me.Controls.Add(Me.txtDireccion)
        Me.Controls.Add(Me.deFechaInicio)
        Me.Controls.Add(Me.cboGarantia)
        Me.Controls.Add(Me.txtImportePrestamo)
        Me.Controls.Add(Me.txtGlosa)
        Me.Controls.Add(Me.barDockControlTop)
        Me.ClientSize = New System.Drawing.Size(784, 500)
        Me.Name = "DepositosGarantiasEdit"
        Me.Text = "Depósito en Garantía"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
