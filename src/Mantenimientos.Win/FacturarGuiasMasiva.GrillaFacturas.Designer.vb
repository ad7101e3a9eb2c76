Imports TelviZo.BusinessEntities
Imports DevExpress.XtraEditors
Partial Class FacturarGuiasMasiva
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim StyleFormatCondition8 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition9 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition10 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition11 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Me.deFechaVencimiento.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFechaVencimiento.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deFechaVencimiento.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Classic
        Me.deFechaVencimiento.Properties.LookAndFeel.SkinName = "Blue"
        Me.deFechaVencimiento.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.deFechaVencimiento.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.deFechaVencimiento.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.deFechaVencimiento.Size = New System.Drawing.Size(122, 22)
        Me.deFechaVencimiento.TabIndex = 2380
        '
        'cbFormaPago
        '
        Me.cbFormaPago.Enabled = False
        Me.cbFormaPago.EnterMoveNextControl = True
        Me.cbFormaPago.Location = New System.Drawing.Point(92, 77)
        Me.cbFormaPago.Name = "cbFormaPago"
        Me.cbFormaPago.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cbFormaPago.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbFormaPago.Properties.Appearance.Options.UseBackColor = True
        Me.cbFormaPago.Properties.Appearance.Options.UseFont = True
        Me.cbFormaPago.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbFormaPago.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbFormaPago.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbFormaPago.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbFormaPago.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbFormaPago.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.cbFormaPago.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbFormaPago.Properties.AppearanceFocused.Options.UseFont = True
        Me.cbFormaPago.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbFormaPago.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cbFormaPago.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cbFormaPago.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbFormaPago.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_forpag", "codigo_forpag", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("forma_pago", "forma_pago")})
        Me.cbFormaPago.Properties.DisplayMember = "forma_pago"
        Me.cbFormaPago.Properties.LookAndFeel.SkinName = "Blue"
        Me.cbFormaPago.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbFormaPago.Properties.NullText = ""
        Me.cbFormaPago.Properties.ShowFooter = False
        Me.cbFormaPago.Properties.ShowHeader = False
        Me.cbFormaPago.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cbFormaPago.Properties.ValueMember = "codigo_forpag"
        Me.cbFormaPago.Size = New System.Drawing.Size(358, 22)
        Me.cbFormaPago.TabIndex = 2379
        '
        'SplitContainerControl3
        '
        Me.SplitContainerControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl3.Horizontal = False
        Me.SplitContainerControl3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl3.Name = "SplitContainerControl3"
        Me.SplitContainerControl3.Panel1.Controls.Add(Me.GridControl2)
        Me.SplitContainerControl3.Panel1.Text = "Panel1"
        Me.SplitContainerControl3.Panel2.Controls.Add(Me.GridControl1)
        Me.SplitContainerControl3.Panel2.Text = "Panel2"
        Me.SplitContainerControl3.Size = New System.Drawing.Size(578, 506)
        Me.SplitContainerControl3.SplitterPosition = 213
        Me.SplitContainerControl3.TabIndex = 2432
        Me.SplitContainerControl3.Text = "SplitContainerControl3"
        '
        'GridControl2
        '
        Me.GridControl2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GridControl2.Location = New System.Drawing.Point(0, 0)
        Me.GridControl2.LookAndFeel.SkinName = "Blue"
        Me.GridControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl2.MainView = Me.gcFactura
        Me.GridControl2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.GridControl2.Size = New System.Drawing.Size(578, 213)
        Me.GridControl2.TabIndex = 2432
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gcFactura})
        '
        'gcFactura
        '
        Me.gcFactura.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gcFactura.Appearance.FooterPanel.Options.UseFont = True
        Me.gcFactura.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gcFactura.Appearance.HeaderPanel.Options.UseFont = True
        Me.gcFactura.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gcFactura.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gcFactura.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand1, Me.GridBand2, Me.banSoles, Me.banDolares, Me.GridBand5})
        Me.gcFactura.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.BandedGridColumn1, Me.GridColumn3, Me.BandedGridColumn2, Me.BandedGridColumn3, Me.BandedGridColumn5, Me.BandedGridColumn21, Me.BandedGridColumn8, Me.BandedGridColumn25, Me.colCodEstado, Me.GridColumn1, Me.BandedGridColumn7, Me.BandedGridColumn20, Me.GridColumn17, Me.GridColumn18, Me.BandedGridColumn23, Me.BandedGridColumn4, Me.GridColumn21, Me.GridColumn22, Me.BandedGridColumn10, Me.colBIAfecto_Ecuador, Me.BandedGridColumn11, Me.colBIInafecto_Ecuador, Me.BandedGridColumn18, Me.BandedGridColumn9, Me.BandedGridColumn14, Me.colIGVSoles, Me.ColIGVDolares, Me.colIVA_Ecuador_Soles, Me.colIva_Ecuador_Dolares, Me.BandedGridColumn17, Me.BandedGridColumn12, Me.BandedGridColumn16, Me.colAcuentaSoles, Me.colAcuentaDolares, Me.ColAbono_Ecuador_soles, Me.colAbono_Ecuador_Dolares, Me.BandedGridColumn13, Me.BandedGridColumn19, Me.BandedGridColumn22, Me.BandedGridColumn15, Me.BandedGridColumn24, Me.BandedGridColumn27, Me.BandedGridColumn26, Me.BandedGridColumn6})
        Me.gcFactura.FixedLineWidth = 1
        Me.gcFactura.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        StyleFormatCondition8.ApplyToRow = True
        StyleFormatCondition8.Column = Me.colCodEstado
        StyleFormatCondition8.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition8.Value1 = "09"
        StyleFormatCondition9.ApplyToRow = True
        StyleFormatCondition9.Column = Me.colCodEstado
        StyleFormatCondition9.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition9.Value1 = "13"
        StyleFormatCondition10.ApplyToRow = True
        StyleFormatCondition10.Column = Me.colCodEstado
        StyleFormatCondition10.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition10.Value1 = "12"
        StyleFormatCondition11.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Strikeout)
        StyleFormatCondition11.Appearance.Options.UseFont = True
        StyleFormatCondition11.ApplyToRow = True
        StyleFormatCondition11.Column = Me.colCodEstado
        StyleFormatCondition11.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition11.Value1 = "05"
        Me.gcFactura.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition8, StyleFormatCondition9, StyleFormatCondition10, StyleFormatCondition11})
        Me.gcFactura.GridControl = Me.GridControl2
        Me.gcFactura.GroupFormat = "{2}  {1}"
        Me.gcFactura.GroupPanelText = "Arrastre aqui las columnas que desea agrupar"
        Me.gcFactura.Name = "gcFactura"
        Me.gcFactura.OptionsBehavior.AllowIncrementalSearch = True
        Me.gcFactura.OptionsPrint.AutoWidth = False
        Me.gcFactura.OptionsPrint.PrintDetails = True
        Me.gcFactura.OptionsPrint.PrintFilterInfo = True
        Me.gcFactura.OptionsSelection.MultiSelect = True
        Me.gcFactura.OptionsView.AutoCalcPreviewLineCount = True
        Me.gcFactura.OptionsView.ColumnAutoWidth = False
        Me.gcFactura.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.Button
        Me.gcFactura.OptionsView.ShowAutoFilterRow = True
        Me.gcFactura.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.gcFactura.OptionsView.ShowFooter = True
        Me.gcFactura.OptionsView.ShowGroupPanel = False
        '
        'GridBand1
        '
        Me.GridBand1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridBand1.AppearanceHeader.Options.UseFont = True
        Me.GridBand1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBand1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridBand1.Caption = "FACTURAS"
        Me.GridBand1.Columns.Add(Me.BandedGridColumn1)
        Me.GridBand1.Columns.Add(Me.GridColumn18)
        Me.GridBand1.Columns.Add(Me.BandedGridColumn2)
        Me.GridBand1.Columns.Add(Me.BandedGridColumn3)
        Me.GridBand1.Columns.Add(Me.GridColumn3)
        Me.GridBand1.Columns.Add(Me.colCodEstado)
        Me.GridBand1.Columns.Add(Me.GridColumn1)
        Me.GridBand1.Columns.Add(Me.GridColumn17)
        Me.GridBand1.Columns.Add(Me.BandedGridColumn4)
        Me.GridBand1.Columns.Add(Me.GridColumn21)
        Me.GridBand1.Columns.Add(Me.GridColumn22)
        Me.GridBand1.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridBand1.MinWidth = 20
        Me.GridBand1.Name = "GridBand1"
        Me.GridBand1.VisibleIndex = 0
        Me.GridBand1.Width = 255
        '
        'BandedGridColumn1
        '
        Me.BandedGridColumn1.Caption = "-"
        Me.BandedGridColumn1.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.BandedGridColumn1.FieldName = "ok"
        Me.BandedGridColumn1.Name = "BandedGridColumn1"
        Me.BandedGridColumn1.Visible = True
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Doc. No."
        Me.GridColumn18.FieldName = "voucher"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.OptionsColumn.AllowEdit = False
        Me.GridColumn18.Visible = True
        Me.GridColumn18.Width = 58
        '
        'BandedGridColumn2
        '
        Me.BandedGridColumn2.Caption = "Documento"
        Me.BandedGridColumn2.FieldName = "doc"
        Me.BandedGridColumn2.Name = "BandedGridColumn2"
        Me.BandedGridColumn2.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn2.Visible = True
        Me.BandedGridColumn2.Width = 77
        '
        'BandedGridColumn3
        '
        Me.BandedGridColumn3.Caption = "Fecha"
        Me.BandedGridColumn3.DisplayFormat.FormatString = "d"
        Me.BandedGridColumn3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.BandedGridColumn3.FieldName = "fecha_documento"
        Me.BandedGridColumn3.GroupFormat.FormatString = "d"
        Me.BandedGridColumn3.GroupFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.BandedGridColumn3.Name = "BandedGridColumn3"
        Me.BandedGridColumn3.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn3.Visible = True
        Me.BandedGridColumn3.Width = 45
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "idtransaccion"
        Me.GridColumn3.FieldName = "idtransaccion"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.Width = 88
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "idauditoria"
        Me.GridColumn1.FieldName = "idauditoria"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Width = 73
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "idvoucher"
        Me.GridColumn17.FieldName = "idvoucher"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Width = 68
        '
        'BandedGridColumn4
        '
        Me.BandedGridColumn4.Caption = "idauditoria_vou"
        Me.BandedGridColumn4.FieldName = "idauditoria_vou"
        Me.BandedGridColumn4.Name = "BandedGridColumn4"
        Me.BandedGridColumn4.Width = 101
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "idkardex"
        Me.GridColumn21.FieldName = "idkardex"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.Width = 62
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "idauditoria_kardex"
        Me.GridColumn22.FieldName = "idauditoria_kardex"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.Width = 120
        '
        'GridBand2
        '
        Me.GridBand2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridBand2.AppearanceHeader.Options.UseFont = True
        Me.GridBand2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBand2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridBand2.Columns.Add(Me.BandedGridColumn5)
        Me.GridBand2.Columns.Add(Me.BandedGridColumn6)
        Me.GridBand2.Columns.Add(Me.BandedGridColumn15)
        Me.GridBand2.Columns.Add(Me.BandedGridColumn7)
        Me.GridBand2.Columns.Add(Me.BandedGridColumn8)
        Me.GridBand2.MinWidth = 20
        Me.GridBand2.Name = "GridBand2"
        Me.GridBand2.VisibleIndex = 1
        Me.GridBand2.Width = 286
        '
        'BandedGridColumn5
        '
        Me.BandedGridColumn5.Caption = "Razon Social / Nombre"
        Me.BandedGridColumn5.FieldName = "persona"
        Me.BandedGridColumn5.Name = "BandedGridColumn5"
        Me.BandedGridColumn5.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn5.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "idtransaccion", "Total de registros: {0: #,#0}")})
        Me.BandedGridColumn5.Visible = True
        Me.BandedGridColumn5.Width = 139
        '
        'BandedGridColumn6
        '
        Me.BandedGridColumn6.Caption = "Nombre Comercial"
        Me.BandedGridColumn6.FieldName = "nombre_comercial"
        Me.BandedGridColumn6.Name = "BandedGridColumn6"
        Me.BandedGridColumn6.OptionsColumn.AllowEdit = False
        '
        'BandedGridColumn15
        '
        Me.BandedGridColumn15.Caption = "RUC"
        Me.BandedGridColumn15.FieldName = "numero_identidad"
        Me.BandedGridColumn15.Name = "BandedGridColumn15"
        Me.BandedGridColumn15.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn15.Visible = True
        Me.BandedGridColumn15.Width = 67
        '
        'BandedGridColumn7
        '
        Me.BandedGridColumn7.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn7.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn7.Caption = "Cant."
        Me.BandedGridColumn7.DisplayFormat.FormatString = "n4"
        Me.BandedGridColumn7.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn7.FieldName = "cantidad"
        Me.BandedGridColumn7.GroupFormat.FormatString = "n4"
        Me.BandedGridColumn7.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn7.Name = "BandedGridColumn7"
        Me.BandedGridColumn7.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn7.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cantidad", "{0: #,#.0000}")})
        Me.BandedGridColumn7.Visible = True
        Me.BandedGridColumn7.Width = 41
        '
        'BandedGridColumn8
        '
        Me.BandedGridColumn8.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn8.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridColumn8.Caption = "Mon."
        Me.BandedGridColumn8.FieldName = "mon"
        Me.BandedGridColumn8.Name = "BandedGridColumn8"
        Me.BandedGridColumn8.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn8.Visible = True
        Me.BandedGridColumn8.Width = 39
        '
        'banSoles
        '
        Me.banSoles.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.banSoles.AppearanceHeader.Options.UseFont = True
        Me.banSoles.AppearanceHeader.Options.UseTextOptions = True
        Me.banSoles.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.banSoles.Caption = "Soles"
        Me.banSoles.Columns.Add(Me.BandedGridColumn9)
        Me.banSoles.Columns.Add(Me.BandedGridColumn10)
        Me.banSoles.Columns.Add(Me.colIGVSoles)
        Me.banSoles.Columns.Add(Me.colIVA_Ecuador_Soles)
        Me.banSoles.Columns.Add(Me.BandedGridColumn11)
        Me.banSoles.Columns.Add(Me.BandedGridColumn12)
        Me.banSoles.Columns.Add(Me.colAcuentaSoles)
        Me.banSoles.Columns.Add(Me.ColAbono_Ecuador_soles)
        Me.banSoles.Columns.Add(Me.BandedGridColumn13)
        Me.banSoles.MinWidth = 20
        Me.banSoles.Name = "banSoles"
        Me.banSoles.VisibleIndex = 2
        Me.banSoles.Width = 469
        '
        'BandedGridColumn9
        '
        Me.BandedGridColumn9.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn9.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn9.Caption = "Dscto."
        Me.BandedGridColumn9.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn9.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn9.FieldName = "importe_descuento_soles"
        Me.BandedGridColumn9.GroupFormat.FormatString = "n"
        Me.BandedGridColumn9.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn9.Name = "BandedGridColumn9"
        Me.BandedGridColumn9.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn9.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_descuento_soles", "{0: #,#.00}")})
        Me.BandedGridColumn9.Visible = True
        Me.BandedGridColumn9.Width = 47
        '
        'BandedGridColumn10
        '
        Me.BandedGridColumn10.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn10.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn10.Caption = "Sub Total"
        Me.BandedGridColumn10.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn10.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn10.FieldName = "importe_subtotal_soles"
        Me.BandedGridColumn10.GroupFormat.FormatString = "n"
        Me.BandedGridColumn10.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn10.Name = "BandedGridColumn10"
        Me.BandedGridColumn10.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn10.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_subtotal_soles", "{0: #,#.00}")})
        Me.BandedGridColumn10.Visible = True
        Me.BandedGridColumn10.Width = 65
        '
        'colIGVSoles
        '
        Me.colIGVSoles.Caption = "IGV"
        Me.colIGVSoles.DisplayFormat.FormatString = "n"
        Me.colIGVSoles.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colIGVSoles.FieldName = "importe_igv_soles"
        Me.colIGVSoles.Name = "colIGVSoles"
        Me.colIGVSoles.OptionsColumn.AllowEdit = False
        Me.colIGVSoles.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_igv_soles", "{0: #,#.00}")})
        Me.colIGVSoles.Visible = True
        '
        'colIVA_Ecuador_Soles
        '
        Me.colIVA_Ecuador_Soles.AppearanceCell.Options.UseTextOptions = True
        Me.colIVA_Ecuador_Soles.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colIVA_Ecuador_Soles.Caption = "IVA"
        Me.colIVA_Ecuador_Soles.DisplayFormat.FormatString = "n"
        Me.colIVA_Ecuador_Soles.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colIVA_Ecuador_Soles.FieldName = "importe_igv_soles"
        Me.colIVA_Ecuador_Soles.GroupFormat.FormatString = "n"
        Me.colIVA_Ecuador_Soles.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colIVA_Ecuador_Soles.Name = "colIVA_Ecuador_Soles"
        Me.colIVA_Ecuador_Soles.OptionsColumn.AllowEdit = False
        Me.colIVA_Ecuador_Soles.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_igv_soles", "{0: #,#.00}")})
        Me.colIVA_Ecuador_Soles.Width = 32
        '
        'BandedGridColumn11
        '
        Me.BandedGridColumn11.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn11.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn11.Caption = "Inafecto"
        Me.BandedGridColumn11.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn11.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn11.FieldName = "importe_inafecto_soles"
        Me.BandedGridColumn11.GroupFormat.FormatString = "n"
        Me.BandedGridColumn11.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn11.Name = "BandedGridColumn11"
        Me.BandedGridColumn11.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_inafecto_soles", "{0: #,#.00}")})
        Me.BandedGridColumn11.Visible = True
        Me.BandedGridColumn11.Width = 60
        '
        'BandedGridColumn12
        '
        Me.BandedGridColumn12.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn12.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn12.Caption = "Total"
        Me.BandedGridColumn12.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn12.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn12.FieldName = "importe_total_soles"
        Me.BandedGridColumn12.GroupFormat.FormatString = "n"
        Me.BandedGridColumn12.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn12.Name = "BandedGridColumn12"
        Me.BandedGridColumn12.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn12.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_total_soles", "{0: #,#.00}")})
        Me.BandedGridColumn12.Visible = True
        Me.BandedGridColumn12.Width = 41
        '
        'colAcuentaSoles
        '
        Me.colAcuentaSoles.Caption = "Acuenta"
        Me.colAcuentaSoles.DisplayFormat.FormatString = "n"
        Me.colAcuentaSoles.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAcuentaSoles.FieldName = "importe_acuenta_soles"
        Me.colAcuentaSoles.Name = "colAcuentaSoles"
        Me.colAcuentaSoles.OptionsColumn.AllowEdit = False
        Me.colAcuentaSoles.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_acuenta_soles", "{0: #,#.00}")})
        Me.colAcuentaSoles.Visible = True
        '
        'ColAbono_Ecuador_soles
        '
        Me.ColAbono_Ecuador_soles.AppearanceCell.Options.UseTextOptions = True
        Me.ColAbono_Ecuador_soles.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColAbono_Ecuador_soles.Caption = "Abono"
        Me.ColAbono_Ecuador_soles.DisplayFormat.FormatString = "n"
        Me.ColAbono_Ecuador_soles.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColAbono_Ecuador_soles.FieldName = "importe_acuenta_soles"
        Me.ColAbono_Ecuador_soles.GroupFormat.FormatString = "n"
        Me.ColAbono_Ecuador_soles.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColAbono_Ecuador_soles.Name = "ColAbono_Ecuador_soles"
        Me.ColAbono_Ecuador_soles.OptionsColumn.AllowEdit = False
        Me.ColAbono_Ecuador_soles.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_acuenta_soles", "{0: #,#.00}")})
        Me.ColAbono_Ecuador_soles.Visible = True
        Me.ColAbono_Ecuador_soles.Width = 63
        '
        'BandedGridColumn13
        '
        Me.BandedGridColumn13.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn13.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn13.Caption = "Saldo"
        Me.BandedGridColumn13.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn13.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn13.FieldName = "importe_saldo_soles"
        Me.BandedGridColumn13.GroupFormat.FormatString = "n"
        Me.BandedGridColumn13.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn13.Name = "BandedGridColumn13"
        Me.BandedGridColumn13.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn13.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_saldo_soles", "{0: #,#.00}")})
        Me.BandedGridColumn13.Visible = True
        Me.BandedGridColumn13.Width = 43
        '
        'banDolares
        '
        Me.banDolares.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.banDolares.AppearanceHeader.Options.UseFont = True
        Me.banDolares.AppearanceHeader.Options.UseTextOptions = True
        Me.banDolares.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.banDolares.Caption = "Dolares"
        Me.banDolares.Columns.Add(Me.colBIInafecto_Ecuador)
        Me.banDolares.Columns.Add(Me.colBIAfecto_Ecuador)
        Me.banDolares.Columns.Add(Me.BandedGridColumn18)
        Me.banDolares.Columns.Add(Me.BandedGridColumn14)
        Me.banDolares.Columns.Add(Me.ColIGVDolares)
        Me.banDolares.Columns.Add(Me.colIva_Ecuador_Dolares)
        Me.banDolares.Columns.Add(Me.BandedGridColumn17)
        Me.banDolares.Columns.Add(Me.BandedGridColumn16)
        Me.banDolares.Columns.Add(Me.colAcuentaDolares)
        Me.banDolares.Columns.Add(Me.colAbono_Ecuador_Dolares)
        Me.banDolares.Columns.Add(Me.BandedGridColumn19)
        Me.banDolares.MinWidth = 20
        Me.banDolares.Name = "banDolares"
        Me.banDolares.VisibleIndex = 3
        Me.banDolares.Width = 651
        '
        'colBIInafecto_Ecuador
        '
        Me.colBIInafecto_Ecuador.AppearanceCell.Options.UseTextOptions = True
        Me.colBIInafecto_Ecuador.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colBIInafecto_Ecuador.Caption = "B.I. 0%"
        Me.colBIInafecto_Ecuador.DisplayFormat.FormatString = "n"
        Me.colBIInafecto_Ecuador.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBIInafecto_Ecuador.FieldName = "importe_inafecto_dolares"
        Me.colBIInafecto_Ecuador.GroupFormat.FormatString = "n"
        Me.colBIInafecto_Ecuador.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBIInafecto_Ecuador.Name = "colBIInafecto_Ecuador"
        Me.colBIInafecto_Ecuador.OptionsColumn.AllowEdit = False
        Me.colBIInafecto_Ecuador.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_inafecto_dolares", "{0: #,#.00}")})
        Me.colBIInafecto_Ecuador.Visible = True
        Me.colBIInafecto_Ecuador.Width = 60
        '
        'colBIAfecto_Ecuador
        '
        Me.colBIAfecto_Ecuador.AppearanceCell.Options.UseTextOptions = True
        Me.colBIAfecto_Ecuador.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colBIAfecto_Ecuador.Caption = "B.I. 12%"
        Me.colBIAfecto_Ecuador.DisplayFormat.FormatString = "n"
        Me.colBIAfecto_Ecuador.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBIAfecto_Ecuador.FieldName = "importe_subtotal_dolares"
        Me.colBIAfecto_Ecuador.GroupFormat.FormatString = "n"
        Me.colBIAfecto_Ecuador.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBIAfecto_Ecuador.Name = "colBIAfecto_Ecuador"
        Me.colBIAfecto_Ecuador.OptionsColumn.AllowEdit = False
        Me.colBIAfecto_Ecuador.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_subtotal_dolares", "{0: #,#.00}")})
        Me.colBIAfecto_Ecuador.Visible = True
        Me.colBIAfecto_Ecuador.Width = 65
        '
        'BandedGridColumn18
        '
        Me.BandedGridColumn18.Caption = "Sub Total"
        Me.BandedGridColumn18.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn18.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn18.FieldName = "subtotal_mas_inafecto"
        Me.BandedGridColumn18.GroupFormat.FormatString = "n"
        Me.BandedGridColumn18.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn18.Name = "BandedGridColumn18"
        Me.BandedGridColumn18.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn18.Visible = True
        '
        'BandedGridColumn14
        '
        Me.BandedGridColumn14.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn14.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn14.Caption = "Dscto."
        Me.BandedGridColumn14.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn14.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn14.FieldName = "importe_descuento_dolares"
        Me.BandedGridColumn14.GroupFormat.FormatString = "n"
        Me.BandedGridColumn14.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn14.Name = "BandedGridColumn14"
        Me.BandedGridColumn14.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn14.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_descuento_dolares", "{0: #,#.00}")})
        Me.BandedGridColumn14.Visible = True
        Me.BandedGridColumn14.Width = 47
        '
        'ColIGVDolares
        '
        Me.ColIGVDolares.Caption = "IGV"
        Me.ColIGVDolares.DisplayFormat.FormatString = "n"
        Me.ColIGVDolares.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColIGVDolares.FieldName = "importe_igv_dolares"
        Me.ColIGVDolares.Name = "ColIGVDolares"
        Me.ColIGVDolares.OptionsColumn.AllowEdit = False
        Me.ColIGVDolares.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_igv_dolares", "{0: #,#.00}")})
        Me.ColIGVDolares.Visible = True
        '
        'colIva_Ecuador_Dolares
        '
        Me.colIva_Ecuador_Dolares.AppearanceCell.Options.UseTextOptions = True
        Me.colIva_Ecuador_Dolares.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colIva_Ecuador_Dolares.Caption = "IVA"
        Me.colIva_Ecuador_Dolares.DisplayFormat.FormatString = "n"
        Me.colIva_Ecuador_Dolares.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colIva_Ecuador_Dolares.FieldName = "importe_igv_dolares"
        Me.colIva_Ecuador_Dolares.GroupFormat.FormatString = "n"
        Me.colIva_Ecuador_Dolares.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colIva_Ecuador_Dolares.Name = "colIva_Ecuador_Dolares"
        Me.colIva_Ecuador_Dolares.OptionsColumn.AllowEdit = False
        Me.colIva_Ecuador_Dolares.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_igv_dolares", "{0: #,#.00}")})
        Me.colIva_Ecuador_Dolares.Visible = True
        Me.colIva_Ecuador_Dolares.Width = 32
        '
        'BandedGridColumn17
        '
        Me.BandedGridColumn17.Caption = "Transp."
        Me.BandedGridColumn17.FieldName = "importe_transporte"
        Me.BandedGridColumn17.Name = "BandedGridColumn17"
        Me.BandedGridColumn17.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn17.Visible = True
        '
        'BandedGridColumn16
        '
        Me.BandedGridColumn16.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn16.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn16.Caption = "Total"
        Me.BandedGridColumn16.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn16.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn16.FieldName = "importe_total_dolares"
        Me.BandedGridColumn16.GroupFormat.FormatString = "n"
        Me.BandedGridColumn16.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn16.Name = "BandedGridColumn16"
        Me.BandedGridColumn16.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn16.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_total_dolares", "{0: #,#.00}")})
        Me.BandedGridColumn16.Visible = True
        Me.BandedGridColumn16.Width = 41
        '
        'colAcuentaDolares
        '
        Me.colAcuentaDolares.Caption = "Acuenta"
        Me.colAcuentaDolares.DisplayFormat.FormatString = "n"
        Me.colAcuentaDolares.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAcuentaDolares.FieldName = "importe_acuenta_dolares"
        Me.colAcuentaDolares.Name = "colAcuentaDolares"
        Me.colAcuentaDolares.OptionsColumn.AllowEdit = False
        Me.colAcuentaDolares.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_acuenta_dolares", "{0: #,#.00}")})
    End Sub
End Class
