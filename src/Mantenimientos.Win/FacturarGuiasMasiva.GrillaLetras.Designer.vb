Partial Class FacturarGuiasMasiva
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim StyleFormatCondition3 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition4 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Me.colAcuentaDolares.Visible = True
        Me.colAbono_Ecuador_Dolares.AppearanceCell.Options.UseTextOptions = True
        Me.colAbono_Ecuador_Dolares.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colAbono_Ecuador_Dolares.Caption = "Abono"
        Me.colAbono_Ecuador_Dolares.DisplayFormat.FormatString = "n"
        Me.colAbono_Ecuador_Dolares.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAbono_Ecuador_Dolares.FieldName = "importe_acuenta_dolares"
        Me.colAbono_Ecuador_Dolares.GroupFormat.FormatString = "n"
        Me.colAbono_Ecuador_Dolares.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAbono_Ecuador_Dolares.Name = "colAbono_Ecuador_Dolares"
        Me.colAbono_Ecuador_Dolares.OptionsColumn.AllowEdit = False
        Me.colAbono_Ecuador_Dolares.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_acuenta_dolares", "{0: #,#.00}")})
        Me.colAbono_Ecuador_Dolares.Visible = True
        Me.colAbono_Ecuador_Dolares.Width = 63
        Me.BandedGridColumn19.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn19.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn19.Caption = "Saldo"
        Me.BandedGridColumn19.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn19.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn19.FieldName = "importe_saldo_dolares"
        Me.BandedGridColumn19.GroupFormat.FormatString = "n"
        Me.BandedGridColumn19.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn19.Name = "BandedGridColumn19"
        Me.BandedGridColumn19.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn19.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_saldo_dolares", "{0: #,#.00}")})
        Me.BandedGridColumn19.Visible = True
        Me.BandedGridColumn19.Width = 43
        Me.GridBand5.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridBand5.AppearanceHeader.Options.UseFont = True
        Me.GridBand5.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBand5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridBand5.Columns.Add(Me.BandedGridColumn20)
        Me.GridBand5.Columns.Add(Me.BandedGridColumn21)
        Me.GridBand5.Columns.Add(Me.BandedGridColumn22)
        Me.GridBand5.Columns.Add(Me.BandedGridColumn23)
        Me.GridBand5.Columns.Add(Me.BandedGridColumn24)
        Me.GridBand5.Columns.Add(Me.BandedGridColumn25)
        Me.GridBand5.Columns.Add(Me.BandedGridColumn26)
        Me.GridBand5.MinWidth = 20
        Me.GridBand5.Name = "GridBand5"
        Me.GridBand5.VisibleIndex = 4
        Me.GridBand5.Width = 406
        Me.BandedGridColumn20.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn20.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn20.Caption = "T.C."
        Me.BandedGridColumn20.DisplayFormat.FormatString = "n4"
        Me.BandedGridColumn20.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn20.FieldName = "tipo_cambio"
        Me.BandedGridColumn20.GroupFormat.FormatString = "n4"
        Me.BandedGridColumn20.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn20.Name = "BandedGridColumn20"
        Me.BandedGridColumn20.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn20.Visible = True
        Me.BandedGridColumn20.Width = 32
        Me.BandedGridColumn21.Caption = "F. Venc."
        Me.BandedGridColumn21.DisplayFormat.FormatString = "d"
        Me.BandedGridColumn21.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.BandedGridColumn21.FieldName = "fecha_vencimiento"
        Me.BandedGridColumn21.GroupFormat.FormatString = "d"
        Me.BandedGridColumn21.GroupFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.BandedGridColumn21.Name = "BandedGridColumn21"
        Me.BandedGridColumn21.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn21.Visible = True
        Me.BandedGridColumn21.Width = 54
        Me.BandedGridColumn22.Caption = "Proyecto"
        Me.BandedGridColumn22.FieldName = "proyecto"
        Me.BandedGridColumn22.Name = "BandedGridColumn22"
        Me.BandedGridColumn22.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn22.Visible = True
        Me.BandedGridColumn22.Width = 63
        Me.BandedGridColumn23.Caption = "Comprobante"
        Me.BandedGridColumn23.FieldName = "comprobante"
        Me.BandedGridColumn23.Name = "BandedGridColumn23"
        Me.BandedGridColumn23.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn23.Visible = True
        Me.BandedGridColumn23.Width = 89
        Me.BandedGridColumn24.Caption = "Glosa"
        Me.BandedGridColumn24.FieldName = "glosa"
        Me.BandedGridColumn24.Name = "BandedGridColumn24"
        Me.BandedGridColumn24.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn24.Visible = True
        Me.BandedGridColumn24.Width = 43
        Me.BandedGridColumn25.Caption = "Estado"
        Me.BandedGridColumn25.FieldName = "estado"
        Me.BandedGridColumn25.Name = "BandedGridColumn25"
        Me.BandedGridColumn25.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn25.Visible = True
        Me.BandedGridColumn25.Width = 50
        Me.BandedGridColumn26.Caption = "Sucursal"
        Me.BandedGridColumn26.FieldName = "sucursal"
        Me.BandedGridColumn26.Name = "BandedGridColumn26"
        Me.BandedGridColumn26.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn26.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.BandedGridColumn26.Visible = True
        Me.BandedGridColumn27.Caption = "codigo_documento"
        Me.BandedGridColumn27.FieldName = "codigo_documento"
        Me.BandedGridColumn27.Name = "BandedGridColumn27"
        Me.BandedGridColumn27.OptionsColumn.AllowEdit = False
        Me.GridControl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.LookAndFeel.SkinName = "Blue"
        Me.GridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl1.MainView = Me.gcLetra
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ch})
        Me.GridControl1.Size = New System.Drawing.Size(578, 288)
        Me.GridControl1.TabIndex = 2432
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gcLetra})
        Me.gcLetra.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gcLetra.Appearance.FooterPanel.Options.UseFont = True
        Me.gcLetra.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gcLetra.Appearance.HeaderPanel.Options.UseFont = True
        Me.gcLetra.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gcLetra.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gcLetra.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand4, Me.GridBand6, Me.GridBand7, Me.GridBand8, Me.GridBand10, Me.GridBand11})
        Me.gcLetra.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.BandedGridColumn28, Me.BandedGridColumn32, Me.BandedGridColumn30, Me.BandedGridColumn36, Me.BandedGridColumn38, Me.colEstado, Me.BandedGridColumn31, Me.colProyecto_C, Me.BandedGridColumn33, Me.BandedGridColumn34, Me.BandedGridColumn35, Me.BandedGridColumn42, Me.BandedGridColumn29, Me.BandedGridColumn37, Me.BandedGridColumn43, Me.BandedGridColumn39, Me.BandedGridColumn40, Me.BandedGridColumn41})
        Me.gcLetra.FixedLineWidth = 1
        Me.gcLetra.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        StyleFormatCondition3.ApplyToRow = True
        StyleFormatCondition3.Column = Me.colEstado
        StyleFormatCondition3.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition3.Value1 = "04"
        StyleFormatCondition4.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Strikeout)
        StyleFormatCondition4.Appearance.Options.UseFont = True
        StyleFormatCondition4.ApplyToRow = True
        StyleFormatCondition4.Column = Me.colEstado
        StyleFormatCondition4.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition4.Value1 = "05"
        Me.gcLetra.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition3, StyleFormatCondition4})
        Me.gcLetra.GridControl = Me.GridControl1
        Me.gcLetra.GroupFormat = "{2}  {1}"
        Me.gcLetra.GroupPanelText = "Arrastre aqui las columnas que desea agrupar"
        Me.gcLetra.Name = "gcLetra"
        Me.gcLetra.OptionsBehavior.AllowIncrementalSearch = True
        Me.gcLetra.OptionsBehavior.Editable = False
        Me.gcLetra.OptionsPrint.AutoWidth = False
        Me.gcLetra.OptionsPrint.PrintDetails = True
        Me.gcLetra.OptionsPrint.PrintFilterInfo = True
        Me.gcLetra.OptionsSelection.MultiSelect = True
        Me.gcLetra.OptionsView.AutoCalcPreviewLineCount = True
        Me.gcLetra.OptionsView.ColumnAutoWidth = False
        Me.gcLetra.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.Button
        Me.gcLetra.OptionsView.ShowAutoFilterRow = True
        Me.gcLetra.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.gcLetra.OptionsView.ShowFooter = True
        Me.gcLetra.OptionsView.ShowGroupPanel = False
        Me.GridBand4.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridBand4.AppearanceHeader.Options.UseFont = True
        Me.GridBand4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBand4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridBand4.Caption = "LETRAS"
        Me.GridBand4.Columns.Add(Me.BandedGridColumn28)
        Me.GridBand4.Columns.Add(Me.BandedGridColumn29)
        Me.GridBand4.Columns.Add(Me.BandedGridColumn30)
        Me.GridBand4.Columns.Add(Me.colEstado)
        Me.GridBand4.Columns.Add(Me.BandedGridColumn31)
        Me.GridBand4.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridBand4.Name = "GridBand4"
        Me.GridBand4.VisibleIndex = 0
        Me.GridBand4.Width = 130
        Me.BandedGridColumn28.Caption = "idcredito"
        Me.BandedGridColumn28.FieldName = "idcredito"
        Me.BandedGridColumn28.Name = "BandedGridColumn28"
        Me.BandedGridColumn28.Width = 106
        Me.BandedGridColumn29.Caption = "Voucher"
        Me.BandedGridColumn29.FieldName = "voucher"
        Me.BandedGridColumn29.Name = "BandedGridColumn29"
        Me.BandedGridColumn29.Visible = True
        Me.BandedGridColumn29.Width = 52
        Me.BandedGridColumn30.Caption = "Fecha"
        Me.BandedGridColumn30.DisplayFormat.FormatString = "d"
        Me.BandedGridColumn30.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.BandedGridColumn30.FieldName = "fecha"
        Me.BandedGridColumn30.GroupFormat.FormatString = "d"
        Me.BandedGridColumn30.GroupFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.BandedGridColumn30.Name = "BandedGridColumn30"
        Me.BandedGridColumn30.Visible = True
        Me.BandedGridColumn30.Width = 78
        Me.BandedGridColumn31.Caption = "idauditoria"
        Me.BandedGridColumn31.FieldName = "idauditoria"
        Me.BandedGridColumn31.Name = "BandedGridColumn31"
        Me.BandedGridColumn31.Width = 73
        Me.GridBand6.Columns.Add(Me.BandedGridColumn32)
        Me.GridBand6.Name = "GridBand6"
        Me.GridBand6.VisibleIndex = 1
        Me.GridBand6.Width = 139
        Me.BandedGridColumn32.Caption = "Razon Social / Nombre"
        Me.BandedGridColumn32.FieldName = "persona"
        Me.BandedGridColumn32.Name = "BandedGridColumn32"
        Me.BandedGridColumn32.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "idcredito", "Total de registros: {0: #,#0}")})
        Me.BandedGridColumn32.Visible = True
        Me.BandedGridColumn32.Width = 139
        Me.GridBand7.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridBand7.AppearanceHeader.Options.UseFont = True
        Me.GridBand7.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBand7.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridBand7.Caption = "Soles"
        Me.GridBand7.Columns.Add(Me.BandedGridColumn33)
        Me.GridBand7.Name = "GridBand7"
        Me.GridBand7.VisibleIndex = 2
        Me.BandedGridColumn33.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn33.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn33.Caption = "Imp. Total"
        Me.BandedGridColumn33.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn33.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn33.FieldName = "importe_soles"
        Me.BandedGridColumn33.GroupFormat.FormatString = "n"
        Me.BandedGridColumn33.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn33.Name = "BandedGridColumn33"
        Me.BandedGridColumn33.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_soles", "{0: #,#0.00}")})
        Me.BandedGridColumn33.Visible = True
        Me.BandedGridColumn33.Width = 70
        Me.GridBand8.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridBand8.AppearanceHeader.Options.UseFont = True
        Me.GridBand8.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBand8.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridBand8.Caption = "Dolares"
        Me.GridBand8.Columns.Add(Me.BandedGridColumn34)
        Me.GridBand8.Name = "GridBand8"
        Me.GridBand8.VisibleIndex = 3
        Me.BandedGridColumn34.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn34.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn34.Caption = "Imp. Total"
        Me.BandedGridColumn34.DisplayFormat.FormatString = "n"
        Me.BandedGridColumn34.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn34.FieldName = "importe_dolares"
        Me.BandedGridColumn34.GroupFormat.FormatString = "n"
        Me.BandedGridColumn34.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn34.Name = "BandedGridColumn34"
        Me.BandedGridColumn34.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "importe_dolares", "{0: #,#0.00}")})
        Me.BandedGridColumn34.Visible = True
        Me.BandedGridColumn34.Width = 70
        Me.GridBand10.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridBand10.AppearanceHeader.Options.UseFont = True
        Me.GridBand10.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBand10.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridBand10.Columns.Add(Me.BandedGridColumn35)
        Me.GridBand10.Columns.Add(Me.BandedGridColumn36)
        Me.GridBand10.Columns.Add(Me.colProyecto_C)
        Me.GridBand10.Columns.Add(Me.BandedGridColumn37)
        Me.GridBand10.Columns.Add(Me.BandedGridColumn38)
        Me.GridBand10.Name = "GridBand10"
        Me.GridBand10.VisibleIndex = 4
        Me.GridBand10.Width = 277
        Me.BandedGridColumn35.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn35.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BandedGridColumn35.Caption = "T.C."
        Me.BandedGridColumn35.DisplayFormat.FormatString = "n4"
        Me.BandedGridColumn35.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn35.FieldName = "tipo_cambio"
        Me.BandedGridColumn35.GroupFormat.FormatString = "n4"
        Me.BandedGridColumn35.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn35.Name = "BandedGridColumn35"
        Me.BandedGridColumn35.Visible = True
        Me.BandedGridColumn35.Width = 32
        Me.BandedGridColumn36.Caption = "Glosa"
        Me.BandedGridColumn36.FieldName = "glosa"
        Me.BandedGridColumn36.Name = "BandedGridColumn36"
        Me.BandedGridColumn36.Visible = True
        Me.BandedGridColumn36.Width = 43
        Me.colProyecto_C.Caption = "Proyecto"
        Me.colProyecto_C.FieldName = "proyecto"
        Me.colProyecto_C.Name = "colProyecto_C"
        Me.colProyecto_C.Visible = True
        Me.colProyecto_C.Width = 63
        Me.BandedGridColumn37.Caption = "Comprobante"
        Me.BandedGridColumn37.FieldName = "comprobante"
        Me.BandedGridColumn37.Name = "BandedGridColumn37"
        Me.BandedGridColumn37.Visible = True
        Me.BandedGridColumn37.Width = 89
        Me.BandedGridColumn38.Caption = "Estado"
        Me.BandedGridColumn38.FieldName = "estado"
        Me.BandedGridColumn38.Name = "BandedGridColumn38"
        Me.BandedGridColumn38.Visible = True
        Me.BandedGridColumn38.Width = 50
        Me.GridBand11.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridBand11.AppearanceHeader.Options.UseFont = True
        Me.GridBand11.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBand11.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridBand11.Caption = "Creacion"
        Me.GridBand11.Columns.Add(Me.BandedGridColumn39)
        Me.GridBand11.Columns.Add(Me.BandedGridColumn40)
        Me.GridBand11.Columns.Add(Me.BandedGridColumn41)
        Me.GridBand11.Name = "GridBand11"
        Me.GridBand11.VisibleIndex = 5
        Me.GridBand11.Width = 160
        Me.BandedGridColumn39.Caption = "Fecha"
        Me.BandedGridColumn39.DisplayFormat.FormatString = "g"
        Me.BandedGridColumn39.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.BandedGridColumn39.FieldName = "fecha_creacion"
        Me.BandedGridColumn39.GroupFormat.FormatString = "g"
        Me.BandedGridColumn39.GroupFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.BandedGridColumn39.Name = "BandedGridColumn39"
        Me.BandedGridColumn39.Visible = True
        Me.BandedGridColumn39.Width = 45
        Me.BandedGridColumn40.Caption = "Usuario"
        Me.BandedGridColumn40.FieldName = "usuario_creacion"
        Me.BandedGridColumn40.Name = "BandedGridColumn40"
        Me.BandedGridColumn40.Visible = True
        Me.BandedGridColumn40.Width = 55
        Me.BandedGridColumn41.Caption = "Maquina"
        Me.BandedGridColumn41.FieldName = "maquina_creacion"
        Me.BandedGridColumn41.Name = "BandedGridColumn41"
        Me.BandedGridColumn41.Visible = True
        Me.BandedGridColumn41.Width = 60
        Me.BandedGridColumn42.Caption = "idvoucher"
        Me.BandedGridColumn42.FieldName = "idvoucher"
        Me.BandedGridColumn42.Name = "BandedGridColumn42"
        Me.BandedGridColumn42.Width = 68
        Me.BandedGridColumn43.Caption = "idauditoria_vou"
        Me.BandedGridColumn43.FieldName = "idauditoria_vou"
        Me.BandedGridColumn43.Name = "BandedGridColumn43"
        Me.BandedGridColumn43.Width = 101
        Me.ch.AutoHeight = False
        Me.ch.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.ch.Name = "ch"
        Me.ch.ValueChecked = "S"
        Me.ch.ValueUnchecked = "N"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1206, 576)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "FacturarGuiasMasiva"
        Me.Text = "Facturar Guías"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.deFechaFin.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaFin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl2.ResumeLayout(False)
        CType(Me.gcPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFrecuencia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDias.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCantidadLetra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImporteInafecto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPorcPercepcion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImportePed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboEmpresas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumero_documento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImporteTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboSeries.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImporteDescuento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImporteImpuesto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImporteNeto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgDocumentoAlmacen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chIncluyeIGV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chAfectaInventario.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbMovimiento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboMotivo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.busAlmacen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumero.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTipoCambio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbSerie.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaEmision.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaEmision.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbMoneda.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaVencimiento.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaVencimiento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbFormaPago.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl3.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcFactura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcLetra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
