Partial Class ImportacionesEdit
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition2 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition3 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        '
        'gvProductos
        '
        Me.gvProductos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn51, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn30, Me.GridColumn31, Me.GridColumn44, Me.GridColumn52})
        Me.gvProductos.GridControl = Me.gcProductos
        Me.gvProductos.Name = "gvProductos"
        Me.gvProductos.OptionsBehavior.Editable = False
        Me.gvProductos.OptionsView.ColumnAutoWidth = False
        Me.gvProductos.OptionsView.ShowAutoFilterRow = True
        Me.gvProductos.OptionsView.ShowFooter = True
        Me.gvProductos.OptionsView.ShowGroupPanel = False
        '
        'GridColumn51
        '
        Me.GridColumn51.Caption = "Nro Orden"
        Me.GridColumn51.FieldName = "documento"
        Me.GridColumn51.Name = "GridColumn51"
        Me.GridColumn51.Visible = True
        Me.GridColumn51.VisibleIndex = 0
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Código"
        Me.GridColumn9.FieldName = "codigo_producto"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 1
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Descripción"
        Me.GridColumn10.FieldName = "producto"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 2
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "U.M."
        Me.GridColumn11.ColumnEdit = Me.cboUM
        Me.GridColumn11.FieldName = "codigo_unimed"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 3
        '
        'cboUM
        '
        Me.cboUM.AutoHeight = False
        Me.cboUM.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboUM.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_unimed", "codigo_unimed", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("unidad_medida", "unidad_medida")})
        Me.cboUM.DisplayMember = "unidad_medida"
        Me.cboUM.Name = "cboUM"
        Me.cboUM.ShowFooter = False
        Me.cboUM.ShowHeader = False
        Me.cboUM.ShowLines = False
        Me.cboUM.ValueMember = "codigo_unimed"
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "P. Unit."
        Me.GridColumn12.DisplayFormat.FormatString = "#,0.00######"
        Me.GridColumn12.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn12.FieldName = "precio_fob_unitario"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 4
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Importe"
        Me.GridColumn13.DisplayFormat.FormatString = "#,0.00######"
        Me.GridColumn13.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn13.FieldName = "valor_fob"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "valor_fob", "{0:#,0.00}")})
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 6
        '
        'GridColumn30
        '
        Me.GridColumn30.Caption = "Importe S/."
        Me.GridColumn30.DisplayFormat.FormatString = "#,0.00######"
        Me.GridColumn30.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn30.FieldName = "valor_fob_total_mn"
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "valor_fob_total_mn", "{0:#,0.00}")})
        Me.GridColumn30.Visible = True
        Me.GridColumn30.VisibleIndex = 7
        '
        'GridColumn31
        '
        Me.GridColumn31.Caption = "Importe US$"
        Me.GridColumn31.DisplayFormat.FormatString = "#,0.00######"
        Me.GridColumn31.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn31.FieldName = "valor_fob_total_me"
        Me.GridColumn31.Name = "GridColumn31"
        Me.GridColumn31.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "valor_fob_total_me", "{0:#,0.00}")})
        Me.GridColumn31.Visible = True
        Me.GridColumn31.VisibleIndex = 8
        '
        'GridColumn44
        '
        Me.GridColumn44.Caption = "T C"
        Me.GridColumn44.DisplayFormat.FormatString = "#,0.00######"
        Me.GridColumn44.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn44.FieldName = "tipo_cambio"
        Me.GridColumn44.Name = "GridColumn44"
        Me.GridColumn44.Visible = True
        Me.GridColumn44.VisibleIndex = 5
        '
        'GridColumn52
        '
        Me.GridColumn52.Caption = "Cant. Atendida"
        Me.GridColumn52.FieldName = "cantidad_atendida"
        Me.GridColumn52.Name = "GridColumn52"
        Me.GridColumn52.Visible = True
        Me.GridColumn52.VisibleIndex = 9
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.LabelControl10)
        Me.XtraTabPage3.Controls.Add(Me.txtTotalME)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl9)
        Me.XtraTabPage3.Controls.Add(Me.txtTotalMN)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl8)
        Me.XtraTabPage3.Controls.Add(Me.UC_Buscador_Nuevo1)
        Me.XtraTabPage3.Controls.Add(Me.btnExpotar)
        Me.XtraTabPage3.Controls.Add(Me.btnQuitarGasto)
        Me.XtraTabPage3.Controls.Add(Me.btnRegistroCompras)
        Me.XtraTabPage3.Controls.Add(Me.gcGastos)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(1097, 635)
        Me.XtraTabPage3.Text = "ASIGNACIÓN DE GASTOS"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.LabelControl10.Location = New System.Drawing.Point(639, 588)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(56, 14)
        Me.LabelControl10.TabIndex = 18
        Me.LabelControl10.Text = "Total ME :"
        Me.LabelControl10.Visible = False
        '
        'txtTotalME
        '
        Me.txtTotalME.Location = New System.Drawing.Point(697, 588)
        Me.txtTotalME.MenuManager = Me.BarManager1
        Me.txtTotalME.Name = "txtTotalME"
        Me.txtTotalME.Size = New System.Drawing.Size(100, 20)
        Me.txtTotalME.TabIndex = 17
        Me.txtTotalME.Visible = False
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.LabelControl9.Location = New System.Drawing.Point(460, 588)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(57, 14)
        Me.LabelControl9.TabIndex = 16
        Me.LabelControl9.Text = "Total MN :"
        Me.LabelControl9.Visible = False
        '
        'txtTotalMN
        '
        Me.txtTotalMN.Location = New System.Drawing.Point(519, 588)
        Me.txtTotalMN.MenuManager = Me.BarManager1
        Me.txtTotalMN.Name = "txtTotalMN"
        Me.txtTotalMN.Size = New System.Drawing.Size(100, 20)
        Me.txtTotalMN.TabIndex = 15
        Me.txtTotalMN.Visible = False
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.LabelControl8.Location = New System.Drawing.Point(17, 19)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(105, 14)
        Me.LabelControl8.TabIndex = 14
        Me.LabelControl8.Text = "Metodo Prorrateo :"
        Me.LabelControl8.Visible = False
        '
        'UC_Buscador_Nuevo1
        '
        Me.UC_Buscador_Nuevo1.ActivaLimpiarSinBusqueda = False
        Me.UC_Buscador_Nuevo1.Agregar = False
        Me.UC_Buscador_Nuevo1.CargarTodo = False
        Me.UC_Buscador_Nuevo1.Codigo = Nothing
        Me.UC_Buscador_Nuevo1.Descripcion = Nothing
        Me.UC_Buscador_Nuevo1.Editar = False
        Me.UC_Buscador_Nuevo1.Filtro = "tipo_persona=2"
        Me.UC_Buscador_Nuevo1.Flag_Masivo = False
        Me.UC_Buscador_Nuevo1.Flag_Sede_Central = False
        Me.UC_Buscador_Nuevo1.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.UC_Buscador_Nuevo1.Location = New System.Drawing.Point(123, 15)
        Me.UC_Buscador_Nuevo1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.UC_Buscador_Nuevo1.Modulo = TelviZo.BusinessEntities.General.eModulo.Operaciones
        Me.UC_Buscador_Nuevo1.Mostrar_Codigo = False
        Me.UC_Buscador_Nuevo1.Name = "UC_Buscador_Nuevo1"
        Me.UC_Buscador_Nuevo1.Siguiente_Control = True
        Me.UC_Buscador_Nuevo1.Size = New System.Drawing.Size(484, 22)
        Me.UC_Buscador_Nuevo1.TabIndex = 13
        Me.UC_Buscador_Nuevo1.Tabla = Nothing
        Me.UC_Buscador_Nuevo1.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Proveedor
        Me.UC_Buscador_Nuevo1.VerRegistro = False
        Me.UC_Buscador_Nuevo1.Visible = False
        '
        'btnExpotar
        '
        Me.btnExpotar.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.btnExpotar.Appearance.Options.UseFont = True
        Me.btnExpotar.Location = New System.Drawing.Point(183, 579)
        Me.btnExpotar.Name = "btnExpotar"
        Me.btnExpotar.Size = New System.Drawing.Size(75, 41)
        Me.btnExpotar.TabIndex = 6
        Me.btnExpotar.Text = "Exportar"
        '
        'btnQuitarGasto
        '
        Me.btnQuitarGasto.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.btnQuitarGasto.Appearance.Options.UseFont = True
        Me.btnQuitarGasto.Location = New System.Drawing.Point(94, 579)
        Me.btnQuitarGasto.Name = "btnQuitarGasto"
        Me.btnQuitarGasto.Size = New System.Drawing.Size(84, 41)
        Me.btnQuitarGasto.TabIndex = 5
        Me.btnQuitarGasto.Text = "Quitar Gasto"
        '
        'btnRegistroCompras
        '
        Me.btnRegistroCompras.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.btnRegistroCompras.Appearance.Options.UseFont = True
        Me.btnRegistroCompras.Appearance.Options.UseTextOptions = True
        Me.btnRegistroCompras.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnRegistroCompras.Location = New System.Drawing.Point(14, 579)
        Me.btnRegistroCompras.Name = "btnRegistroCompras"
        Me.btnRegistroCompras.Size = New System.Drawing.Size(75, 41)
        Me.btnRegistroCompras.TabIndex = 3
        Me.btnRegistroCompras.Text = "Registro de Compras"
        '
        'gcGastos
        '
        Me.gcGastos.Location = New System.Drawing.Point(11, 45)
        Me.gcGastos.LookAndFeel.SkinName = "Blue"
        Me.gcGastos.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcGastos.MainView = Me.gvGastos
        Me.gcGastos.MenuManager = Me.BarManager1
        Me.gcGastos.Name = "gcGastos"
        Me.gcGastos.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkOK2, Me.cboConceptos, Me.cboMoneda, Me.cboTipoProrrateo})
        Me.gcGastos.Size = New System.Drawing.Size(1086, 528)
        Me.gcGastos.TabIndex = 2
        Me.gcGastos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvGastos})
        '
        'gvGastos
        '
        Me.gvGastos.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvGastos.Appearance.FooterPanel.Options.UseFont = True
        Me.gvGastos.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvGastos.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvGastos.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvGastos.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvGastos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn19, Me.GridColumn20, Me.GridColumn21, Me.GridColumn14, Me.GridColumn15, Me.GridColumn22, Me.GridColumn29, Me.GridColumn49})
        Me.gvGastos.GridControl = Me.gcGastos
        Me.gvGastos.Name = "gvGastos"
        Me.gvGastos.OptionsView.ColumnAutoWidth = False
        Me.gvGastos.OptionsView.ShowAutoFilterRow = True
        Me.gvGastos.OptionsView.ShowFooter = True
        Me.gvGastos.OptionsView.ShowGroupPanel = False
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Fecha"
        Me.GridColumn16.DisplayFormat.FormatString = "d"
        Me.GridColumn16.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn16.FieldName = "fecha"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 1
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Concepto"
        Me.GridColumn17.ColumnEdit = Me.cboConceptos
        Me.GridColumn17.FieldName = "idimportacion_concepto"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 2
        '
        'cboConceptos
        '
        Me.cboConceptos.AutoHeight = False
        Me.cboConceptos.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboConceptos.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idimportacion_concepto", "idimportacion_concepto", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("concepto", "concepto")})
        Me.cboConceptos.DisplayMember = "concepto"
        Me.cboConceptos.Name = "cboConceptos"
        Me.cboConceptos.ShowFooter = False
        Me.cboConceptos.ShowHeader = False
        Me.cboConceptos.ShowLines = False
        Me.cboConceptos.ValueMember = "idimportacion_concepto"
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Moneda"
        Me.GridColumn18.ColumnEdit = Me.cboMoneda
        Me.GridColumn18.FieldName = "codigo_moneda"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 4
        '
        'cboMoneda
        '
        Me.cboMoneda.AutoHeight = False
        Me.cboMoneda.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboMoneda.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_moneda", "codigo_moneda", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("moneda", "moneda")})
        Me.cboMoneda.DisplayMember = "moneda"
        Me.cboMoneda.Name = "cboMoneda"
        Me.cboMoneda.ShowFooter = False
        Me.cboMoneda.ShowHeader = False
        Me.cboMoneda.ShowLines = False
        Me.cboMoneda.ValueMember = "codigo_moneda"
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "Importe"
        Me.GridColumn19.DisplayFormat.FormatString = "#,0.00######"
        Me.GridColumn19.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn19.FieldName = "importe_total"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 5
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "T.C"
        Me.GridColumn20.DisplayFormat.FormatString = "#,0.00######"
        Me.GridColumn20.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn20.FieldName = "tipo_cambio"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 6
        '
        'GridColumn21
        '
        Me.GridColumn21.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridColumn21.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn21.Caption = "Importe MN"
        Me.GridColumn21.DisplayFormat.FormatString = "#,0.00#####"
        Me.GridColumn21.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn21.FieldName = "importe_total_mn"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.OptionsColumn.AllowEdit = False
        Me.GridColumn21.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_total_mn", "{0:#,0.00}")})
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 7
        '
        'GridColumn14
        '
        Me.GridColumn14.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridColumn14.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn14.Caption = "Importe ME"
        Me.GridColumn14.DisplayFormat.FormatString = "#,0.00#####"
        Me.GridColumn14.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn14.FieldName = "importe_total_me"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.OptionsColumn.AllowEdit = False
        Me.GridColumn14.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_total_me", "{0:#,0.00}")})
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 8
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Proveedor"
        Me.GridColumn15.FieldName = "persona"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 3
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "-"
        Me.GridColumn22.ColumnEdit = Me.chkOK2
        Me.GridColumn22.FieldName = "ok"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 0
        '
        'chkOK2
        '
        Me.chkOK2.AutoHeight = False
        Me.chkOK2.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkOK2.Name = "chkOK2"
        '
        'GridColumn29
        '
        Me.GridColumn29.Caption = "Tipo Prorrateo"
        Me.GridColumn29.ColumnEdit = Me.cboTipoProrrateo
        Me.GridColumn29.Name = "GridColumn29"
        '
        'cboTipoProrrateo
        '
        Me.cboTipoProrrateo.AutoHeight = False
        Me.cboTipoProrrateo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboTipoProrrateo.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo", "codigo", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("tipo", "tipo")})
        Me.cboTipoProrrateo.Name = "cboTipoProrrateo"
        Me.cboTipoProrrateo.ShowFooter = False
        Me.cboTipoProrrateo.ShowHeader = False
        Me.cboTipoProrrateo.ShowLines = False
        '
        'GridColumn49
        '
        Me.GridColumn49.Caption = "Glosa"
        Me.GridColumn49.FieldName = "glosa"
        Me.GridColumn49.Name = "GridColumn49"
        Me.GridColumn49.Visible = True
        Me.GridColumn49.VisibleIndex = 9
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.GroupControl7)
        Me.XtraTabPage4.Controls.Add(Me.GroupControl6)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(1097, 635)
        Me.XtraTabPage4.Text = "ASIGNACIÓN REAL DE GASTOS"
        '
        'GroupControl7
        '
        Me.GroupControl7.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl7.AppearanceCaption.Options.UseFont = True
        Me.GroupControl7.Controls.Add(Me.btnExpotarResultado)
        Me.GroupControl7.Controls.Add(Me.gcResultado)
        Me.GroupControl7.Location = New System.Drawing.Point(3, 14)
        Me.GroupControl7.LookAndFeel.SkinName = "Blue"
        Me.GroupControl7.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(1091, 316)
        Me.GroupControl7.TabIndex = 6
        Me.GroupControl7.Text = "Resultado"
        '
        'btnExpotarResultado
        '
        Me.btnExpotarResultado.Image = My.Resources.Resources.excel_24
        Me.btnExpotarResultado.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnExpotarResultado.Location = New System.Drawing.Point(1018, 25)
        Me.btnExpotarResultado.LookAndFeel.SkinName = "Blue"
        Me.btnExpotarResultado.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnExpotarResultado.Name = "btnExpotarResultado"
        Me.btnExpotarResultado.Size = New System.Drawing.Size(56, 50)
        Me.btnExpotarResultado.TabIndex = 7
        Me.btnExpotarResultado.Text = "Exportar"
        '
        'gcResultado
        '
        Me.gcResultado.Location = New System.Drawing.Point(6, 25)
        Me.gcResultado.LookAndFeel.SkinName = "Blue"
        Me.gcResultado.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcResultado.MainView = Me.gvResultado
        Me.gcResultado.MenuManager = Me.BarManager1
        Me.gcResultado.Name = "gcResultado"
        Me.gcResultado.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit3})
        Me.gcResultado.Size = New System.Drawing.Size(1005, 286)
        Me.gcResultado.TabIndex = 4
        Me.gcResultado.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvResultado})
        '
        'gvResultado
        '
        Me.gvResultado.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvResultado.Appearance.FooterPanel.Options.UseFont = True
        Me.gvResultado.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvResultado.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvResultado.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvResultado.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvResultado.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.documento, Me.GridColumn23, Me.GridColumn24, Me.GridColumn53, Me.GridColumn25, Me.GridColumn26, Me.GridColumn27, Me.GridColumn28, Me.GridColumn34, Me.colTotalValorizado, Me.colPUResultadoSoles, Me.colPUResultadoDolares, Me.colCostoUnitResultado, Me.GridColumn50, Me.GridColumn78, Me.GridColumn79})
        Me.gvResultado.GridControl = Me.gcResultado
        Me.gvResultado.Name = "gvResultado"
        Me.gvResultado.OptionsBehavior.Editable = False
        Me.gvResultado.OptionsView.ColumnAutoWidth = False
        Me.gvResultado.OptionsView.ShowAutoFilterRow = True
        Me.gvResultado.OptionsView.ShowFooter = True
        Me.gvResultado.OptionsView.ShowGroupPanel = False
        '
        'documento
        '
        Me.documento.Caption = "Nro Orden"
        Me.documento.FieldName = "documento"
        Me.documento.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.documento.Name = "documento"
        Me.documento.Visible = True
        Me.documento.VisibleIndex = 0
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "Código"
        Me.GridColumn23.FieldName = "codigo_producto"
        Me.GridColumn23.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 1
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "Cantidad"
        Me.GridColumn24.FieldName = "cantidad"
        Me.GridColumn24.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cantidad", "{0:#,0.00}")})
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 2
        '
        'GridColumn53
        '
        Me.GridColumn53.Caption = "Cant. Atendida"
        Me.GridColumn53.FieldName = "cantidad_atendida"
        Me.GridColumn53.Name = "GridColumn53"
        Me.GridColumn53.Visible = True
        Me.GridColumn53.VisibleIndex = 3
        '
        'GridColumn25
        '
        Me.GridColumn25.Caption = "P.U. Fob"
        Me.GridColumn25.DisplayFormat.FormatString = "#,0.00######"
        Me.GridColumn25.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn25.FieldName = "precio_fob_unitario"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.Visible = True
        Me.GridColumn25.VisibleIndex = 4
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "T.C."
        Me.GridColumn26.DisplayFormat.FormatString = "#,0.00######"
        Me.GridColumn26.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn26.FieldName = "tipo_cambio"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.Visible = True
        Me.GridColumn26.VisibleIndex = 5
        '
        'GridColumn27
        '
        Me.GridColumn27.Caption = "Valor Fob S/."
        Me.GridColumn27.DisplayFormat.FormatString = "#,0.00######"
        Me.GridColumn27.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn27.FieldName = "valor_fob_total_mn"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "valor_fob_total_mn", "{0:#,0.00}")})
        Me.GridColumn27.Visible = True
        Me.GridColumn27.VisibleIndex = 6
        '
        'GridColumn28
        '
        Me.GridColumn28.Caption = "Valor Fob M.E."
        Me.GridColumn28.DisplayFormat.FormatString = "#,0.00######"
        Me.GridColumn28.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn28.FieldName = "valor_fob_total_me"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "valor_fob_total_me", "{0:#,0.00}")})
        Me.GridColumn28.Visible = True
        Me.GridColumn28.VisibleIndex = 8
        '
        'GridColumn34
        '
        Me.GridColumn34.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridColumn34.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn34.Caption = "Factor Fob"
        Me.GridColumn34.DisplayFormat.FormatString = "#,0.00######"
        Me.GridColumn34.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn34.FieldName = "factor_valor_fob_mn"
        Me.GridColumn34.Name = "GridColumn34"
        Me.GridColumn34.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "factor_valor_fob_mn", "0.00")})
        Me.GridColumn34.Visible = True
        Me.GridColumn34.VisibleIndex = 9
        '
        'colTotalValorizado
        '
        Me.colTotalValorizado.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.colTotalValorizado.AppearanceCell.Options.UseBackColor = True
        Me.colTotalValorizado.Caption = "Total Valorizado"
        Me.colTotalValorizado.DisplayFormat.FormatString = "#,0.00######"
        Me.colTotalValorizado.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTotalValorizado.FieldName = "total_valorizado"
        Me.colTotalValorizado.Name = "colTotalValorizado"
        Me.colTotalValorizado.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "total_valorizado", "{0:#,0.00}")})
        Me.colTotalValorizado.Visible = True
        Me.colTotalValorizado.VisibleIndex = 10
        '
        'colPUResultadoSoles
        '
        Me.colPUResultadoSoles.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.colPUResultadoSoles.AppearanceCell.Options.UseBackColor = True
        Me.colPUResultadoSoles.Caption = "P.U. Resultado S/."
        Me.colPUResultadoSoles.DisplayFormat.FormatString = "#,0.00######"
        Me.colPUResultadoSoles.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPUResultadoSoles.FieldName = "costo_unitario_soles"
        Me.colPUResultadoSoles.Name = "colPUResultadoSoles"
        Me.colPUResultadoSoles.Visible = True
        Me.colPUResultadoSoles.VisibleIndex = 11
        '
        'colPUResultadoDolares
        '
        Me.colPUResultadoDolares.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.colPUResultadoDolares.AppearanceCell.Options.UseBackColor = True
        Me.colPUResultadoDolares.Caption = "P.U. Resultado M.E."
        Me.colPUResultadoDolares.DisplayFormat.FormatString = "#,0.00######"
        Me.colPUResultadoDolares.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPUResultadoDolares.FieldName = "costo_unitario_dolares"
        Me.colPUResultadoDolares.Name = "colPUResultadoDolares"
        Me.colPUResultadoDolares.Visible = True
        Me.colPUResultadoDolares.VisibleIndex = 12
        '
        'colCostoUnitResultado
        '
        Me.colCostoUnitResultado.Caption = "Costo Unit Resultado"
        Me.colCostoUnitResultado.DisplayFormat.FormatString = "#,0.00######"
        Me.colCostoUnitResultado.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCostoUnitResultado.FieldName = "costo_unitario_resultado"
        Me.colCostoUnitResultado.Name = "colCostoUnitResultado"
        Me.colCostoUnitResultado.Visible = True
        Me.colCostoUnitResultado.VisibleIndex = 13
        '
        'GridColumn50
        '
        Me.GridColumn50.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridColumn50.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn50.Caption = "Valor FOB US$"
        Me.GridColumn50.DisplayFormat.FormatString = "#,0.00######"
        Me.GridColumn50.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn50.FieldName = "importe_fob_dolares"
        Me.GridColumn50.Name = "GridColumn50"
        Me.GridColumn50.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_fob_dolares", "{0:#,0.00}")})
        Me.GridColumn50.Visible = True
        Me.GridColumn50.VisibleIndex = 7
        '
        'GridColumn78
        '
        Me.GridColumn78.Caption = "GridColumn78"
        Me.GridColumn78.FieldName = "totalcostounitariosoles"
        Me.GridColumn78.Name = "GridColumn78"
        '
        'GridColumn79
        '
        Me.GridColumn79.Caption = "GridColumn79"
        Me.GridColumn79.FieldName = "totalcostounitariodolares"
        Me.GridColumn79.Name = "GridColumn79"
        '
        'RepositoryItemCheckEdit3
        '
        Me.RepositoryItemCheckEdit3.AutoHeight = False
        Me.RepositoryItemCheckEdit3.Name = "RepositoryItemCheckEdit3"
        '
        'GroupControl6
        '
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.Controls.Add(Me.lblMensaje)
        Me.GroupControl6.Controls.Add(Me.btnExportarPE)
        Me.GroupControl6.Controls.Add(Me.gcParteEntrada)
        Me.GroupControl6.Controls.Add(Me.btnRecalcular)
        Me.GroupControl6.Location = New System.Drawing.Point(3, 341)
        Me.GroupControl6.LookAndFeel.SkinName = "Blue"
        Me.GroupControl6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(1091, 300)
        Me.GroupControl6.TabIndex = 5
        Me.GroupControl6.Text = "Partes de Entrada"
        '
        'lblMensaje
        '
        Me.lblMensaje.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblMensaje.Location = New System.Drawing.Point(6, 274)
        Me.lblMensaje.Name = "lblMensaje"
        Me.lblMensaje.Size = New System.Drawing.Size(97, 16)
        Me.lblMensaje.TabIndex = 9
        Me.lblMensaje.Text = "LabelControl24"
        '
        'btnExportarPE
        '
        Me.btnExportarPE.Image = My.Resources.Resources.excel_24
        Me.btnExportarPE.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnExportarPE.Location = New System.Drawing.Point(1018, 81)
        Me.btnExportarPE.LookAndFeel.SkinName = "Blue"
        Me.btnExportarPE.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnExportarPE.Name = "btnExportarPE"
        Me.btnExportarPE.Size = New System.Drawing.Size(56, 50)
        Me.btnExportarPE.TabIndex = 8
        Me.btnExportarPE.Text = "Exportar"
        '
        'gcParteEntrada
        '
        Me.gcParteEntrada.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gcParteEntrada.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.gcParteEntrada.Location = New System.Drawing.Point(6, 25)
        Me.gcParteEntrada.LookAndFeel.SkinName = "Blue"
        Me.gcParteEntrada.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcParteEntrada.MainView = Me.gvParteEntrada
        Me.gcParteEntrada.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.gcParteEntrada.Name = "gcParteEntrada"
        Me.gcParteEntrada.Size = New System.Drawing.Size(1005, 243)
        Me.gcParteEntrada.TabIndex = 7
        Me.gcParteEntrada.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvParteEntrada})
        '
        'gvParteEntrada
        '
        Me.gvParteEntrada.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvParteEntrada.Appearance.FooterPanel.Options.UseFont = True
        Me.gvParteEntrada.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvParteEntrada.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvParteEntrada.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvParteEntrada.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvParteEntrada.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn35, Me.GridColumn36, Me.GridColumn37, Me.GridColumn38, Me.GridColumn39, Me.GridColumn40, Me.colCodEstado, Me.GridColumn41, Me.colCantidad, Me.GridColumn42, Me.GridColumn43, Me.GridColumn45, Me.GridColumn46, Me.GridColumn47, Me.GridColumn48})
        Me.gvParteEntrada.FixedLineWidth = 1
        Me.gvParteEntrada.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        StyleFormatCondition1.ApplyToRow = True
        StyleFormatCondition1.Column = Me.colCodEstado
        StyleFormatCondition1.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition1.Value1 = "10"
        StyleFormatCondition2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Strikeout)
        StyleFormatCondition2.Appearance.Options.UseFont = True
        StyleFormatCondition2.ApplyToRow = True
        StyleFormatCondition2.Column = Me.colCodEstado
        StyleFormatCondition2.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition2.Value1 = "05"
        StyleFormatCondition3.ApplyToRow = True
        StyleFormatCondition3.Column = Me.colCodEstado
        StyleFormatCondition3.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition3.Value1 = "23"
        Me.gvParteEntrada.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition1, StyleFormatCondition2, StyleFormatCondition3})
        Me.gvParteEntrada.GridControl = Me.gcParteEntrada
        Me.gvParteEntrada.GroupFormat = "{2}  {1}"
        Me.gvParteEntrada.GroupPanelText = "Arrastre aqui las columnas que desea agrupar"
        Me.gvParteEntrada.Name = "gvParteEntrada"
        Me.gvParteEntrada.OptionsBehavior.AllowIncrementalSearch = True
        Me.gvParteEntrada.OptionsBehavior.Editable = False
        Me.gvParteEntrada.OptionsPrint.AutoWidth = False
        Me.gvParteEntrada.OptionsPrint.PrintDetails = True
        Me.gvParteEntrada.OptionsPrint.PrintFilterInfo = True
        Me.gvParteEntrada.OptionsSelection.MultiSelect = True
        Me.gvParteEntrada.OptionsView.AutoCalcPreviewLineCount = True
        Me.gvParteEntrada.OptionsView.ColumnAutoWidth = False
        Me.gvParteEntrada.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.SmartTag
        Me.gvParteEntrada.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.gvParteEntrada.OptionsView.ShowFooter = True
        Me.gvParteEntrada.OptionsView.ShowGroupPanel = False
        '
        'GridColumn35
        '
        Me.GridColumn35.Caption = "idkardex"
        Me.GridColumn35.FieldName = "idkardex"
        Me.GridColumn35.Name = "GridColumn35"
        Me.GridColumn35.Width = 62
        '
        'GridColumn36
        '
        Me.GridColumn36.Caption = "Documento"
        Me.GridColumn36.FieldName = "documento"
        Me.GridColumn36.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn36.Name = "GridColumn36"
        Me.GridColumn36.Visible = True
        Me.GridColumn36.VisibleIndex = 0
        Me.GridColumn36.Width = 77
        '
        'GridColumn37
        '
        Me.GridColumn37.Caption = "Fecha"
        Me.GridColumn37.DisplayFormat.FormatString = "d"
        Me.GridColumn37.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn37.FieldName = "fecha"
        Me.GridColumn37.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn37.GroupFormat.FormatString = "d"
        Me.GridColumn37.GroupFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn37.Name = "GridColumn37"
        Me.GridColumn37.Visible = True
        Me.GridColumn37.VisibleIndex = 1
        Me.GridColumn37.Width = 45
        '
        'GridColumn38
        '
        Me.GridColumn38.Caption = "Razón Social / Nombre"
        Me.GridColumn38.FieldName = "persona"
        Me.GridColumn38.Name = "GridColumn38"
    End Sub

End Class
