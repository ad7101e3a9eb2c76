Partial Class ImportacionesEdit
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.gvOrden.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.colflag_complementaria, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn70, Me.GridColumn71, Me.GridColumn32, Me.GridColumn33, Me.colTipoCambio, Me.colTipoCambioDolares, Me.colTipoCambioSistema, Me.colNroOrdenOrigen, Me.GridColumn69, Me.GridColumn74, Me.GridColumn75})
        Me.gvOrden.GridControl = Me.gcOrden
        Me.gvOrden.Name = "gvOrden"
        Me.gvOrden.OptionsView.ColumnAutoWidth = False
        Me.gvOrden.OptionsView.ShowFooter = True
        Me.gvOrden.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "-"
        Me.GridColumn1.ColumnEdit = Me.chkOK
        Me.GridColumn1.FieldName = "ok"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'chkOK
        '
        Me.chkOK.AutoHeight = False
        Me.chkOK.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkOK.Name = "chkOK"
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Tipo Doc."
        Me.GridColumn2.FieldName = "tipo_documento"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Nro Orden"
        Me.GridColumn3.FieldName = "documento"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        '
        'colflag_complementaria
        '
        Me.colflag_complementaria.Caption = "Complementaria"
        Me.colflag_complementaria.ColumnEdit = Me.chkComplementaria
        Me.colflag_complementaria.FieldName = "flag_complementaria"
        Me.colflag_complementaria.Name = "colflag_complementaria"
        Me.colflag_complementaria.OptionsColumn.AllowEdit = False
        Me.colflag_complementaria.Visible = True
        Me.colflag_complementaria.VisibleIndex = 3
        '
        'chkComplementaria
        '
        Me.chkComplementaria.AutoHeight = False
        Me.chkComplementaria.DisplayValueChecked = "S"
        Me.chkComplementaria.DisplayValueUnchecked = "N"
        Me.chkComplementaria.Name = "chkComplementaria"
        Me.chkComplementaria.ReadOnly = True
        Me.chkComplementaria.ValueChecked = "S"
        Me.chkComplementaria.ValueUnchecked = "N"
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Fecha Emisión"
        Me.GridColumn4.DisplayFormat.FormatString = "d"
        Me.GridColumn4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn4.FieldName = "fecha_emision"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 4
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Proveedor"
        Me.GridColumn5.FieldName = "persona"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 5
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Moneda"
        Me.GridColumn6.FieldName = "moneda"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 6
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Importe Total S/."
        Me.GridColumn7.DisplayFormat.FormatString = "#,0.00"
        Me.GridColumn7.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn7.FieldName = "importe_soles"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowEdit = False
        Me.GridColumn7.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_soles", "{0:#,0.00}")})
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 7
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Importe Total M.E."
        Me.GridColumn8.DisplayFormat.FormatString = "#,0.00"
        Me.GridColumn8.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn8.FieldName = "importe_dolares"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowEdit = False
        Me.GridColumn8.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_dolares", "{0:#,0.00}")})
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 8
        '
        'GridColumn70
        '
        Me.GridColumn70.Caption = "Importe Recepcionado S/."
        Me.GridColumn70.DisplayFormat.FormatString = "{0:#,0.00}"
        Me.GridColumn70.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn70.FieldName = "total_soles_recepcionado"
        Me.GridColumn70.Name = "GridColumn70"
        Me.GridColumn70.OptionsColumn.AllowEdit = False
        Me.GridColumn70.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "total_soles_recepcionado", "{0:#,0.00}")})
        Me.GridColumn70.Visible = True
        Me.GridColumn70.VisibleIndex = 9
        '
        'GridColumn71
        '
        Me.GridColumn71.Caption = "Importe Recepcionado M.E"
        Me.GridColumn71.DisplayFormat.FormatString = "{0:#,0.00}"
        Me.GridColumn71.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn71.FieldName = "total_dolares_recepcionado"
        Me.GridColumn71.Name = "GridColumn71"
        Me.GridColumn71.OptionsColumn.AllowEdit = False
        Me.GridColumn71.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "total_dolares_recepcionado", "{0:#,0.00}")})
        Me.GridColumn71.Visible = True
        Me.GridColumn71.VisibleIndex = 10
        '
        'GridColumn32
        '
        Me.GridColumn32.Caption = "Factura Comercial"
        Me.GridColumn32.FieldName = "factura_comercial"
        Me.GridColumn32.Name = "GridColumn32"
        Me.GridColumn32.OptionsColumn.AllowEdit = False
        Me.GridColumn32.Visible = True
        Me.GridColumn32.VisibleIndex = 11
        '
        'GridColumn33
        '
        Me.GridColumn33.Caption = "Fecha Factura"
        Me.GridColumn33.DisplayFormat.FormatString = "d"
        Me.GridColumn33.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn33.FieldName = "fecha_factura_comercial"
        Me.GridColumn33.Name = "GridColumn33"
        Me.GridColumn33.OptionsColumn.AllowEdit = False
        Me.GridColumn33.Visible = True
        Me.GridColumn33.VisibleIndex = 12
        '
        'colTipoCambio
        '
        Me.colTipoCambio.Caption = "Tipo Cambio €"
        Me.colTipoCambio.DisplayFormat.FormatString = "#,0.00###"
        Me.colTipoCambio.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTipoCambio.FieldName = "tipo_cambio"
        Me.colTipoCambio.Name = "colTipoCambio"
        Me.colTipoCambio.OptionsColumn.AllowEdit = False
        Me.colTipoCambio.Visible = True
        Me.colTipoCambio.VisibleIndex = 13
        '
        'colTipoCambioDolares
        '
        Me.colTipoCambioDolares.Caption = "Tipo Cambio US$"
        Me.colTipoCambioDolares.DisplayFormat.FormatString = "#,0.00###"
        Me.colTipoCambioDolares.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTipoCambioDolares.FieldName = "tipo_cambio_dolares"
        Me.colTipoCambioDolares.Name = "colTipoCambioDolares"
        Me.colTipoCambioDolares.OptionsColumn.AllowEdit = False
        Me.colTipoCambioDolares.Visible = True
        Me.colTipoCambioDolares.VisibleIndex = 14
        '
        'colTipoCambioSistema
        '
        Me.colTipoCambioSistema.Caption = "Tipo Cambio"
        Me.colTipoCambioSistema.DisplayFormat.FormatString = "#,0.00###"
        Me.colTipoCambioSistema.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTipoCambioSistema.FieldName = "tipo_cambio_sistema"
        Me.colTipoCambioSistema.Name = "colTipoCambioSistema"
        Me.colTipoCambioSistema.OptionsColumn.AllowEdit = False
        '
        'colNroOrdenOrigen
        '
        Me.colNroOrdenOrigen.Caption = "Nro OC Origen"
        Me.colNroOrdenOrigen.FieldName = "NroOrdenOrigen"
        Me.colNroOrdenOrigen.Name = "colNroOrdenOrigen"
        Me.colNroOrdenOrigen.OptionsColumn.AllowEdit = False
        Me.colNroOrdenOrigen.Visible = True
        Me.colNroOrdenOrigen.VisibleIndex = 15
        '
        'GridColumn69
        '
        Me.GridColumn69.Caption = "idpersona"
        Me.GridColumn69.FieldName = "idpersona"
        Me.GridColumn69.Name = "GridColumn69"
        '
        'GridColumn74
        '
        Me.GridColumn74.Caption = "Unid. Solicitada"
        Me.GridColumn74.DisplayFormat.FormatString = "{0:0.##}"
        Me.GridColumn74.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn74.FieldName = "unidad_solicitada"
        Me.GridColumn74.Name = "GridColumn74"
        Me.GridColumn74.OptionsColumn.AllowEdit = False
        Me.GridColumn74.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "unidad_solicitada", "{0:0.##}")})
        Me.GridColumn74.Visible = True
        Me.GridColumn74.VisibleIndex = 16
        '
        'GridColumn75
        '
        Me.GridColumn75.Caption = "Unid. Recepcionada"
        Me.GridColumn75.DisplayFormat.FormatString = "{0:0.##}"
        Me.GridColumn75.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn75.FieldName = "unidad_recepcionada"
        Me.GridColumn75.Name = "GridColumn75"
        Me.GridColumn75.OptionsColumn.AllowEdit = False
        Me.GridColumn75.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "unidad_recepcionada", "{0:0.##}")})
        Me.GridColumn75.Visible = True
        Me.GridColumn75.VisibleIndex = 17
        '
        'gcOrdenComplementaria
        '
        Me.gcOrdenComplementaria.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcOrdenComplementaria.Location = New System.Drawing.Point(0, 0)
        Me.gcOrdenComplementaria.LookAndFeel.SkinName = "Blue"
        Me.gcOrdenComplementaria.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcOrdenComplementaria.MainView = Me.gvOrdenComplementaria
        Me.gcOrdenComplementaria.MenuManager = Me.BarManager1
        Me.gcOrdenComplementaria.Name = "gcOrdenComplementaria"
        Me.gcOrdenComplementaria.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit2, Me.RepositoryItemCheckEdit4})
        Me.gcOrdenComplementaria.Size = New System.Drawing.Size(434, 212)
        Me.gcOrdenComplementaria.TabIndex = 9
        Me.gcOrdenComplementaria.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvOrdenComplementaria})
        '
        'gvOrdenComplementaria
        '
        Me.gvOrdenComplementaria.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvOrdenComplementaria.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvOrdenComplementaria.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvOrdenComplementaria.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvOrdenComplementaria.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn54, Me.GridColumn55, Me.GridColumn56, Me.GridColumn57, Me.GridColumn58, Me.GridColumn59, Me.GridColumn60, Me.GridColumn61, Me.GridColumn62, Me.GridColumn72, Me.GridColumn73, Me.GridColumn63, Me.GridColumn64, Me.GridColumn65, Me.GridColumn66, Me.GridColumn67, Me.GridColumn68, Me.GridColumn76, Me.GridColumn77})
        Me.gvOrdenComplementaria.GridControl = Me.gcOrdenComplementaria
        Me.gvOrdenComplementaria.Name = "gvOrdenComplementaria"
        Me.gvOrdenComplementaria.OptionsView.ColumnAutoWidth = False
        Me.gvOrdenComplementaria.OptionsView.ShowFooter = True
        Me.gvOrdenComplementaria.OptionsView.ShowGroupPanel = False
        '
        'GridColumn54
        '
        Me.GridColumn54.Caption = "-"
        Me.GridColumn54.ColumnEdit = Me.RepositoryItemCheckEdit2
        Me.GridColumn54.FieldName = "ok"
        Me.GridColumn54.Name = "GridColumn54"
        Me.GridColumn54.Visible = True
        Me.GridColumn54.VisibleIndex = 0
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        '
        'GridColumn55
        '
        Me.GridColumn55.Caption = "Tipo Doc."
        Me.GridColumn55.FieldName = "tipo_documento"
        Me.GridColumn55.Name = "GridColumn55"
        Me.GridColumn55.OptionsColumn.AllowEdit = False
        Me.GridColumn55.Visible = True
        Me.GridColumn55.VisibleIndex = 1
        '
        'GridColumn56
        '
        Me.GridColumn56.Caption = "Nro Orden"
        Me.GridColumn56.FieldName = "documento"
        Me.GridColumn56.Name = "GridColumn56"
        Me.GridColumn56.OptionsColumn.AllowEdit = False
        Me.GridColumn56.Visible = True
        Me.GridColumn56.VisibleIndex = 2
        '
        'GridColumn57
        '
        Me.GridColumn57.Caption = "Complementaria"
        Me.GridColumn57.ColumnEdit = Me.RepositoryItemCheckEdit4
        Me.GridColumn57.FieldName = "flag_complementaria"
        Me.GridColumn57.Name = "GridColumn57"
        Me.GridColumn57.OptionsColumn.AllowEdit = False
        Me.GridColumn57.Visible = True
        Me.GridColumn57.VisibleIndex = 3
        '
        'RepositoryItemCheckEdit4
        '
        Me.RepositoryItemCheckEdit4.AutoHeight = False
        Me.RepositoryItemCheckEdit4.DisplayValueChecked = "S"
        Me.RepositoryItemCheckEdit4.DisplayValueUnchecked = "N"
        Me.RepositoryItemCheckEdit4.Name = "RepositoryItemCheckEdit4"
        Me.RepositoryItemCheckEdit4.ReadOnly = True
        Me.RepositoryItemCheckEdit4.ValueChecked = "S"
        Me.RepositoryItemCheckEdit4.ValueUnchecked = "N"
        '
        'GridColumn58
        '
        Me.GridColumn58.Caption = "Fecha Emisión"
        Me.GridColumn58.DisplayFormat.FormatString = "d"
        Me.GridColumn58.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn58.FieldName = "fecha_emision"
        Me.GridColumn58.Name = "GridColumn58"
        Me.GridColumn58.OptionsColumn.AllowEdit = False
        Me.GridColumn58.Visible = True
        Me.GridColumn58.VisibleIndex = 4
        '
        'GridColumn59
        '
        Me.GridColumn59.Caption = "Proveedor"
        Me.GridColumn59.FieldName = "persona"
        Me.GridColumn59.Name = "GridColumn59"
        Me.GridColumn59.OptionsColumn.AllowEdit = False
        Me.GridColumn59.Visible = True
        Me.GridColumn59.VisibleIndex = 5
        '
        'GridColumn60
        '
        Me.GridColumn60.Caption = "Moneda"
        Me.GridColumn60.FieldName = "moneda"
        Me.GridColumn60.Name = "GridColumn60"
        Me.GridColumn60.OptionsColumn.AllowEdit = False
        Me.GridColumn60.Visible = True
        Me.GridColumn60.VisibleIndex = 6
        '
        'GridColumn61
        '
        Me.GridColumn61.Caption = "Importe Total S/."
        Me.GridColumn61.DisplayFormat.FormatString = "#,0.00"
        Me.GridColumn61.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn61.FieldName = "importe_soles"
        Me.GridColumn61.Name = "GridColumn61"
        Me.GridColumn61.OptionsColumn.AllowEdit = False
        Me.GridColumn61.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_soles", "{0:#,0.00}")})
        Me.GridColumn61.Visible = True
        Me.GridColumn61.VisibleIndex = 7
        '
        'GridColumn62
        '
        Me.GridColumn62.Caption = "Importe Total M.E."
        Me.GridColumn62.DisplayFormat.FormatString = "#,0.00"
        Me.GridColumn62.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn62.FieldName = "importe_dolares"
        Me.GridColumn62.Name = "GridColumn62"
        Me.GridColumn62.OptionsColumn.AllowEdit = False
        Me.GridColumn62.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_dolares", "{0:#,0.00}")})
        Me.GridColumn62.Visible = True
        Me.GridColumn62.VisibleIndex = 8
        '
        'GridColumn72
        '
        Me.GridColumn72.Caption = "Importe Recepcionado S/."
        Me.GridColumn72.DisplayFormat.FormatString = "#,0.00"
        Me.GridColumn72.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn72.FieldName = "total_soles_recepcionado"
        Me.GridColumn72.Name = "GridColumn72"
        Me.GridColumn72.OptionsColumn.AllowEdit = False
        Me.GridColumn72.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "total_soles_recepcionado", "{0:#,0.00}")})
        Me.GridColumn72.Visible = True
        Me.GridColumn72.VisibleIndex = 9
        '
        'GridColumn73
        '
        Me.GridColumn73.Caption = "Importe Recepcionado M.E"
        Me.GridColumn73.DisplayFormat.FormatString = "#,0.00"
        Me.GridColumn73.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn73.FieldName = "total_dolares_recepcionado"
        Me.GridColumn73.Name = "GridColumn73"
        Me.GridColumn73.OptionsColumn.AllowEdit = False
        Me.GridColumn73.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "total_dolares_recepcionado", "{0:#,0.00}")})
        Me.GridColumn73.Visible = True
        Me.GridColumn73.VisibleIndex = 10
        '
        'GridColumn63
        '
        Me.GridColumn63.Caption = "Factura Comercial"
        Me.GridColumn63.FieldName = "factura_comercial"
        Me.GridColumn63.Name = "GridColumn63"
        Me.GridColumn63.OptionsColumn.AllowEdit = False
        Me.GridColumn63.Visible = True
        Me.GridColumn63.VisibleIndex = 11
        '
        'GridColumn64
        '
        Me.GridColumn64.Caption = "Fecha Factura"
        Me.GridColumn64.DisplayFormat.FormatString = "d"
        Me.GridColumn64.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn64.FieldName = "fecha_factura_comercial"
        Me.GridColumn64.Name = "GridColumn64"
        Me.GridColumn64.OptionsColumn.AllowEdit = False
        Me.GridColumn64.Visible = True
        Me.GridColumn64.VisibleIndex = 12
        '
        'GridColumn65
        '
        Me.GridColumn65.Caption = "Tipo Cambio €"
        Me.GridColumn65.DisplayFormat.FormatString = "#,0.00###"
        Me.GridColumn65.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn65.FieldName = "tipo_cambio"
        Me.GridColumn65.Name = "GridColumn65"
        Me.GridColumn65.OptionsColumn.AllowEdit = False
        Me.GridColumn65.Visible = True
        Me.GridColumn65.VisibleIndex = 13
        '
        'GridColumn66
        '
        Me.GridColumn66.Caption = "Tipo Cambio US$"
        Me.GridColumn66.DisplayFormat.FormatString = "#,0.00###"
        Me.GridColumn66.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn66.FieldName = "tipo_cambio_dolares"
        Me.GridColumn66.Name = "GridColumn66"
        Me.GridColumn66.OptionsColumn.AllowEdit = False
        Me.GridColumn66.Visible = True
        Me.GridColumn66.VisibleIndex = 14
        '
        'GridColumn67
        '
        Me.GridColumn67.Caption = "Tipo Cambio"
        Me.GridColumn67.DisplayFormat.FormatString = "#,0.00###"
        Me.GridColumn67.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn67.FieldName = "tipo_cambio_sistema"
        Me.GridColumn67.Name = "GridColumn67"
        Me.GridColumn67.OptionsColumn.AllowEdit = False
        '
        'GridColumn68
        '
        Me.GridColumn68.Caption = "Nro OC Origen"
        Me.GridColumn68.FieldName = "NroOrdenOrigen"
        Me.GridColumn68.Name = "GridColumn68"
        Me.GridColumn68.OptionsColumn.AllowEdit = False
        Me.GridColumn68.Visible = True
        Me.GridColumn68.VisibleIndex = 15
        '
        'GridColumn76
        '
        Me.GridColumn76.Caption = "Unid. Solicitada"
        Me.GridColumn76.DisplayFormat.FormatString = "{0:0.##}"
        Me.GridColumn76.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn76.FieldName = "unidad_solicitada"
        Me.GridColumn76.Name = "GridColumn76"
        Me.GridColumn76.OptionsColumn.AllowEdit = False
        Me.GridColumn76.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "unidad_solicitada", "{0:0.##}")})
        Me.GridColumn76.Visible = True
        Me.GridColumn76.VisibleIndex = 16
        '
        'GridColumn77
        '
        Me.GridColumn77.Caption = "Unid. Recepcionada"
        Me.GridColumn77.DisplayFormat.FormatString = "{0:0.##}"
        Me.GridColumn77.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn77.FieldName = "unidad_recepcionada"
        Me.GridColumn77.Name = "GridColumn77"
        Me.GridColumn77.OptionsColumn.AllowEdit = False
        Me.GridColumn77.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "unidad_recepcionada", "{0:0.##}")})
        Me.GridColumn77.Visible = True
        Me.GridColumn77.VisibleIndex = 17
        '
        'btnEliminarOrden
        '
        Me.btnEliminarOrden.Location = New System.Drawing.Point(70, 24)
        Me.btnEliminarOrden.Name = "btnEliminarOrden"
        Me.btnEliminarOrden.Size = New System.Drawing.Size(56, 23)
        Me.btnEliminarOrden.TabIndex = 6
        Me.btnEliminarOrden.Text = "Eliminar"
        '
        'btnAgregarOrden
        '
        Me.btnAgregarOrden.Location = New System.Drawing.Point(5, 24)
        Me.btnAgregarOrden.Name = "btnAgregarOrden"
        Me.btnAgregarOrden.Size = New System.Drawing.Size(56, 23)
        Me.btnAgregarOrden.TabIndex = 5
        Me.btnAgregarOrden.Text = "Agregar"
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.Controls.Add(Me.LabelControl23)
        Me.GroupControl2.Controls.Add(Me.txtImporteFobDua)
        Me.GroupControl2.Controls.Add(Me.LabelControl22)
        Me.GroupControl2.Controls.Add(Me.txtTCDua)
        Me.GroupControl2.Controls.Add(Me.LabelControl21)
        Me.GroupControl2.Controls.Add(Me.txtNumeroContenedor)
        Me.GroupControl2.Controls.Add(Me.LabelControl20)
        Me.GroupControl2.Controls.Add(Me.txtNumeroHBL)
        Me.GroupControl2.Controls.Add(Me.LabelControl7)
        Me.GroupControl2.Controls.Add(Me.cboAgente)
        Me.GroupControl2.Controls.Add(Me.LabelControl6)
        Me.GroupControl2.Controls.Add(Me.deFechaCancelacion)
        Me.GroupControl2.Controls.Add(Me.LabelControl5)
        Me.GroupControl2.Controls.Add(Me.deFechaNumeracion)
        Me.GroupControl2.Controls.Add(Me.LabelControl4)
        Me.GroupControl2.Controls.Add(Me.txtNumeroDua)
        Me.GroupControl2.Location = New System.Drawing.Point(10, 364)
        Me.GroupControl2.LookAndFeel.SkinName = "Blue"
        Me.GroupControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(409, 269)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "Aduana / DUA"
        '
        'LabelControl23
        '
        Me.LabelControl23.Location = New System.Drawing.Point(25, 180)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(76, 13)
        Me.LabelControl23.TabIndex = 25
        Me.LabelControl23.Text = "Valor FOB US$ :"
        '
        'txtImporteFobDua
        '
        Me.txtImporteFobDua.Location = New System.Drawing.Point(107, 178)
        Me.txtImporteFobDua.MenuManager = Me.BarManager1
        Me.txtImporteFobDua.Name = "txtImporteFobDua"
        Me.txtImporteFobDua.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtImporteFobDua.Properties.Mask.EditMask = "n2"
        Me.txtImporteFobDua.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtImporteFobDua.Size = New System.Drawing.Size(92, 20)
        Me.txtImporteFobDua.TabIndex = 24
        '
        'LabelControl22
        '
        Me.LabelControl22.Location = New System.Drawing.Point(66, 154)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(39, 13)
        Me.LabelControl22.TabIndex = 23
        Me.LabelControl22.Text = "TC Dua:"
        '
        'txtTCDua
        '
        Me.txtTCDua.Location = New System.Drawing.Point(107, 152)
        Me.txtTCDua.MenuManager = Me.BarManager1
        Me.txtTCDua.Name = "txtTCDua"
        Me.txtTCDua.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTCDua.Size = New System.Drawing.Size(60, 20)
        Me.txtTCDua.TabIndex = 22
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.LabelControl21.Location = New System.Drawing.Point(14, 103)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(91, 14)
        Me.LabelControl21.TabIndex = 15
        Me.LabelControl21.Text = "N° Contenedor :"
        '
        'txtNumeroContenedor
        '
        Me.txtNumeroContenedor.Location = New System.Drawing.Point(107, 100)
        Me.txtNumeroContenedor.MenuManager = Me.BarManager1
        Me.txtNumeroContenedor.Name = "txtNumeroContenedor"
        Me.txtNumeroContenedor.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNumeroContenedor.Size = New System.Drawing.Size(298, 20)
        Me.txtNumeroContenedor.TabIndex = 16
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.LabelControl20.Location = New System.Drawing.Point(58, 77)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(47, 14)
        Me.LabelControl20.TabIndex = 13
        Me.LabelControl20.Text = "N° HBL :"
        '
        'txtNumeroHBL
        '
        Me.txtNumeroHBL.Location = New System.Drawing.Point(107, 75)
        Me.txtNumeroHBL.MenuManager = Me.BarManager1
        Me.txtNumeroHBL.Name = "txtNumeroHBL"
        Me.txtNumeroHBL.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNumeroHBL.Size = New System.Drawing.Size(298, 20)
        Me.txtNumeroHBL.TabIndex = 14
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.LabelControl7.Location = New System.Drawing.Point(6, 128)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(99, 14)
        Me.LabelControl7.TabIndex = 12
        Me.LabelControl7.Text = "Agente Aduanas :"
        '
        'cboAgente
        '
        Me.cboAgente.ActivaLimpiarSinBusqueda = False
        Me.cboAgente.Agregar = False
        Me.cboAgente.CargarTodo = False
        Me.cboAgente.Codigo = Nothing
        Me.cboAgente.Descripcion = Nothing
        Me.cboAgente.Editar = False
        Me.cboAgente.Filtro = "tipo_persona=2"
        Me.cboAgente.Flag_Masivo = False
        Me.cboAgente.Flag_Sede_Central = False
        Me.cboAgente.Fuente = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cboAgente.Location = New System.Drawing.Point(107, 124)
        Me.cboAgente.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboAgente.Modulo = TelviZo.BusinessEntities.General.eModulo.Compras
        Me.cboAgente.Mostrar_Codigo = False
        Me.cboAgente.Name = "cboAgente"
        Me.cboAgente.Siguiente_Control = True
        Me.cboAgente.Size = New System.Drawing.Size(298, 22)
        Me.cboAgente.TabIndex = 11
        Me.cboAgente.Tabla = Nothing
        Me.cboAgente.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Personas_Clientes_Proveedores
        Me.cboAgente.VerRegistro = False
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.LabelControl6.Location = New System.Drawing.Point(211, 53)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(105, 14)
        Me.LabelControl6.TabIndex = 10
        Me.LabelControl6.Text = "Fec. Cancenlación :"
        '
        'deFechaCancelacion
        '
        Me.deFechaCancelacion.EditValue = Nothing
        Me.deFechaCancelacion.Location = New System.Drawing.Point(318, 50)
        Me.deFechaCancelacion.MenuManager = Me.BarManager1
        Me.deFechaCancelacion.Name = "deFechaCancelacion"
        Me.deFechaCancelacion.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaCancelacion.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFechaCancelacion.Size = New System.Drawing.Size(87, 20)
        Me.deFechaCancelacion.TabIndex = 11
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.LabelControl5.Location = New System.Drawing.Point(6, 53)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(99, 14)
        Me.LabelControl5.TabIndex = 8
        Me.LabelControl5.Text = "Fec. Numeración :"
        '
        'deFechaNumeracion
        '
        Me.deFechaNumeracion.EditValue = Nothing
        Me.deFechaNumeracion.Location = New System.Drawing.Point(107, 50)
        Me.deFechaNumeracion.MenuManager = Me.BarManager1
        Me.deFechaNumeracion.Name = "deFechaNumeracion"
        Me.deFechaNumeracion.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaNumeracion.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFechaNumeracion.Size = New System.Drawing.Size(100, 20)
        Me.deFechaNumeracion.TabIndex = 9
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.LabelControl4.Location = New System.Drawing.Point(29, 28)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(76, 14)
        Me.LabelControl4.TabIndex = 6
        Me.LabelControl4.Text = "Numero Dua :"
        '
        'txtNumeroDua
        '
        Me.txtNumeroDua.Location = New System.Drawing.Point(107, 25)
        Me.txtNumeroDua.MenuManager = Me.BarManager1
        Me.txtNumeroDua.Name = "txtNumeroDua"
        Me.txtNumeroDua.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNumeroDua.Size = New System.Drawing.Size(298, 20)
        Me.txtNumeroDua.TabIndex = 8
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.LabelControl19)
        Me.GroupControl1.Controls.Add(Me.deVemcimeintoAlmacenaje)
        Me.GroupControl1.Controls.Add(Me.LabelControl17)
        Me.GroupControl1.Controls.Add(Me.deFechaPuerto)
        Me.GroupControl1.Controls.Add(Me.LabelControl11)
        Me.GroupControl1.Controls.Add(Me.txtNumeroImportacion)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.deFechaEmbarque)
        Me.GroupControl1.Controls.Add(Me.txtGlosa)
        Me.GroupControl1.Controls.Add(Me.txtAnio)
        Me.GroupControl1.Location = New System.Drawing.Point(9, 6)
        Me.GroupControl1.LookAndFeel.SkinName = "Blue"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(880, 83)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Datos Generales"
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.LabelControl19.Location = New System.Drawing.Point(586, 54)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(126, 14)
        Me.LabelControl19.TabIndex = 12
        Me.LabelControl19.Text = "Vencimiento Almacen :"
        '
        'deVemcimeintoAlmacenaje
        '
        Me.deVemcimeintoAlmacenaje.EditValue = Nothing
        Me.deVemcimeintoAlmacenaje.Location = New System.Drawing.Point(719, 52)
        Me.deVemcimeintoAlmacenaje.MenuManager = Me.BarManager1
        Me.deVemcimeintoAlmacenaje.Name = "deVemcimeintoAlmacenaje"
        Me.deVemcimeintoAlmacenaje.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deVemcimeintoAlmacenaje.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deVemcimeintoAlmacenaje.Size = New System.Drawing.Size(100, 20)
        Me.deVemcimeintoAlmacenaje.TabIndex = 11
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.LabelControl17.Location = New System.Drawing.Point(612, 31)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(99, 14)
        Me.LabelControl17.TabIndex = 10
        Me.LabelControl17.Text = "Fecha en Puerto :"
        '
        'deFechaPuerto
        '
        Me.deFechaPuerto.EditValue = Nothing
        Me.deFechaPuerto.Location = New System.Drawing.Point(719, 28)
        Me.deFechaPuerto.MenuManager = Me.BarManager1
        Me.deFechaPuerto.Name = "deFechaPuerto"
        Me.deFechaPuerto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaPuerto.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFechaPuerto.Size = New System.Drawing.Size(100, 20)
        Me.deFechaPuerto.TabIndex = 9
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.LabelControl11.Location = New System.Drawing.Point(9, 29)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(27, 14)
        Me.LabelControl11.TabIndex = 8
        Me.LabelControl11.Text = "Nro :"
        '
        'txtNumeroImportacion
        '
        Me.txtNumeroImportacion.Location = New System.Drawing.Point(52, 26)
        Me.txtNumeroImportacion.MenuManager = Me.BarManager1
        Me.txtNumeroImportacion.Name = "txtNumeroImportacion"
        Me.txtNumeroImportacion.Properties.Appearance.Options.UseTextOptions = True
        Me.txtNumeroImportacion.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtNumeroImportacion.Size = New System.Drawing.Size(100, 20)
        Me.txtNumeroImportacion.TabIndex = 1
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.LabelControl3.Location = New System.Drawing.Point(347, 30)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(99, 14)
        Me.LabelControl3.TabIndex = 6
        Me.LabelControl3.Text = "Fecha Embarque :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.LabelControl2.Location = New System.Drawing.Point(9, 55)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(36, 14)
        Me.LabelControl2.TabIndex = 5
        Me.LabelControl2.Text = "Glosa :"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.LabelControl1.Location = New System.Drawing.Point(184, 28)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(30, 14)
        Me.LabelControl1.TabIndex = 4
        Me.LabelControl1.Text = "Año :"
        '
        'deFechaEmbarque
        '
        Me.deFechaEmbarque.EditValue = Nothing
        Me.deFechaEmbarque.Location = New System.Drawing.Point(450, 28)
        Me.deFechaEmbarque.MenuManager = Me.BarManager1
        Me.deFechaEmbarque.Name = "deFechaEmbarque"
        Me.deFechaEmbarque.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaEmbarque.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFechaEmbarque.Size = New System.Drawing.Size(100, 20)
        Me.deFechaEmbarque.TabIndex = 2
        '
        'txtGlosa
        '
        Me.txtGlosa.Location = New System.Drawing.Point(52, 52)
        Me.txtGlosa.MenuManager = Me.BarManager1
        Me.txtGlosa.Name = "txtGlosa"
        Me.txtGlosa.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtGlosa.Size = New System.Drawing.Size(498, 20)
        Me.txtGlosa.TabIndex = 3
        '
        'txtAnio
        '
        Me.txtAnio.Location = New System.Drawing.Point(218, 26)
        Me.txtAnio.MenuManager = Me.BarManager1
        Me.txtAnio.Name = "txtAnio"
        Me.txtAnio.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtAnio.Properties.Appearance.Options.UseBackColor = True
        Me.txtAnio.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAnio.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAnio.Size = New System.Drawing.Size(100, 20)
        Me.txtAnio.TabIndex = 0
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.btnExportarDetalle)
        Me.XtraTabPage2.Controls.Add(Me.gcProductos)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(1097, 635)
        Me.XtraTabPage2.Text = "PRODUCTOS IMPORTADOS"
        '
        'btnExportarDetalle
        '
        Me.btnExportarDetalle.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.btnExportarDetalle.Appearance.Options.UseFont = True
        Me.btnExportarDetalle.Location = New System.Drawing.Point(7, 584)
        Me.btnExportarDetalle.Name = "btnExportarDetalle"
        Me.btnExportarDetalle.Size = New System.Drawing.Size(75, 41)
        Me.btnExportarDetalle.TabIndex = 7
        Me.btnExportarDetalle.Text = "Exportar"
        '
        'gcProductos
        '
        Me.gcProductos.Location = New System.Drawing.Point(3, 8)
        Me.gcProductos.LookAndFeel.SkinName = "Blue"
        Me.gcProductos.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcProductos.MainView = Me.gvProductos
        Me.gcProductos.MenuManager = Me.BarManager1
        Me.gcProductos.Name = "gcProductos"
        Me.gcProductos.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.cboUM})
        Me.gcProductos.Size = New System.Drawing.Size(1090, 570)
        Me.gcProductos.TabIndex = 1
        Me.gcProductos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvProductos})
        '
        'gvProductos
        '
        Me.gvProductos.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gvProductos.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvProductos.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvProductos.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    End Sub

End Class
