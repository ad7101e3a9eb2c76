Partial Class ListaPrecioEdit
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ListaPrecioEdit))
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule3 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.GridView4.Appearance.FilterCloseButton.Options.UseFont = True
        Me.GridView4.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridView4.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.GridView4.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView4.Appearance.FilterPanel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView4.Appearance.FilterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView4.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridView4.Appearance.FilterPanel.Options.UseFont = True
        Me.GridView4.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridView4.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(117, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.GridView4.Appearance.FixedLine.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView4.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView4.Appearance.FixedLine.Options.UseFont = True
        Me.GridView4.Appearance.FocusedCell.BackColor = System.Drawing.Color.White
        Me.GridView4.Appearance.FocusedCell.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView4.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GridView4.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridView4.Appearance.FocusedCell.Options.UseFont = True
        Me.GridView4.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridView4.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.GridView4.Appearance.FocusedRow.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView4.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView4.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView4.Appearance.FocusedRow.Options.UseFont = True
        Me.GridView4.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView4.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.GridView4.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.GridView4.Appearance.FooterPanel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView4.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView4.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView4.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView4.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView4.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView4.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.GridView4.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridView4.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.GridView4.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.GridView4.Appearance.GroupButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView4.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridView4.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView4.Appearance.GroupButton.Options.UseFont = True
        Me.GridView4.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.GridView4.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.GridView4.Appearance.GroupFooter.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView4.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView4.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView4.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView4.Appearance.GroupFooter.Options.UseFont = True
        Me.GridView4.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView4.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.GridView4.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView4.Appearance.GroupPanel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView4.Appearance.GroupPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView4.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView4.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView4.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView4.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.GridView4.Appearance.GroupRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.GridView4.Appearance.GroupRow.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView4.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.GridView4.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView4.Appearance.GroupRow.Options.UseBorderColor = True
        Me.GridView4.Appearance.GroupRow.Options.UseFont = True
        Me.GridView4.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView4.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.GridView4.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.GridView4.Appearance.HeaderPanel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView4.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView4.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView4.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView4.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView4.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView4.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView4.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView4.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.GridView4.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView4.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.GridView4.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView4.Appearance.HideSelectionRow.Options.UseFont = True
        Me.GridView4.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView4.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.GridView4.Appearance.HorzLine.BorderColor = System.Drawing.Color.FromArgb(CType(CType(117, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.GridView4.Appearance.HorzLine.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView4.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView4.Appearance.HorzLine.Options.UseBorderColor = True
        Me.GridView4.Appearance.HorzLine.Options.UseFont = True
        Me.GridView4.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.GridView4.Appearance.OddRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.GridView4.Appearance.OddRow.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView4.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridView4.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView4.Appearance.OddRow.Options.UseBorderColor = True
        Me.GridView4.Appearance.OddRow.Options.UseFont = True
        Me.GridView4.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView4.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.GridView4.Appearance.Preview.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView4.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.GridView4.Appearance.Preview.Options.UseBackColor = True
        Me.GridView4.Appearance.Preview.Options.UseFont = True
        Me.GridView4.Appearance.Preview.Options.UseForeColor = True
        Me.GridView4.Appearance.Row.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.GridView4.Appearance.Row.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView4.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView4.Appearance.Row.Options.UseBackColor = True
        Me.GridView4.Appearance.Row.Options.UseFont = True
        Me.GridView4.Appearance.Row.Options.UseForeColor = True
        Me.GridView4.Appearance.RowSeparator.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.GridView4.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.White
        Me.GridView4.Appearance.RowSeparator.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView4.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView4.Appearance.RowSeparator.Options.UseFont = True
        Me.GridView4.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(159, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.GridView4.Appearance.SelectedRow.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView4.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.GridView4.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView4.Appearance.SelectedRow.Options.UseFont = True
        Me.GridView4.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView4.Appearance.TopNewRow.BackColor = System.Drawing.Color.White
        Me.GridView4.Appearance.TopNewRow.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView4.Appearance.TopNewRow.Options.UseBackColor = True
        Me.GridView4.Appearance.TopNewRow.Options.UseFont = True
        Me.GridView4.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.GridView4.Appearance.VertLine.BorderColor = System.Drawing.Color.FromArgb(CType(CType(117, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.GridView4.Appearance.VertLine.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView4.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView4.Appearance.VertLine.Options.UseBorderColor = True
        Me.GridView4.Appearance.VertLine.Options.UseFont = True
        Me.GridView4.Appearance.ViewCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView4.Appearance.ViewCaption.Options.UseFont = True
        Me.GridView4.Appearance.ViewCaption.Options.UseTextOptions = True
        Me.GridView4.Appearance.ViewCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn19, Me.GridColumn21, Me.GridColumn23})
        Me.GridView4.FixedLineWidth = 1
        Me.GridView4.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView4.GridControl = Me.GridControl4
        Me.GridView4.GroupFormat = "{2}  {1}"
        Me.GridView4.GroupPanelText = "Arrastre aqui las columnas que desea agrupar"
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsBehavior.AllowIncrementalSearch = True
        Me.GridView4.OptionsBehavior.EditorShowMode = DevExpress.Utils.EditorShowMode.MouseUp
        Me.GridView4.OptionsPrint.AutoWidth = False
        Me.GridView4.OptionsPrint.PrintDetails = True
        Me.GridView4.OptionsPrint.PrintFilterInfo = True
        Me.GridView4.OptionsSelection.MultiSelect = True
        Me.GridView4.OptionsView.AutoCalcPreviewLineCount = True
        Me.GridView4.OptionsView.ColumnAutoWidth = False
        Me.GridView4.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView4.OptionsView.EnableAppearanceOddRow = True
        Me.GridView4.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.Button
        Me.GridView4.OptionsView.ShowAutoFilterRow = True
        Me.GridView4.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView4.OptionsView.ShowGroupPanel = False
        Me.GridView4.PaintStyleName = "Web"
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "codigotemporada"
        Me.GridColumn19.FieldName = "codigotemporada"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.OptionsColumn.AllowEdit = False
        '
        'GridColumn21
        '
        Me.GridColumn21.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn21.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn21.Caption = "Ok"
        Me.GridColumn21.ColumnEdit = Me.ch_tem
        Me.GridColumn21.FieldName = "ok"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 0
        '
        'ch_tem
        '
        Me.ch_tem.AutoHeight = False
        Me.ch_tem.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.ch_tem.Name = "ch_tem"
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "Temporada"
        Me.GridColumn23.FieldName = "temporada"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.OptionsColumn.AllowEdit = False
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 1
        '
        'gcLineas
        '
        Me.gcLineas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gcLineas.ContextMenuStrip = Me.ContextMenuStrip3
        Me.gcLineas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gcLineas.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.gcLineas.Location = New System.Drawing.Point(0, 0)
        Me.gcLineas.LookAndFeel.SkinName = "The Asphalt World"
        Me.gcLineas.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcLineas.MainView = Me.gvLineas
        Me.gcLineas.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.gcLineas.Name = "gcLineas"
        Me.gcLineas.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ch_lin, Me.txt_lin})
        Me.gcLineas.Size = New System.Drawing.Size(651, 469)
        Me.gcLineas.TabIndex = 6
        Me.gcLineas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvLineas})
        '
        'ContextMenuStrip3
        '
        Me.ContextMenuStrip3.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ContextMenuStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuModificar3})
        Me.ContextMenuStrip3.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip3.Size = New System.Drawing.Size(130, 30)
        '
        'menuModificar3
        '
        Me.menuModificar3.Image = CType(resources.GetObject("menuModificar3.Image"), System.Drawing.Image)
        Me.menuModificar3.Name = "menuModificar3"
        Me.menuModificar3.Size = New System.Drawing.Size(129, 26)
        Me.menuModificar3.Text = "Modificar"
        '
        'gvLineas
        '
        Me.gvLineas.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.gvLineas.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.gvLineas.Appearance.ColumnFilterButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvLineas.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Black
        Me.gvLineas.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.gvLineas.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.gvLineas.Appearance.ColumnFilterButton.Options.UseFont = True
        Me.gvLineas.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.gvLineas.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.gvLineas.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.gvLineas.Appearance.ColumnFilterButtonActive.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvLineas.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Black
        Me.gvLineas.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.gvLineas.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.gvLineas.Appearance.ColumnFilterButtonActive.Options.UseFont = True
        Me.gvLineas.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.gvLineas.Appearance.CustomizationFormHint.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvLineas.Appearance.CustomizationFormHint.Options.UseFont = True
        Me.gvLineas.Appearance.DetailTip.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvLineas.Appearance.DetailTip.Options.UseFont = True
        Me.gvLineas.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.gvLineas.Appearance.Empty.BackColor2 = System.Drawing.Color.White
        Me.gvLineas.Appearance.Empty.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvLineas.Appearance.Empty.Options.UseBackColor = True
        Me.gvLineas.Appearance.Empty.Options.UseFont = True
        Me.gvLineas.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.gvLineas.Appearance.EvenRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.gvLineas.Appearance.EvenRow.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvLineas.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.gvLineas.Appearance.EvenRow.Options.UseBackColor = True
        Me.gvLineas.Appearance.EvenRow.Options.UseBorderColor = True
        Me.gvLineas.Appearance.EvenRow.Options.UseFont = True
        Me.gvLineas.Appearance.EvenRow.Options.UseForeColor = True
        Me.gvLineas.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.gvLineas.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.gvLineas.Appearance.FilterCloseButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvLineas.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.gvLineas.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.gvLineas.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.gvLineas.Appearance.FilterCloseButton.Options.UseFont = True
        Me.gvLineas.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.gvLineas.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.gvLineas.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.White
        Me.gvLineas.Appearance.FilterPanel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvLineas.Appearance.FilterPanel.ForeColor = System.Drawing.Color.Black
        Me.gvLineas.Appearance.FilterPanel.Options.UseBackColor = True
        Me.gvLineas.Appearance.FilterPanel.Options.UseFont = True
        Me.gvLineas.Appearance.FilterPanel.Options.UseForeColor = True
        Me.gvLineas.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(117, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.gvLineas.Appearance.FixedLine.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvLineas.Appearance.FixedLine.Options.UseBackColor = True
        Me.gvLineas.Appearance.FixedLine.Options.UseFont = True
        Me.gvLineas.Appearance.FocusedCell.BackColor = System.Drawing.Color.White
        Me.gvLineas.Appearance.FocusedCell.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvLineas.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.gvLineas.Appearance.FocusedCell.Options.UseBackColor = True
        Me.gvLineas.Appearance.FocusedCell.Options.UseFont = True
        Me.gvLineas.Appearance.FocusedCell.Options.UseForeColor = True
        Me.gvLineas.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.gvLineas.Appearance.FocusedRow.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvLineas.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.gvLineas.Appearance.FocusedRow.Options.UseBackColor = True
        Me.gvLineas.Appearance.FocusedRow.Options.UseFont = True
        Me.gvLineas.Appearance.FocusedRow.Options.UseForeColor = True
        Me.gvLineas.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.gvLineas.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.gvLineas.Appearance.FooterPanel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvLineas.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.gvLineas.Appearance.FooterPanel.Options.UseBackColor = True
        Me.gvLineas.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.gvLineas.Appearance.FooterPanel.Options.UseFont = True
        Me.gvLineas.Appearance.FooterPanel.Options.UseForeColor = True
        Me.gvLineas.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.gvLineas.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.gvLineas.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.gvLineas.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.gvLineas.Appearance.GroupButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvLineas.Appearance.GroupButton.Options.UseBackColor = True
        Me.gvLineas.Appearance.GroupButton.Options.UseBorderColor = True
        Me.gvLineas.Appearance.GroupButton.Options.UseFont = True
        Me.gvLineas.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.gvLineas.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.gvLineas.Appearance.GroupFooter.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvLineas.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.gvLineas.Appearance.GroupFooter.Options.UseBackColor = True
        Me.gvLineas.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.gvLineas.Appearance.GroupFooter.Options.UseFont = True
        Me.gvLineas.Appearance.GroupFooter.Options.UseForeColor = True
        Me.gvLineas.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.gvLineas.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.gvLineas.Appearance.GroupPanel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvLineas.Appearance.GroupPanel.ForeColor = System.Drawing.Color.Black
        Me.gvLineas.Appearance.GroupPanel.Options.UseBackColor = True
        Me.gvLineas.Appearance.GroupPanel.Options.UseFont = True
        Me.gvLineas.Appearance.GroupPanel.Options.UseForeColor = True
        Me.gvLineas.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.gvLineas.Appearance.GroupRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.gvLineas.Appearance.GroupRow.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvLineas.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.gvLineas.Appearance.GroupRow.Options.UseBackColor = True
        Me.gvLineas.Appearance.GroupRow.Options.UseBorderColor = True
        Me.gvLineas.Appearance.GroupRow.Options.UseFont = True
        Me.gvLineas.Appearance.GroupRow.Options.UseForeColor = True
        Me.gvLineas.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.gvLineas.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.gvLineas.Appearance.HeaderPanel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvLineas.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.gvLineas.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.gvLineas.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.gvLineas.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvLineas.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.gvLineas.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvLineas.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvLineas.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.gvLineas.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvLineas.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.gvLineas.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.gvLineas.Appearance.HideSelectionRow.Options.UseFont = True
        Me.gvLineas.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.gvLineas.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.gvLineas.Appearance.HorzLine.BorderColor = System.Drawing.Color.FromArgb(CType(CType(117, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.gvLineas.Appearance.HorzLine.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvLineas.Appearance.HorzLine.Options.UseBackColor = True
        Me.gvLineas.Appearance.HorzLine.Options.UseBorderColor = True
        Me.gvLineas.Appearance.HorzLine.Options.UseFont = True
        Me.gvLineas.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.gvLineas.Appearance.OddRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.gvLineas.Appearance.OddRow.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvLineas.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.gvLineas.Appearance.OddRow.Options.UseBackColor = True
        Me.gvLineas.Appearance.OddRow.Options.UseBorderColor = True
        Me.gvLineas.Appearance.OddRow.Options.UseFont = True
        Me.gvLineas.Appearance.OddRow.Options.UseForeColor = True
        Me.gvLineas.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.gvLineas.Appearance.Preview.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvLineas.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.gvLineas.Appearance.Preview.Options.UseBackColor = True
        Me.gvLineas.Appearance.Preview.Options.UseFont = True
        Me.gvLineas.Appearance.Preview.Options.UseForeColor = True
        Me.gvLineas.Appearance.Row.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.gvLineas.Appearance.Row.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvLineas.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.gvLineas.Appearance.Row.Options.UseBackColor = True
        Me.gvLineas.Appearance.Row.Options.UseFont = True
        Me.gvLineas.Appearance.Row.Options.UseForeColor = True
        Me.gvLineas.Appearance.RowSeparator.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.gvLineas.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.White
        Me.gvLineas.Appearance.RowSeparator.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvLineas.Appearance.RowSeparator.Options.UseBackColor = True
        Me.gvLineas.Appearance.RowSeparator.Options.UseFont = True
        Me.gvLineas.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(159, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.gvLineas.Appearance.SelectedRow.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvLineas.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.gvLineas.Appearance.SelectedRow.Options.UseBackColor = True
        Me.gvLineas.Appearance.SelectedRow.Options.UseFont = True
        Me.gvLineas.Appearance.SelectedRow.Options.UseForeColor = True
        Me.gvLineas.Appearance.TopNewRow.BackColor = System.Drawing.Color.White
        Me.gvLineas.Appearance.TopNewRow.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvLineas.Appearance.TopNewRow.Options.UseBackColor = True
        Me.gvLineas.Appearance.TopNewRow.Options.UseFont = True
        Me.gvLineas.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.gvLineas.Appearance.VertLine.BorderColor = System.Drawing.Color.FromArgb(CType(CType(117, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.gvLineas.Appearance.VertLine.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvLineas.Appearance.VertLine.Options.UseBackColor = True
        Me.gvLineas.Appearance.VertLine.Options.UseBorderColor = True
        Me.gvLineas.Appearance.VertLine.Options.UseFont = True
        Me.gvLineas.Appearance.ViewCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvLineas.Appearance.ViewCaption.Options.UseFont = True
        Me.gvLineas.Appearance.ViewCaption.Options.UseTextOptions = True
        Me.gvLineas.Appearance.ViewCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvLineas.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn8, Me.GridColumn10, Me.GridColumn9, Me.GridColumn12, Me.GridColumn17, Me.GridColumn15, Me.GridColumn22})
        Me.gvLineas.FixedLineWidth = 1
        Me.gvLineas.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gvLineas.GridControl = Me.gcLineas
        Me.gvLineas.GroupFormat = "{2}  {1}"
        Me.gvLineas.GroupPanelText = "Arrastre aqui las columnas que desea agrupar"
        Me.gvLineas.Name = "gvLineas"
        Me.gvLineas.OptionsBehavior.AllowIncrementalSearch = True
        Me.gvLineas.OptionsBehavior.EditorShowMode = DevExpress.Utils.EditorShowMode.MouseUp
        Me.gvLineas.OptionsPrint.AutoWidth = False
        Me.gvLineas.OptionsPrint.PrintDetails = True
        Me.gvLineas.OptionsPrint.PrintFilterInfo = True
        Me.gvLineas.OptionsSelection.MultiSelect = True
        Me.gvLineas.OptionsView.AutoCalcPreviewLineCount = True
        Me.gvLineas.OptionsView.ColumnAutoWidth = False
        Me.gvLineas.OptionsView.EnableAppearanceEvenRow = True
        Me.gvLineas.OptionsView.EnableAppearanceOddRow = True
        Me.gvLineas.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.Button
        Me.gvLineas.OptionsView.ShowAutoFilterRow = True
        Me.gvLineas.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.gvLineas.OptionsView.ShowGroupPanel = False
        Me.gvLineas.PaintStyleName = "Web"
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "codigo_categoria"
        Me.GridColumn8.FieldName = "codigo_categoria"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowEdit = False
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "codigo_linea"
        Me.GridColumn10.FieldName = "codigo_linea"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.AllowEdit = False
        '
        'GridColumn9
        '
        Me.GridColumn9.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn9.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn9.Caption = "Ok"
        Me.GridColumn9.ColumnEdit = Me.ch_lin
        Me.GridColumn9.FieldName = "ok"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 0
        '
        'ch_lin
        '
        Me.ch_lin.AutoHeight = False
        Me.ch_lin.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.ch_lin.Name = "ch_lin"
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Categoria"
        Me.GridColumn12.FieldName = "categoria"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.OptionsColumn.AllowEdit = False
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 1
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Linea"
        Me.GridColumn17.FieldName = "linea"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.OptionsColumn.AllowEdit = False
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 2
        '
        'GridColumn15
        '
        Me.GridColumn15.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridColumn15.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn15.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn15.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn15.Caption = "% Dcto.Pub."
        Me.GridColumn15.ColumnEdit = Me.txt_lin
        Me.GridColumn15.DisplayFormat.FormatString = "n"
        Me.GridColumn15.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn15.FieldName = "porc_descuento_publico"
        Me.GridColumn15.GroupFormat.FormatString = "n"
        Me.GridColumn15.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 3
        '
        'txt_lin
        '
        Me.txt_lin.Appearance.Options.UseTextOptions = True
        Me.txt_lin.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txt_lin.AutoHeight = False
        Me.txt_lin.DisplayFormat.FormatString = "n"
        Me.txt_lin.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txt_lin.EditFormat.FormatString = "n"
        Me.txt_lin.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txt_lin.Mask.EditMask = "n"
        Me.txt_lin.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txt_lin.Mask.UseMaskAsDisplayFormat = True
        Me.txt_lin.Name = "txt_lin"
        '
        'GridColumn22
        '
        Me.GridColumn22.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridColumn22.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn22.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn22.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn22.Caption = "% Dcto.Dist."
        Me.GridColumn22.ColumnEdit = Me.txt_lin
        Me.GridColumn22.DisplayFormat.FormatString = "n"
        Me.GridColumn22.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn22.FieldName = "porc_descuento"
        Me.GridColumn22.GroupFormat.FormatString = "n"
        Me.GridColumn22.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 4
        '
        'AlertControl1
        '
        Me.AlertControl1.LookAndFeel.SkinName = "Black"
        Me.AlertControl1.LookAndFeel.UseDefaultLookAndFeel = False
        '
        'DxValidationProvider1
        '
        Me.DxValidationProvider1.ValidationMode = DevExpress.XtraEditors.DXErrorProvider.ValidationMode.Auto
        '
        'txtDesc
        '
        Me.txtDesc.EditValue = ""
        Me.txtDesc.EnterMoveNextControl = True
        Me.txtDesc.Location = New System.Drawing.Point(99, 15)
        Me.txtDesc.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDesc.Name = "txtDesc"
        Me.txtDesc.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDesc.Properties.Appearance.Options.UseFont = True
        Me.txtDesc.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDesc.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtDesc.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDesc.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtDesc.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtDesc.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtDesc.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDesc.Properties.LookAndFeel.SkinName = "Black"
        Me.txtDesc.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtDesc.Properties.MaxLength = 50
        Me.txtDesc.Size = New System.Drawing.Size(489, 22)
        Me.txtDesc.TabIndex = 113
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "Ingrese la lista"
        Me.DxValidationProvider1.SetValidationRule(Me.txtDesc, ConditionValidationRule1)
        '
        'cbMoneda
        '
        Me.cbMoneda.EnterMoveNextControl = True
        Me.cbMoneda.Location = New System.Drawing.Point(343, 52)
        Me.cbMoneda.Margin = New System.Windows.Forms.Padding(4)
        Me.cbMoneda.Name = "cbMoneda"
        Me.cbMoneda.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbMoneda.Properties.Appearance.Options.UseFont = True
        Me.cbMoneda.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbMoneda.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbMoneda.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbMoneda.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbMoneda.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbMoneda.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_moneda", "codigo_moneda", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("moneda", "moneda")})
        Me.cbMoneda.Properties.DisplayMember = "moneda"
        Me.cbMoneda.Properties.LookAndFeel.SkinName = "Black"
        Me.cbMoneda.Properties.NullText = ""
        Me.cbMoneda.Properties.ShowFooter = False
        Me.cbMoneda.Properties.ShowHeader = False
        Me.cbMoneda.Properties.ValueMember = "codigo_moneda"
        Me.cbMoneda.Size = New System.Drawing.Size(244, 22)
        Me.cbMoneda.TabIndex = 118
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "Selecione la moneda"
        Me.DxValidationProvider1.SetValidationRule(Me.cbMoneda, ConditionValidationRule2)
        '
        'cbAlmacen
        '
        Me.cbAlmacen.EnterMoveNextControl = True
        Me.cbAlmacen.Location = New System.Drawing.Point(592, 118)
        Me.cbAlmacen.Margin = New System.Windows.Forms.Padding(4)
        Me.cbAlmacen.Name = "cbAlmacen"
        Me.cbAlmacen.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbAlmacen.Properties.Appearance.Options.UseFont = True
        Me.cbAlmacen.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbAlmacen.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbAlmacen.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbAlmacen.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbAlmacen.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbAlmacen.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_almacen", "codigo_almacen", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("almacen", "almacen")})
        Me.cbAlmacen.Properties.DisplayMember = "almacen"
        Me.cbAlmacen.Properties.LookAndFeel.SkinName = "Black"
        Me.cbAlmacen.Properties.NullText = ""
        Me.cbAlmacen.Properties.ShowFooter = False
        Me.cbAlmacen.Properties.ShowHeader = False
        Me.cbAlmacen.Properties.ValueMember = "codigo_almacen"
        Me.cbAlmacen.Size = New System.Drawing.Size(306, 22)
        Me.cbAlmacen.TabIndex = 120
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "Selecione el almacen"
        Me.DxValidationProvider1.SetValidationRule(Me.cbAlmacen, ConditionValidationRule3)
        Me.cbAlmacen.Visible = False
        '
        'rgFlag
        '
        Me.rgFlag.EditValue = "detalles"
        Me.rgFlag.Location = New System.Drawing.Point(664, 79)
        Me.rgFlag.Margin = New System.Windows.Forms.Padding(4)
        Me.rgFlag.MenuManager = Me.BarManager1
        Me.rgFlag.Name = "rgFlag"
        Me.rgFlag.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgFlag.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.rgFlag.Properties.Appearance.Options.UseBackColor = True
        Me.rgFlag.Properties.Appearance.Options.UseFont = True
        Me.rgFlag.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgFlag.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("todos", "Listar los Productos - Genericos"), New DevExpress.XtraEditors.Controls.RadioGroupItem("detalles", "Listar detalles guardados")})
        Me.rgFlag.Properties.LookAndFeel.SkinName = "Black"
        Me.rgFlag.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.rgFlag.Size = New System.Drawing.Size(271, 59)
        Me.rgFlag.TabIndex = 215
        '
        'txtAbrev
        '
        Me.txtAbrev.EditValue = ""
        Me.txtAbrev.EnterMoveNextControl = True
        Me.txtAbrev.Location = New System.Drawing.Point(99, 51)
        Me.txtAbrev.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAbrev.Name = "txtAbrev"
        Me.txtAbrev.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAbrev.Properties.Appearance.Options.UseFont = True
        Me.txtAbrev.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAbrev.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtAbrev.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAbrev.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtAbrev.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtAbrev.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtAbrev.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAbrev.Properties.LookAndFeel.SkinName = "Black"
        Me.txtAbrev.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtAbrev.Properties.MaxLength = 15
        Me.txtAbrev.Size = New System.Drawing.Size(147, 22)
        Me.txtAbrev.TabIndex = 114
        '
        'chExportaciones
        '
        Me.chExportaciones.EditValue = "N"
        Me.chExportaciones.Location = New System.Drawing.Point(777, 15)
        Me.chExportaciones.Margin = New System.Windows.Forms.Padding(4)
        Me.chExportaciones.Name = "chExportaciones"
    End Sub

End Class
