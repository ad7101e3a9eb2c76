Imports DevExpress.Utils
Partial Class Man_Plantilla_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()

        Dim SuperToolTip14 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem22 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem22 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip15 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem23 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem23 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip16 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem24 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem24 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip17 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem25 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem25 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip18 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem26 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem26 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip29 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem39 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem39 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip30 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem40 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem40 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip31 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem41 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem41 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip32 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem42 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem42 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip33 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem43 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem43 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip39 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem53 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem53 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip22 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem32 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem32 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip19 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem27 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem27 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip20 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem28 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem28 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip21 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem29 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem29 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip12 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem20 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem20 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip9 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem9 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem9 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip8 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem10 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem10 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip7 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem11 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem11 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip38 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem52 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem52 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip40 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem54 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem54 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip41 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem55 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem55 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Man_Plantilla_Edit))
        Dim SuperToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem8 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem8 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip34 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem44 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem44 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip23 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem56 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem56 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip24 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem57 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem57 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip25 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem58 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem58 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip26 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem59 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem59 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip27 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem60 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem60 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip28 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem61 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem61 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip35 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem45 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem45 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip36 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem46 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem46 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.CommandBarItem1, Me.CommandBarItem2, Me.CommandBarItem3, Me.CommandBarItem4, Me.CommandBarItem5, Me.CommandBarItem6, Me.CommandBarItem7, Me.CommandBarItem8, Me.CommandBarItem9, Me.CommandBarItem10, Me.CommandBarItem11, Me.CommandBarItem12, Me.CommandBarItem13, Me.CommandBarItem14, Me.CommandBarItem15, Me.CommandBarItem16, Me.CommandBarItem17, Me.CommandBarItem18, Me.CommandBarItem19, Me.CommandBarItem20, Me.CommandBarItem21, Me.CommandBarItem22, Me.CommandBarItem23, Me.CommandBarItem24, Me.CommandBarItem25, Me.CommandBarItem26, Me.CommandColorBarItem1, Me.CommandColorBarItem2, Me.CommandBarItem27, Me.CommandBarItem28, Me.CommandBarItem29, Me.CommandBarItem30, Me.CommandBarItem31, Me.CommandBarItem180, Me.CommandBarItem33, Me.CommandBarItem34, Me.CommandBarItem35, Me.CommandBarItem36, Me.CommandBarItem37, Me.CommandBarItem38, Me.CommandBarItem39, Me.CommandBarItem40, Me.CommandBarItem41, Me.CommandBarItem42, Me.CommandBarItem43, Me.CommandBarItem44, Me.CommandBarItem45, Me.BarEditItem1, Me.BarEditItem2, Me.BarDockPanelsListItem1, Me.ScriptsCommandBarItem1, Me.CommandBarItem46, Me.CommandBarItem47, Me.CommandBarItem48, Me.CommandBarItem49, Me.CommandBarItem50, Me.XrDesignBarButtonGroup1, Me.XrDesignBarButtonGroup2, Me.XrDesignBarButtonGroup3, Me.XrDesignBarButtonGroup4, Me.XrDesignBarButtonGroup5, Me.XrDesignBarButtonGroup6, Me.XrDesignBarButtonGroup7, Me.XrDesignBarButtonGroup8, Me.XrDesignBarButtonGroup9, Me.PrintPreviewBarItem1, Me.PrintPreviewBarItem2, Me.PrintPreviewBarItem3, Me.PrintPreviewBarItem4, Me.PrintPreviewBarItem5, Me.PrintPreviewBarItem6, Me.PrintPreviewBarItem7, Me.PrintPreviewBarItem8, Me.PrintPreviewBarItem9, Me.PrintPreviewBarItem10, Me.PrintPreviewBarItem11, Me.PrintPreviewBarItem12, Me.PrintPreviewBarItem13, Me.PrintPreviewBarItem14, Me.PrintPreviewBarItem15, Me.PrintPreviewBarItem16, Me.PrintPreviewBarItem17, Me.PrintPreviewBarItem18, Me.PrintPreviewBarItem19, Me.PrintPreviewBarItem20, Me.PrintPreviewBarItem21, Me.PrintPreviewBarItem22, Me.PrintPreviewBarItem23, Me.PrintPreviewBarItem24, Me.PrintPreviewBarItem25, Me.PrintPreviewBarItem26, Me.PrintPreviewBarItem27, Me.PrintPreviewBarItem28, Me.PrintPreviewBarItem29, Me.PrintPreviewBarItem30, Me.PrintPreviewBarItem31, Me.PrintPreviewBarItem32, Me.PrintPreviewBarItem33, Me.PrintPreviewBarItem34, Me.PrintPreviewBarItem35, Me.PrintPreviewBarItem36, Me.PrintPreviewBarItem37, Me.PrintPreviewBarItem38, Me.PrintPreviewBarItem39, Me.PrintPreviewBarItem40, Me.PrintPreviewBarItem41, Me.PrintPreviewBarItem42, Me.PrintPreviewBarItem43, Me.PrintPreviewBarItem44, Me.PrintPreviewBarItem45, Me.PrintPreviewBarItem46, Me.PrintPreviewBarItem47, Me.txtPlantilla, Me.chEstado, Me.chPredeterminado, Me.BarStaticItem1, Me.BarStaticItem2, Me.btnGrabar})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 125
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.PageHeaderItemLinks.Add(Me.txtPlantilla)
        Me.RibbonControl1.PageHeaderItemLinks.Add(Me.chPredeterminado)
        Me.RibbonControl1.PageHeaderItemLinks.Add(Me.chEstado)
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.XrDesignRibbonPage1, Me.PrintPreviewRibbonPage1, Me.XrHtmlRibbonPage1})
        Me.RibbonControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RecentlyUsedItemsComboBox1, Me.DesignRepositoryItemComboBox1, Me.RepositoryItemTextEdit1, Me.RepositoryItemFontEdit1, Me.RepositoryItemTextEdit2, Me.RepositoryItemCheckEdit1, Me.RepositoryItemCheckEdit2, Me.RepositoryItemLookUpEdit1})
        Me.RibbonControl1.Size = New System.Drawing.Size(910, 148)
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
        Me.RibbonControl1.TransparentEditors = True
        '
        'CommandBarItem1
        '
        Me.CommandBarItem1.Caption = "Align to Grid"
        Me.CommandBarItem1.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.AlignToGrid
        Me.CommandBarItem1.Enabled = False
        Me.CommandBarItem1.Glyph = Global.DevExpress.XtraReports.UserDesigner.XRDesignRibbonControllerResources.RibbonUserDesigner_AlignToGrid
        Me.CommandBarItem1.Id = 1
        Me.CommandBarItem1.Name = "CommandBarItem1"
        SuperToolTip14.FixedTooltipWidth = True
        ToolTipTitleItem22.Text = "Align to Grid"
        ToolTipItem22.LeftIndent = 6
        ToolTipItem22.Text = "Align the positions of the selected controls to the grid."
        SuperToolTip14.Items.Add(ToolTipTitleItem22)
        SuperToolTip14.Items.Add(ToolTipItem22)
        SuperToolTip14.MaxWidth = 210
        Me.CommandBarItem1.SuperTip = SuperToolTip14
        '
        'CommandBarItem2
        '
        Me.CommandBarItem2.Caption = "Align Lefts"
        Me.CommandBarItem2.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.AlignLefts
        Me.CommandBarItem2.Enabled = False
        Me.CommandBarItem2.Glyph = Global.DevExpress.XtraReports.UserDesigner.XRDesignRibbonControllerResources.RibbonUserDesigner_AlignLeft
        Me.CommandBarItem2.Id = 2
        Me.CommandBarItem2.Name = "CommandBarItem2"
        SuperToolTip15.FixedTooltipWidth = True
        ToolTipTitleItem23.Text = "Align Lefts"
        ToolTipItem23.LeftIndent = 6
        ToolTipItem23.Text = "Left align the selected controls."
        SuperToolTip15.Items.Add(ToolTipTitleItem23)
        SuperToolTip15.Items.Add(ToolTipItem23)
        SuperToolTip15.MaxWidth = 210
        Me.CommandBarItem2.SuperTip = SuperToolTip15
        '
        'CommandBarItem3
        '
        Me.CommandBarItem3.Caption = "Align Centers"
        Me.CommandBarItem3.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.AlignCenters
        Me.CommandBarItem3.Enabled = False
        Me.CommandBarItem3.Glyph = Global.DevExpress.XtraReports.UserDesigner.XRDesignRibbonControllerResources.RibbonUserDesigner_AlignVerticalCenters
        Me.CommandBarItem3.Id = 3
        Me.CommandBarItem3.Name = "CommandBarItem3"
        SuperToolTip16.FixedTooltipWidth = True
        ToolTipTitleItem24.Text = "Align Centers"
        ToolTipItem24.LeftIndent = 6
        ToolTipItem24.Text = "Align the centers of the selected controls vertically."
        SuperToolTip16.Items.Add(ToolTipTitleItem24)
        SuperToolTip16.Items.Add(ToolTipItem24)
        SuperToolTip16.MaxWidth = 210
        Me.CommandBarItem3.SuperTip = SuperToolTip16
        '
        'CommandBarItem4
        '
        Me.CommandBarItem4.Caption = "Align Rights"
        Me.CommandBarItem4.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.AlignRights
        Me.CommandBarItem4.Enabled = False
        Me.CommandBarItem4.Glyph = Global.DevExpress.XtraReports.UserDesigner.XRDesignRibbonControllerResources.RibbonUserDesigner_AlignRight
        Me.CommandBarItem4.Id = 4
        Me.CommandBarItem4.Name = "CommandBarItem4"
        SuperToolTip17.FixedTooltipWidth = True
        ToolTipTitleItem25.Text = "Align Rights"
        ToolTipItem25.LeftIndent = 6
        ToolTipItem25.Text = "Right align the selected controls."
        SuperToolTip17.Items.Add(ToolTipTitleItem25)
        SuperToolTip17.Items.Add(ToolTipItem25)
        SuperToolTip17.MaxWidth = 210
        Me.CommandBarItem4.SuperTip = SuperToolTip17
        '
        'CommandBarItem5
        '
        Me.CommandBarItem5.Caption = "Align Tops"
        Me.CommandBarItem5.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.AlignTops
        Me.CommandBarItem5.Enabled = False
        Me.CommandBarItem5.Glyph = Global.DevExpress.XtraReports.UserDesigner.XRDesignRibbonControllerResources.RibbonUserDesigner_AlignTop
        Me.CommandBarItem5.Id = 5
        Me.CommandBarItem5.Name = "CommandBarItem5"
        SuperToolTip18.FixedTooltipWidth = True
        ToolTipTitleItem26.Text = "Align Tops"
        ToolTipItem26.LeftIndent = 6
        ToolTipItem26.Text = "Align the tops of the selected controls."
        SuperToolTip18.Items.Add(ToolTipTitleItem26)
        SuperToolTip18.Items.Add(ToolTipItem26)
        SuperToolTip18.MaxWidth = 210
        Me.CommandBarItem5.SuperTip = SuperToolTip18
        '
        'CommandBarItem6
        '
        Me.CommandBarItem6.Caption = "Align Middles"
        Me.CommandBarItem6.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.AlignMiddles
        Me.CommandBarItem6.Enabled = False
        Me.CommandBarItem6.Glyph = Global.DevExpress.XtraReports.UserDesigner.XRDesignRibbonControllerResources.RibbonUserDesigner_AlignHorizontalCenters
        Me.CommandBarItem6.Id = 6
        Me.CommandBarItem6.Name = "CommandBarItem6"
        SuperToolTip29.FixedTooltipWidth = True
        ToolTipTitleItem39.Text = "Align Middles"
        ToolTipItem39.LeftIndent = 6
        ToolTipItem39.Text = "Align the centers of the selected controls horizontally."
        SuperToolTip29.Items.Add(ToolTipTitleItem39)
        SuperToolTip29.Items.Add(ToolTipItem39)
        SuperToolTip29.MaxWidth = 210
        Me.CommandBarItem6.SuperTip = SuperToolTip29
        '
        'CommandBarItem7
        '
        Me.CommandBarItem7.Caption = "Align Bottoms"
        Me.CommandBarItem7.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.AlignBottoms
        Me.CommandBarItem7.Enabled = False
        Me.CommandBarItem7.Glyph = Global.DevExpress.XtraReports.UserDesigner.XRDesignRibbonControllerResources.RibbonUserDesigner_AlignBottom
        Me.CommandBarItem7.Id = 7
        Me.CommandBarItem7.Name = "CommandBarItem7"
        SuperToolTip30.FixedTooltipWidth = True
        ToolTipTitleItem40.Text = "Align Bottoms"
        ToolTipItem40.LeftIndent = 6
        ToolTipItem40.Text = "Align the bottoms of the selected controls."
        SuperToolTip30.Items.Add(ToolTipTitleItem40)
        SuperToolTip30.Items.Add(ToolTipItem40)
        SuperToolTip30.MaxWidth = 210
        Me.CommandBarItem7.SuperTip = SuperToolTip30
        '
        'CommandBarItem8
        '
        Me.CommandBarItem8.Caption = "Make Same Width"
        Me.CommandBarItem8.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.SizeToControlWidth
        Me.CommandBarItem8.Enabled = False
        Me.CommandBarItem8.Glyph = Global.DevExpress.XtraReports.UserDesigner.XRDesignRibbonControllerResources.RibbonUserDesigner_SizeToControlWidth
        Me.CommandBarItem8.Id = 8
        Me.CommandBarItem8.Name = "CommandBarItem8"
        SuperToolTip31.FixedTooltipWidth = True
        ToolTipTitleItem41.Text = "Make Same Width"
        ToolTipItem41.LeftIndent = 6
        ToolTipItem41.Text = "Make the selected controls have the same width."
        SuperToolTip31.Items.Add(ToolTipTitleItem41)
        SuperToolTip31.Items.Add(ToolTipItem41)
        SuperToolTip31.MaxWidth = 210
        Me.CommandBarItem8.SuperTip = SuperToolTip31
        '
        'CommandBarItem9
        '
        Me.CommandBarItem9.Caption = "Size to Grid"
        Me.CommandBarItem9.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.SizeToGrid
        Me.CommandBarItem9.Enabled = False
        Me.CommandBarItem9.Glyph = Global.DevExpress.XtraReports.UserDesigner.XRDesignRibbonControllerResources.RibbonUserDesigner_SizeToGrid
        Me.CommandBarItem9.Id = 9
        Me.CommandBarItem9.Name = "CommandBarItem9"
        SuperToolTip32.FixedTooltipWidth = True
        ToolTipTitleItem42.Text = "Size to Grid"
        ToolTipItem42.LeftIndent = 6
        ToolTipItem42.Text = "Size the selected controls to the grid."
        SuperToolTip32.Items.Add(ToolTipTitleItem42)
        SuperToolTip32.Items.Add(ToolTipItem42)
        SuperToolTip32.MaxWidth = 210
        Me.CommandBarItem9.SuperTip = SuperToolTip32
        '
        'CommandBarItem10
        '
        Me.CommandBarItem10.Caption = "Make Same Height"
        Me.CommandBarItem10.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.SizeToControlHeight
        Me.CommandBarItem10.Enabled = False
        Me.CommandBarItem10.Glyph = Global.DevExpress.XtraReports.UserDesigner.XRDesignRibbonControllerResources.RibbonUserDesigner_SizeToControlHeight
        Me.CommandBarItem10.Id = 10
        Me.CommandBarItem10.Name = "CommandBarItem10"
        SuperToolTip33.FixedTooltipWidth = True
        ToolTipTitleItem43.Text = "Make Same Height"
        ToolTipItem43.LeftIndent = 6
        ToolTipItem43.Text = "Make the selected controls have the same height."
        SuperToolTip33.Items.Add(ToolTipTitleItem43)
        SuperToolTip33.Items.Add(ToolTipItem43)
        SuperToolTip33.MaxWidth = 210
        Me.CommandBarItem10.SuperTip = SuperToolTip33
        '
        'CommandBarItem11
        '
        Me.CommandBarItem11.Caption = "Make Same Size"
        Me.CommandBarItem11.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.SizeToControl
        Me.CommandBarItem11.Enabled = False
        Me.CommandBarItem11.Glyph = Global.DevExpress.XtraReports.UserDesigner.XRDesignRibbonControllerResources.RibbonUserDesigner_SizeToControl
        Me.CommandBarItem11.Id = 11
        Me.CommandBarItem11.Name = "CommandBarItem11"
        SuperToolTip39.FixedTooltipWidth = True
        ToolTipTitleItem53.Text = "Make Same Size"
        ToolTipItem53.LeftIndent = 6
        ToolTipItem53.Text = "Make the selected controls have the same size."
        SuperToolTip39.Items.Add(ToolTipTitleItem53)
        SuperToolTip39.Items.Add(ToolTipItem53)
        SuperToolTip39.MaxWidth = 210
        Me.CommandBarItem11.SuperTip = SuperToolTip39
        '
        'CommandBarItem12
        '
        Me.CommandBarItem12.Caption = "Make Horizontal Spacing Equal"
        Me.CommandBarItem12.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.HorizSpaceMakeEqual
        Me.CommandBarItem12.Enabled = False
        Me.CommandBarItem12.Glyph = Global.DevExpress.XtraReports.UserDesigner.XRDesignRibbonControllerResources.RibbonUserDesigner_HorizSpaceMakeEqual
        Me.CommandBarItem12.Id = 12
        Me.CommandBarItem12.Name = "CommandBarItem12"
        SuperToolTip22.FixedTooltipWidth = True
        ToolTipTitleItem32.Text = "Make Horizontal Spacing Equal"
        ToolTipItem32.LeftIndent = 6
        ToolTipItem32.Text = "Make the horizontal spacing between the selected controls equal."
        SuperToolTip22.Items.Add(ToolTipTitleItem32)
        SuperToolTip22.Items.Add(ToolTipItem32)
        SuperToolTip22.MaxWidth = 210
        Me.CommandBarItem12.SuperTip = SuperToolTip22
        '
        'CommandBarItem13
        '
        Me.CommandBarItem13.Caption = "Increase Horizontal Spacing"
        Me.CommandBarItem13.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.HorizSpaceIncrease
        Me.CommandBarItem13.Enabled = False
        Me.CommandBarItem13.Glyph = Global.DevExpress.XtraReports.UserDesigner.XRDesignRibbonControllerResources.RibbonUserDesigner_HorizSpaceIncrease
        Me.CommandBarItem13.Id = 13
        Me.CommandBarItem13.Name = "CommandBarItem13"
        SuperToolTip19.FixedTooltipWidth = True
        ToolTipTitleItem27.Text = "Increase Horizontal Spacing"
        ToolTipItem27.LeftIndent = 6
        ToolTipItem27.Text = "Increase the horizontal spacing between the selected controls."
        SuperToolTip19.Items.Add(ToolTipTitleItem27)
        SuperToolTip19.Items.Add(ToolTipItem27)
        SuperToolTip19.MaxWidth = 210
        Me.CommandBarItem13.SuperTip = SuperToolTip19
        '
        'CommandBarItem14
        '
        Me.CommandBarItem14.Caption = "Decrease Horizontal Spacing"
        Me.CommandBarItem14.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.HorizSpaceDecrease
        Me.CommandBarItem14.Enabled = False
        Me.CommandBarItem14.Glyph = Global.DevExpress.XtraReports.UserDesigner.XRDesignRibbonControllerResources.RibbonUserDesigner_HorizSpaceDecrease
        Me.CommandBarItem14.Id = 14
        Me.CommandBarItem14.Name = "CommandBarItem14"
        SuperToolTip20.FixedTooltipWidth = True
        ToolTipTitleItem28.Text = "Decrease Horizontal Spacing"
        ToolTipItem28.LeftIndent = 6
        ToolTipItem28.Text = "Decrease the horizontal spacing between the selected controls."
        SuperToolTip20.Items.Add(ToolTipTitleItem28)
        SuperToolTip20.Items.Add(ToolTipItem28)
        SuperToolTip20.MaxWidth = 210
        Me.CommandBarItem14.SuperTip = SuperToolTip20
        '
        'CommandBarItem15
        '
        Me.CommandBarItem15.Caption = "Remove Horizontal Spacing"
        Me.CommandBarItem15.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.HorizSpaceConcatenate
        Me.CommandBarItem15.Enabled = False
        Me.CommandBarItem15.Glyph = Global.DevExpress.XtraReports.UserDesigner.XRDesignRibbonControllerResources.RibbonUserDesigner_HorizSpaceConcatenate
        Me.CommandBarItem15.Id = 15
        Me.CommandBarItem15.Name = "CommandBarItem15"
        SuperToolTip21.FixedTooltipWidth = True
        ToolTipTitleItem29.Text = "Remove Horizontal Spacing"
        ToolTipItem29.LeftIndent = 6
        ToolTipItem29.Text = "Remove the horizontal spacing between the selected controls."
        SuperToolTip21.Items.Add(ToolTipTitleItem29)
        SuperToolTip21.Items.Add(ToolTipItem29)
        SuperToolTip21.MaxWidth = 210
        Me.CommandBarItem15.SuperTip = SuperToolTip21
        '
        'CommandBarItem16
        '
        Me.CommandBarItem16.Caption = "Make Vertical Spacing Equal"
        Me.CommandBarItem16.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.VertSpaceMakeEqual
        Me.CommandBarItem16.Enabled = False
        Me.CommandBarItem16.Glyph = Global.DevExpress.XtraReports.UserDesigner.XRDesignRibbonControllerResources.RibbonUserDesigner_VertSpaceMakeEqual
        Me.CommandBarItem16.Id = 16
        Me.CommandBarItem16.Name = "CommandBarItem16"
        SuperToolTip2.FixedTooltipWidth = True
        ToolTipTitleItem2.Text = "Make Vertical Spacing Equal"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Make the vertical spacing between the selected controls equal."
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        SuperToolTip2.MaxWidth = 210
        Me.CommandBarItem16.SuperTip = SuperToolTip2
        '
        'CommandBarItem17
        '
        Me.CommandBarItem17.Caption = "Increase Vertical Spacing"
        Me.CommandBarItem17.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.VertSpaceIncrease
        Me.CommandBarItem17.Enabled = False
        Me.CommandBarItem17.Glyph = Global.DevExpress.XtraReports.UserDesigner.XRDesignRibbonControllerResources.RibbonUserDesigner_VertSpaceIncrease
        Me.CommandBarItem17.Id = 17
        Me.CommandBarItem17.Name = "CommandBarItem17"
        SuperToolTip1.FixedTooltipWidth = True
        ToolTipTitleItem1.Text = "Increase Vertical Spacing"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Increase the vertical spacing between the selected controls."
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        SuperToolTip1.MaxWidth = 210
        Me.CommandBarItem17.SuperTip = SuperToolTip1
        '
        'CommandBarItem18
        '
        Me.CommandBarItem18.Caption = "Decrease Vertical Spacing"
        Me.CommandBarItem18.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.VertSpaceDecrease
        Me.CommandBarItem18.Enabled = False
        Me.CommandBarItem18.Glyph = Global.DevExpress.XtraReports.UserDesigner.XRDesignRibbonControllerResources.RibbonUserDesigner_VertSpaceDecrease
        Me.CommandBarItem18.Id = 18
        Me.CommandBarItem18.Name = "CommandBarItem18"
        SuperToolTip12.FixedTooltipWidth = True
        ToolTipTitleItem20.Text = "Decrease Vertical Spacing"
        ToolTipItem20.LeftIndent = 6
        ToolTipItem20.Text = "Decrease the vertical spacing between the selected controls."
        SuperToolTip12.Items.Add(ToolTipTitleItem20)
        SuperToolTip12.Items.Add(ToolTipItem20)
        SuperToolTip12.MaxWidth = 210
        Me.CommandBarItem18.SuperTip = SuperToolTip12
        '
        'CommandBarItem19
        '
        Me.CommandBarItem19.Caption = "Remove Vertical Spacing"
        Me.CommandBarItem19.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.VertSpaceConcatenate
        Me.CommandBarItem19.Enabled = False
        Me.CommandBarItem19.Glyph = Global.DevExpress.XtraReports.UserDesigner.XRDesignRibbonControllerResources.RibbonUserDesigner_VertSpaceConcatenate
        Me.CommandBarItem19.Id = 19
        Me.CommandBarItem19.Name = "CommandBarItem19"
        SuperToolTip3.FixedTooltipWidth = True
        ToolTipTitleItem3.Text = "Remove Vertical Spacing"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Remove the vertical spacing between the selected controls."
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        SuperToolTip3.MaxWidth = 210
        Me.CommandBarItem19.SuperTip = SuperToolTip3
        '
        'CommandBarItem20
        '
        Me.CommandBarItem20.Caption = "Center Horizontally"
        Me.CommandBarItem20.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.CenterHorizontally
        Me.CommandBarItem20.Enabled = False
        Me.CommandBarItem20.Glyph = Global.DevExpress.XtraReports.UserDesigner.XRDesignRibbonControllerResources.RibbonUserDesigner_CenterHorizontally
        Me.CommandBarItem20.Id = 20
        Me.CommandBarItem20.Name = "CommandBarItem20"
        SuperToolTip4.FixedTooltipWidth = True
        ToolTipTitleItem4.Text = "Center Horizontally"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Horizontally center the selected controls within a band."
        SuperToolTip4.Items.Add(ToolTipTitleItem4)
        SuperToolTip4.Items.Add(ToolTipItem4)
        SuperToolTip4.MaxWidth = 210
        Me.CommandBarItem20.SuperTip = SuperToolTip4
        '
        'CommandBarItem21
        '
        Me.CommandBarItem21.Caption = "Center Vetically"
        Me.CommandBarItem21.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.CenterVertically
        Me.CommandBarItem21.Enabled = False
        Me.CommandBarItem21.Glyph = Global.DevExpress.XtraReports.UserDesigner.XRDesignRibbonControllerResources.RibbonUserDesigner_CenterVertically
        Me.CommandBarItem21.Id = 21
        Me.CommandBarItem21.Name = "CommandBarItem21"
        SuperToolTip9.FixedTooltipWidth = True
        ToolTipTitleItem9.Text = "Center Vetically"
        ToolTipItem9.LeftIndent = 6
        ToolTipItem9.Text = "Vertically center the selected controls within a band."
        SuperToolTip9.Items.Add(ToolTipTitleItem9)
        SuperToolTip9.Items.Add(ToolTipItem9)
        SuperToolTip9.MaxWidth = 210
        Me.CommandBarItem21.SuperTip = SuperToolTip9
        '
        'CommandBarItem22
        '
        Me.CommandBarItem22.Caption = "Bring to Front"
        Me.CommandBarItem22.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.BringToFront
        Me.CommandBarItem22.Enabled = False
        Me.CommandBarItem22.Glyph = Global.DevExpress.XtraReports.UserDesigner.XRDesignRibbonControllerResources.RibbonUserDesigner_BringToFront
        Me.CommandBarItem22.Id = 22
        Me.CommandBarItem22.Name = "CommandBarItem22"
        SuperToolTip8.FixedTooltipWidth = True
        ToolTipTitleItem10.Text = "Bring to Front"
        ToolTipItem10.LeftIndent = 6
        ToolTipItem10.Text = "Bring the selected controls to the front."
        SuperToolTip8.Items.Add(ToolTipTitleItem10)
        SuperToolTip8.Items.Add(ToolTipItem10)
        SuperToolTip8.MaxWidth = 210
        Me.CommandBarItem22.SuperTip = SuperToolTip8
        '
        'CommandBarItem23
        '
        Me.CommandBarItem23.Caption = "Send to Back"
        Me.CommandBarItem23.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.SendToBack
        Me.CommandBarItem23.Enabled = False
        Me.CommandBarItem23.Glyph = Global.DevExpress.XtraReports.UserDesigner.XRDesignRibbonControllerResources.RibbonUserDesigner_SendToBack
        Me.CommandBarItem23.Id = 23
        Me.CommandBarItem23.Name = "CommandBarItem23"
        SuperToolTip7.FixedTooltipWidth = True
        ToolTipTitleItem11.Text = "Send to Back"
        ToolTipItem11.LeftIndent = 6
        ToolTipItem11.Text = "Move the selected controls to the back."
        SuperToolTip7.Items.Add(ToolTipTitleItem11)
        SuperToolTip7.Items.Add(ToolTipItem11)
        SuperToolTip7.MaxWidth = 210
        Me.CommandBarItem23.SuperTip = SuperToolTip7
        '
        'CommandBarItem24
        '
        Me.CommandBarItem24.Caption = "Bold"
        Me.CommandBarItem24.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.FontBold
        Me.CommandBarItem24.Enabled = False
        Me.CommandBarItem24.Glyph = Global.DevExpress.XtraReports.UserDesigner.XRDesignRibbonControllerResources.RibbonUserDesigner_FontBold
        Me.CommandBarItem24.Id = 24
        Me.CommandBarItem24.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B)
        Me.CommandBarItem24.Name = "CommandBarItem24"
        SuperToolTip38.FixedTooltipWidth = True
        ToolTipTitleItem52.Text = "Bold (Ctrl+B)"
        ToolTipItem52.LeftIndent = 6
        ToolTipItem52.Text = "Make the selected text bold."
        SuperToolTip38.Items.Add(ToolTipTitleItem52)
        SuperToolTip38.Items.Add(ToolTipItem52)
        SuperToolTip38.MaxWidth = 210
        Me.CommandBarItem24.SuperTip = SuperToolTip38
        '
        'CommandBarItem25
        '
        Me.CommandBarItem25.Caption = "Italic"
        Me.CommandBarItem25.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.FontItalic
        Me.CommandBarItem25.Enabled = False
        Me.CommandBarItem25.Glyph = Global.DevExpress.XtraReports.UserDesigner.XRDesignRibbonControllerResources.RibbonUserDesigner_FontItalic
        Me.CommandBarItem25.Id = 25
        Me.CommandBarItem25.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.I)
        Me.CommandBarItem25.Name = "CommandBarItem25"
        SuperToolTip40.FixedTooltipWidth = True
        ToolTipTitleItem54.Text = "Italic (Ctrl+I)"
        ToolTipItem54.LeftIndent = 6
        ToolTipItem54.Text = "Italicize the text."
        SuperToolTip40.Items.Add(ToolTipTitleItem54)
        SuperToolTip40.Items.Add(ToolTipItem54)
        SuperToolTip40.MaxWidth = 210
        Me.CommandBarItem25.SuperTip = SuperToolTip40
        '
        'CommandBarItem26
        '
        Me.CommandBarItem26.Caption = "Underline"
        Me.CommandBarItem26.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.FontUnderline
        Me.CommandBarItem26.Enabled = False
        Me.CommandBarItem26.Glyph = Global.DevExpress.XtraReports.UserDesigner.XRDesignRibbonControllerResources.RibbonUserDesigner_FontUnderline
        Me.CommandBarItem26.Id = 26
        Me.CommandBarItem26.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.U)
        Me.CommandBarItem26.Name = "CommandBarItem26"
        SuperToolTip41.FixedTooltipWidth = True
        ToolTipTitleItem55.Text = "Underline (Ctrl+U)"
        ToolTipItem55.LeftIndent = 6
        ToolTipItem55.Text = "Underline the selected text."
        SuperToolTip41.Items.Add(ToolTipTitleItem55)
        SuperToolTip41.Items.Add(ToolTipItem55)
        SuperToolTip41.MaxWidth = 210
        Me.CommandBarItem26.SuperTip = SuperToolTip41
        '
        'CommandColorBarItem1
        '
        Me.CommandColorBarItem1.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.CommandColorBarItem1.Caption = "Foreground Color"
        Me.CommandColorBarItem1.CloseSubMenuOnClick = False
        Me.CommandColorBarItem1.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.ForeColor
        Me.CommandColorBarItem1.Enabled = False
        Me.CommandColorBarItem1.Glyph = CType(resources.GetObject("CommandColorBarItem1.Glyph"), System.Drawing.Image)
        Me.CommandColorBarItem1.Id = 27
        Me.CommandColorBarItem1.Name = "CommandColorBarItem1"
        SuperToolTip6.FixedTooltipWidth = True
        ToolTipTitleItem8.Text = "Foreground Color"
        ToolTipItem8.LeftIndent = 6
        ToolTipItem8.Text = "Change the text foreground color."
        SuperToolTip6.Items.Add(ToolTipTitleItem8)
        SuperToolTip6.Items.Add(ToolTipItem8)
        SuperToolTip6.MaxWidth = 210
        Me.CommandColorBarItem1.SuperTip = SuperToolTip6
        '
        'CommandColorBarItem2
        '
        Me.CommandColorBarItem2.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.CommandColorBarItem2.Caption = "Background Color"
        Me.CommandColorBarItem2.CloseSubMenuOnClick = False
        Me.CommandColorBarItem2.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.BackColor
        Me.CommandColorBarItem2.Enabled = False
        Me.CommandColorBarItem2.Glyph = CType(resources.GetObject("CommandColorBarItem2.Glyph"), System.Drawing.Image)
        Me.CommandColorBarItem2.Id = 28
        Me.CommandColorBarItem2.Name = "CommandColorBarItem2"
        SuperToolTip34.FixedTooltipWidth = True
        ToolTipTitleItem44.Text = "Background Color"
        ToolTipItem44.LeftIndent = 6
        ToolTipItem44.Text = "Change the text background color."
        SuperToolTip34.Items.Add(ToolTipTitleItem44)
        SuperToolTip34.Items.Add(ToolTipItem44)
        SuperToolTip34.MaxWidth = 210
        Me.CommandColorBarItem2.SuperTip = SuperToolTip34
        '
        'CommandBarItem27
        '
        Me.CommandBarItem27.Caption = "Align Text Left"
        Me.CommandBarItem27.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.JustifyLeft
        Me.CommandBarItem27.Enabled = False
        Me.CommandBarItem27.Glyph = Global.DevExpress.XtraReports.UserDesigner.XRDesignRibbonControllerResources.RibbonUserDesigner_JustifyLeft
        Me.CommandBarItem27.Id = 29
        Me.CommandBarItem27.Name = "CommandBarItem27"
        SuperToolTip23.FixedTooltipWidth = True
        ToolTipTitleItem56.Text = "Align Text Left"
        ToolTipItem56.LeftIndent = 6
        ToolTipItem56.Text = "Align text to the left."
        SuperToolTip23.Items.Add(ToolTipTitleItem56)
        SuperToolTip23.Items.Add(ToolTipItem56)
        SuperToolTip23.MaxWidth = 210
        Me.CommandBarItem27.SuperTip = SuperToolTip23
        '
        'CommandBarItem28
        '
        Me.CommandBarItem28.Caption = "Center Text"
        Me.CommandBarItem28.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.JustifyCenter
        Me.CommandBarItem28.Enabled = False
        Me.CommandBarItem28.Glyph = Global.DevExpress.XtraReports.UserDesigner.XRDesignRibbonControllerResources.RibbonUserDesigner_JustifyCenter
        Me.CommandBarItem28.Id = 30
        Me.CommandBarItem28.Name = "CommandBarItem28"
        SuperToolTip24.FixedTooltipWidth = True
        ToolTipTitleItem57.Text = "Center Text"
        ToolTipItem57.LeftIndent = 6
        ToolTipItem57.Text = "Center text."
        SuperToolTip24.Items.Add(ToolTipTitleItem57)
        SuperToolTip24.Items.Add(ToolTipItem57)
        SuperToolTip24.MaxWidth = 210
        Me.CommandBarItem28.SuperTip = SuperToolTip24
        '
        'CommandBarItem29
        '
        Me.CommandBarItem29.Caption = "Align Text Right"
        Me.CommandBarItem29.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.JustifyRight
        Me.CommandBarItem29.Enabled = False
        Me.CommandBarItem29.Glyph = Global.DevExpress.XtraReports.UserDesigner.XRDesignRibbonControllerResources.RibbonUserDesigner_JustifyRight
        Me.CommandBarItem29.Id = 31
        Me.CommandBarItem29.Name = "CommandBarItem29"
        SuperToolTip25.FixedTooltipWidth = True
        ToolTipTitleItem58.Text = "Align Text Right"
        ToolTipItem58.LeftIndent = 6
        ToolTipItem58.Text = "Align text to the right."
        SuperToolTip25.Items.Add(ToolTipTitleItem58)
        SuperToolTip25.Items.Add(ToolTipItem58)
        SuperToolTip25.MaxWidth = 210
        Me.CommandBarItem29.SuperTip = SuperToolTip25
        '
        'CommandBarItem30
        '
        Me.CommandBarItem30.Caption = "Justify"
        Me.CommandBarItem30.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.JustifyJustify
        Me.CommandBarItem30.Enabled = False
        Me.CommandBarItem30.Glyph = Global.DevExpress.XtraReports.UserDesigner.XRDesignRibbonControllerResources.RibbonUserDesigner_JustifyJustify
        Me.CommandBarItem30.Id = 32
        Me.CommandBarItem30.Name = "CommandBarItem30"
        SuperToolTip26.FixedTooltipWidth = True
        ToolTipTitleItem59.Text = "Justify"
        ToolTipItem59.LeftIndent = 6
        ToolTipItem59.Text = "Align text to both the left and right sides, adding extra space between words as n" & _
    "ecessary."
        SuperToolTip26.Items.Add(ToolTipTitleItem59)
        SuperToolTip26.Items.Add(ToolTipItem59)
        SuperToolTip26.MaxWidth = 210
        Me.CommandBarItem30.SuperTip = SuperToolTip26
        '
        'CommandBarItem31
        '
        Me.CommandBarItem31.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.CommandBarItem31.Caption = "New Report"
        Me.CommandBarItem31.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.NewReport
        Me.CommandBarItem31.Glyph = Global.DevExpress.XtraReports.UserDesigner.XRDesignRibbonControllerResources.RibbonUserDesigner_NewReport
        Me.CommandBarItem31.Id = 33
        Me.CommandBarItem31.LargeGlyph = Global.DevExpress.XtraReports.UserDesigner.XRDesignRibbonControllerResources.RibbonUserDesigner_NewReportLarge
        Me.CommandBarItem31.Name = "CommandBarItem31"
        SuperToolTip27.FixedTooltipWidth = True
        ToolTipTitleItem60.Text = "New Blank Report"
        ToolTipItem60.LeftIndent = 6
        ToolTipItem60.Text = "Create a new blank report so that you can insert fields and controls and design a" & _
    " report."
        SuperToolTip27.Items.Add(ToolTipTitleItem60)
        SuperToolTip27.Items.Add(ToolTipItem60)
        SuperToolTip27.MaxWidth = 210
        Me.CommandBarItem31.SuperTip = SuperToolTip27
        '
        'CommandBarItem180
        '
        Me.CommandBarItem180.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.CommandBarItem180.Caption = "Save"
        Me.CommandBarItem180.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.SaveFile
        Me.CommandBarItem180.Enabled = False
        Me.CommandBarItem180.Glyph = Global.DevExpress.XtraReports.UserDesigner.XRDesignRibbonControllerResources.RibbonUserDesigner_SaveFile
        Me.CommandBarItem180.Id = 34
        Me.CommandBarItem180.LargeGlyph = Global.DevExpress.XtraReports.UserDesigner.XRDesignRibbonControllerResources.RibbonUserDesigner_SaveFileLarge
        Me.CommandBarItem180.Name = "CommandBarItem180"
        SuperToolTip28.FixedTooltipWidth = True
        ToolTipTitleItem61.Text = "Save Report"
        ToolTipItem61.LeftIndent = 6
        ToolTipItem61.Text = "Save a report."
        SuperToolTip28.Items.Add(ToolTipTitleItem61)
        SuperToolTip28.Items.Add(ToolTipItem61)
        SuperToolTip28.MaxWidth = 210
        Me.CommandBarItem180.SuperTip = SuperToolTip28
        '
        'CommandBarItem33
        '
        Me.CommandBarItem33.Caption = "New Report"
        Me.CommandBarItem33.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.NewReport
        Me.CommandBarItem33.Glyph = Global.DevExpress.XtraReports.UserDesigner.XRDesignRibbonControllerResources.RibbonUserDesigner_NewReport
        Me.CommandBarItem33.Id = 35
        Me.CommandBarItem33.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N)
        Me.CommandBarItem33.LargeGlyph = Global.DevExpress.XtraReports.UserDesigner.XRDesignRibbonControllerResources.RibbonUserDesigner_NewReportLarge
        Me.CommandBarItem33.Name = "CommandBarItem33"
        SuperToolTip35.FixedTooltipWidth = True
        ToolTipTitleItem45.Text = "New Blank Report (Ctrl+N)"
        ToolTipItem45.LeftIndent = 6
        ToolTipItem45.Text = "Create a new blank report so that you can insert fields and controls and design a" & _
    " report."
        SuperToolTip35.Items.Add(ToolTipTitleItem45)
        SuperToolTip35.Items.Add(ToolTipItem45)
        SuperToolTip35.MaxWidth = 210
        Me.CommandBarItem33.SuperTip = SuperToolTip35
        '
        'CommandBarItem34
        '
        Me.CommandBarItem34.Caption = "New Report with Wizard..."
        Me.CommandBarItem34.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.NewReportWizard
        Me.CommandBarItem34.Glyph = Global.DevExpress.XtraReports.UserDesigner.XRDesignRibbonControllerResources.RibbonUserDesigner_NewReportWizard
        Me.CommandBarItem34.Id = 36
        Me.CommandBarItem34.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W)
        Me.CommandBarItem34.LargeGlyph = Global.DevExpress.XtraReports.UserDesigner.XRDesignRibbonControllerResources.RibbonUserDesigner_NewReportWizardLarge
        Me.CommandBarItem34.Name = "CommandBarItem34"
        SuperToolTip36.FixedTooltipWidth = True
        ToolTipTitleItem46.Text = "New Report with Wizard (Ctrl+W)"
        ToolTipItem46.LeftIndent = 6
        ToolTipItem46.Text = "Launch the report wizard which helps you to create simple, customized reports."
        SuperToolTip36.Items.Add(ToolTipTitleItem46)
        SuperToolTip36.Items.Add(ToolTipItem46)
        SuperToolTip36.MaxWidth = 210
        Me.CommandBarItem34.SuperTip = SuperToolTip36
        '
        'CommandBarItem35
        '
        Me.CommandBarItem35.Caption = "Open..."
        Me.CommandBarItem35.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.OpenFile
        Me.CommandBarItem35.Glyph = Global.DevExpress.XtraReports.UserDesigner.XRDesignRibbonControllerResources.RibbonUserDesigner_OpenFile

    End Sub

End Class
