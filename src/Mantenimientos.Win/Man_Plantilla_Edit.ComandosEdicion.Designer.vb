Partial Class Man_Plantilla_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip5 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem5 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem5 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem6 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem6 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip7 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem7 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem7 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip8 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem8 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem8 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip9 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem9 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem9 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip10 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem10 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem10 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip11 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem11 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem11 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip12 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem12 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem12 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip13 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem13 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem13 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip14 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem14 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem14 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip15 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem15 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem15 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip16 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem16 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem16 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip17 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem17 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem17 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip18 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem18 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem18 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip19 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem19 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem19 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip20 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem20 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem20 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip21 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem21 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem21 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip22 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem22 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem22 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip23 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem23 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem23 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip24 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem24 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem24 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip25 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem25 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem25 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip26 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem26 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem26 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip27 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem27 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem27 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip28 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem28 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem28 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip29 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem29 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem29 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip30 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem30 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem30 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip31 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem31 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem31 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip32 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem32 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem32 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim EditorButtons As DevExpress.XtraEditors.Controls.EditorButton()
        '
        'CommandBarItem35
        '
        Me.CommandBarItem35.Id = 37
        Me.CommandBarItem35.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O)
        Me.CommandBarItem35.LargeGlyph = Global.Mantenimientos.Win.My.Resources.XRDesignRibbonControllerResources.RibbonUserDesigner_OpenFileLarge
        Me.CommandBarItem35.Name = "CommandBarItem35"
        SuperToolTip1.FixedTooltipWidth = True
        ToolTipTitleItem1.Text = "Open Report (Ctrl+O)"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Open a report."
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        SuperToolTip1.MaxWidth = 210
        Me.CommandBarItem35.SuperTip = SuperToolTip1
        '
        'CommandBarItem36
        '
        Me.CommandBarItem36.Caption = "Save"
        Me.CommandBarItem36.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.SaveFile
        Me.CommandBarItem36.Enabled = False
        Me.CommandBarItem36.Glyph = Global.Mantenimientos.Win.My.Resources.XRDesignRibbonControllerResources.RibbonUserDesigner_SaveFile
        Me.CommandBarItem36.Id = 38
        Me.CommandBarItem36.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S)
        Me.CommandBarItem36.LargeGlyph = Global.Mantenimientos.Win.My.Resources.XRDesignRibbonControllerResources.RibbonUserDesigner_SaveFileLarge
        Me.CommandBarItem36.Name = "CommandBarItem36"
        SuperToolTip2.FixedTooltipWidth = True
        ToolTipTitleItem2.Text = "Save Report (Ctrl+S)"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Save a report."
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        SuperToolTip2.MaxWidth = 210
        Me.CommandBarItem36.SuperTip = SuperToolTip2
        '
        'CommandBarItem37
        '
        Me.CommandBarItem37.Caption = "Save As..."
        Me.CommandBarItem37.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.SaveFileAs
        Me.CommandBarItem37.Enabled = False
        Me.CommandBarItem37.Glyph = Global.Mantenimientos.Win.My.Resources.XRDesignRibbonControllerResources.RibbonUserDesigner_SaveFileAs
        Me.CommandBarItem37.Id = 39
        Me.CommandBarItem37.LargeGlyph = Global.Mantenimientos.Win.My.Resources.XRDesignRibbonControllerResources.RibbonUserDesigner_SaveFileAsLarge
        Me.CommandBarItem37.Name = "CommandBarItem37"
        SuperToolTip3.FixedTooltipWidth = True
        ToolTipTitleItem3.Text = "Save Report As"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Save a report with a new name."
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        SuperToolTip3.MaxWidth = 210
        Me.CommandBarItem37.SuperTip = SuperToolTip3
        '
        'CommandBarItem38
        '
        Me.CommandBarItem38.Caption = "Cut"
        Me.CommandBarItem38.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.Cut
        Me.CommandBarItem38.Enabled = False
        Me.CommandBarItem38.Glyph = Global.Mantenimientos.Win.My.Resources.XRDesignRibbonControllerResources.RibbonUserDesigner_Cut
        Me.CommandBarItem38.Id = 40
        Me.CommandBarItem38.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X)
        Me.CommandBarItem38.LargeGlyph = Global.Mantenimientos.Win.My.Resources.XRDesignRibbonControllerResources.RibbonUserDesigner_CutLarge
        Me.CommandBarItem38.Name = "CommandBarItem38"
        SuperToolTip4.FixedTooltipWidth = True
        ToolTipTitleItem4.Text = "Cut (Ctrl+X)"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Cut the selected controls from the report and put them on the Clipboard."
        SuperToolTip4.Items.Add(ToolTipTitleItem4)
        SuperToolTip4.Items.Add(ToolTipItem4)
        SuperToolTip4.MaxWidth = 210
        Me.CommandBarItem38.SuperTip = SuperToolTip4
        '
        'CommandBarItem39
        '
        Me.CommandBarItem39.Caption = "Copy"
        Me.CommandBarItem39.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.Copy
        Me.CommandBarItem39.Enabled = False
        Me.CommandBarItem39.Glyph = Global.Mantenimientos.Win.My.Resources.XRDesignRibbonControllerResources.RibbonUserDesigner_Copy
        Me.CommandBarItem39.Id = 41
        Me.CommandBarItem39.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C)
        Me.CommandBarItem39.LargeGlyph = Global.Mantenimientos.Win.My.Resources.XRDesignRibbonControllerResources.RibbonUserDesigner_CopyLarge
        Me.CommandBarItem39.Name = "CommandBarItem39"
        SuperToolTip5.FixedTooltipWidth = True
        ToolTipTitleItem5.Text = "Copy (Ctrl+C)"
        ToolTipItem5.LeftIndent = 6
        ToolTipItem5.Text = "Copy the selected controls and put them on the Clipboard."
        SuperToolTip5.Items.Add(ToolTipTitleItem5)
        SuperToolTip5.Items.Add(ToolTipItem5)
        SuperToolTip5.MaxWidth = 210
        Me.CommandBarItem39.SuperTip = SuperToolTip5
        '
        'CommandBarItem40
        '
        Me.CommandBarItem40.Caption = "Paste"
        Me.CommandBarItem40.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.Paste
        Me.CommandBarItem40.Enabled = False
        Me.CommandBarItem40.Glyph = Global.Mantenimientos.Win.My.Resources.XRDesignRibbonControllerResources.RibbonUserDesigner_Paste
        Me.CommandBarItem40.Id = 42
        Me.CommandBarItem40.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V)
        Me.CommandBarItem40.LargeGlyph = Global.Mantenimientos.Win.My.Resources.XRDesignRibbonControllerResources.RibbonUserDesigner_PasteLarge
        Me.CommandBarItem40.Name = "CommandBarItem40"
        SuperToolTip6.FixedTooltipWidth = True
        ToolTipTitleItem6.Text = "Paste (Ctrl+V)"
        ToolTipItem6.LeftIndent = 6
        ToolTipItem6.Text = "Paste the contents of the Clipboard."
        SuperToolTip6.Items.Add(ToolTipTitleItem6)
        SuperToolTip6.Items.Add(ToolTipItem6)
        SuperToolTip6.MaxWidth = 210
        Me.CommandBarItem40.SuperTip = SuperToolTip6
        '
        'CommandBarItem41
        '
        Me.CommandBarItem41.Caption = "Undo"
        Me.CommandBarItem41.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.Undo
        Me.CommandBarItem41.Enabled = False
        Me.CommandBarItem41.Glyph = Global.Mantenimientos.Win.My.Resources.XRDesignRibbonControllerResources.RibbonUserDesigner_Undo
        Me.CommandBarItem41.Id = 43
        Me.CommandBarItem41.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z)
        Me.CommandBarItem41.LargeGlyph = Global.Mantenimientos.Win.My.Resources.XRDesignRibbonControllerResources.RibbonUserDesigner_UndoLarge
        Me.CommandBarItem41.Name = "CommandBarItem41"
        SuperToolTip7.FixedTooltipWidth = True
        ToolTipTitleItem7.Text = "Undo (Ctrl+Z)"
        ToolTipItem7.LeftIndent = 6
        ToolTipItem7.Text = "Undo the last operation."
        SuperToolTip7.Items.Add(ToolTipTitleItem7)
        SuperToolTip7.Items.Add(ToolTipItem7)
        SuperToolTip7.MaxWidth = 210
        Me.CommandBarItem41.SuperTip = SuperToolTip7
        '
        'CommandBarItem42
        '
        Me.CommandBarItem42.Caption = "Redo"
        Me.CommandBarItem42.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.Redo
        Me.CommandBarItem42.Enabled = False
        Me.CommandBarItem42.Glyph = Global.Mantenimientos.Win.My.Resources.XRDesignRibbonControllerResources.RibbonUserDesigner_Redo
        Me.CommandBarItem42.Id = 44
        Me.CommandBarItem42.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y)
        Me.CommandBarItem42.LargeGlyph = Global.Mantenimientos.Win.My.Resources.XRDesignRibbonControllerResources.RibbonUserDesigner_RedoLarge
        Me.CommandBarItem42.Name = "CommandBarItem42"
        SuperToolTip8.FixedTooltipWidth = True
        ToolTipTitleItem8.Text = "Redo (Ctrl+Y)"
        ToolTipItem8.LeftIndent = 6
        ToolTipItem8.Text = "Redo the last operation."
        SuperToolTip8.Items.Add(ToolTipTitleItem8)
        SuperToolTip8.Items.Add(ToolTipItem8)
        SuperToolTip8.MaxWidth = 210
        Me.CommandBarItem42.SuperTip = SuperToolTip8
        '
        'CommandBarItem43
        '
        Me.CommandBarItem43.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.CommandBarItem43.Caption = "Zoom"
        Me.CommandBarItem43.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.Zoom
        Me.CommandBarItem43.Enabled = False
        Me.CommandBarItem43.Glyph = Global.Mantenimientos.Win.My.Resources.XRDesignRibbonControllerResources.RibbonUserDesigner_Zoom
        Me.CommandBarItem43.Id = 45
        Me.CommandBarItem43.LargeGlyph = Global.Mantenimientos.Win.My.Resources.XRDesignRibbonControllerResources.RibbonUserDesigner_ZoomLarge
        Me.CommandBarItem43.Name = "CommandBarItem43"
        SuperToolTip9.FixedTooltipWidth = True
        ToolTipTitleItem9.Text = "Zoom"
        ToolTipItem9.LeftIndent = 6
        ToolTipItem9.Text = "Change the zoom level of the document designer."
        SuperToolTip9.Items.Add(ToolTipTitleItem9)
        SuperToolTip9.Items.Add(ToolTipItem9)
        SuperToolTip9.MaxWidth = 210
        Me.CommandBarItem43.SuperTip = SuperToolTip9
        '
        'CommandBarItem44
        '
        Me.CommandBarItem44.Caption = "Zoom In"
        Me.CommandBarItem44.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.ZoomIn
        Me.CommandBarItem44.Enabled = False
        Me.CommandBarItem44.Glyph = Global.Mantenimientos.Win.My.Resources.XRDesignRibbonControllerResources.RibbonUserDesigner_ZoomIn
        Me.CommandBarItem44.Id = 46
        Me.CommandBarItem44.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Add)
        Me.CommandBarItem44.LargeGlyph = Global.Mantenimientos.Win.My.Resources.XRDesignRibbonControllerResources.RibbonUserDesigner_ZoomInLarge
        Me.CommandBarItem44.Name = "CommandBarItem44"
        SuperToolTip10.FixedTooltipWidth = True
        ToolTipTitleItem10.Text = "Zoom In (Ctrl+Add)"
        ToolTipItem10.LeftIndent = 6
        ToolTipItem10.Text = "Zoom in to get a close-up view of the report."
        SuperToolTip10.Items.Add(ToolTipTitleItem10)
        SuperToolTip10.Items.Add(ToolTipItem10)
        SuperToolTip10.MaxWidth = 210
        Me.CommandBarItem44.SuperTip = SuperToolTip10
        '
        'CommandBarItem45
        '
        Me.CommandBarItem45.Caption = "Zoom Out"
        Me.CommandBarItem45.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.ZoomOut
        Me.CommandBarItem45.Enabled = False
        Me.CommandBarItem45.Glyph = Global.Mantenimientos.Win.My.Resources.XRDesignRibbonControllerResources.RibbonUserDesigner_ZoomOut
        Me.CommandBarItem45.Id = 47
        Me.CommandBarItem45.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Subtract)
        Me.CommandBarItem45.LargeGlyph = Global.Mantenimientos.Win.My.Resources.XRDesignRibbonControllerResources.RibbonUserDesigner_ZoomOutLarge
        Me.CommandBarItem45.Name = "CommandBarItem45"
        SuperToolTip11.FixedTooltipWidth = True
        ToolTipTitleItem11.Text = "Zoom Out (Ctrl+Subtract)"
        ToolTipItem11.LeftIndent = 6
        ToolTipItem11.Text = "Zoom out to see more of the report at a reduced size."
        SuperToolTip11.Items.Add(ToolTipTitleItem11)
        SuperToolTip11.Items.Add(ToolTipItem11)
        SuperToolTip11.MaxWidth = 210
        Me.CommandBarItem45.SuperTip = SuperToolTip11
        '
        'BarEditItem1
        '
        Me.BarEditItem1.Edit = Me.RecentlyUsedItemsComboBox1
        Me.BarEditItem1.Id = 48
        Me.BarEditItem1.Name = "BarEditItem1"
        SuperToolTip12.FixedTooltipWidth = True
        ToolTipTitleItem12.Text = "Font"
        ToolTipItem12.LeftIndent = 6
        ToolTipItem12.Text = "Change the font face."
        SuperToolTip12.Items.Add(ToolTipTitleItem12)
        SuperToolTip12.Items.Add(ToolTipItem12)
        SuperToolTip12.MaxWidth = 210
        Me.BarEditItem1.SuperTip = SuperToolTip12
        Me.BarEditItem1.Width = 140
        '
        'RecentlyUsedItemsComboBox1
        '
        Me.RecentlyUsedItemsComboBox1.AutoHeight = False
        EditorButtons = New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)}
        Me.RecentlyUsedItemsComboBox1.Buttons.AddRange(EditorButtons)
        Me.RecentlyUsedItemsComboBox1.Name = "RecentlyUsedItemsComboBox1"
        Me.RecentlyUsedItemsComboBox1.UseParentBackground = True
        '
        'BarEditItem2
        '
        Me.BarEditItem2.Edit = Me.DesignRepositoryItemComboBox1
        Me.BarEditItem2.Id = 49
        Me.BarEditItem2.Name = "BarEditItem2"
        SuperToolTip13.FixedTooltipWidth = True
        ToolTipTitleItem13.Text = "Font Size"
        ToolTipItem13.LeftIndent = 6
        ToolTipItem13.Text = "Change the font size."
        SuperToolTip13.Items.Add(ToolTipTitleItem13)
        SuperToolTip13.Items.Add(ToolTipItem13)
        SuperToolTip13.MaxWidth = 210
        Me.BarEditItem2.SuperTip = SuperToolTip13
        '
        'DesignRepositoryItemComboBox1
        '
        Me.DesignRepositoryItemComboBox1.AutoHeight = False
        EditorButtons = New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)}
        Me.DesignRepositoryItemComboBox1.Buttons.AddRange(EditorButtons)
        Me.DesignRepositoryItemComboBox1.Name = "DesignRepositoryItemComboBox1"
        Me.DesignRepositoryItemComboBox1.UseParentBackground = True
        '
        'BarDockPanelsListItem1
        '
        Me.BarDockPanelsListItem1.Caption = "Windows"
        Me.BarDockPanelsListItem1.Glyph = Global.Mantenimientos.Win.My.Resources.XRDesignRibbonControllerResources.RibbonUserDesigner_Windows
        Me.BarDockPanelsListItem1.Id = 50
        Me.BarDockPanelsListItem1.LargeGlyph = Global.Mantenimientos.Win.My.Resources.XRDesignRibbonControllerResources.RibbonUserDesigner_WindowsLarge
        Me.BarDockPanelsListItem1.Name = "BarDockPanelsListItem1"
        Me.BarDockPanelsListItem1.ShowCustomizationItem = False
        Me.BarDockPanelsListItem1.ShowDockPanels = True
        Me.BarDockPanelsListItem1.ShowToolbars = False
        SuperToolTip14.FixedTooltipWidth = True
        ToolTipTitleItem14.Text = "Show/Hide Windows"
        ToolTipItem14.LeftIndent = 6
        ToolTipItem14.Text = "Show or hide the Tool Box, Report Explorer, Field List and Property Grid windows."
        SuperToolTip14.Items.Add(ToolTipTitleItem14)
        SuperToolTip14.Items.Add(ToolTipItem14)
        SuperToolTip14.MaxWidth = 210
        Me.BarDockPanelsListItem1.SuperTip = SuperToolTip14
        '
        'ScriptsCommandBarItem1
        '
        Me.ScriptsCommandBarItem1.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.ScriptsCommandBarItem1.Caption = "Scripts"
        Me.ScriptsCommandBarItem1.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.ShowScriptsTab
        Me.ScriptsCommandBarItem1.Enabled = False
        Me.ScriptsCommandBarItem1.Glyph = Global.Mantenimientos.Win.My.Resources.XRDesignRibbonControllerResources.RibbonUserDesigner_Scripts
        Me.ScriptsCommandBarItem1.Id = 51
        Me.ScriptsCommandBarItem1.LargeGlyph = Global.Mantenimientos.Win.My.Resources.XRDesignRibbonControllerResources.RibbonUserDesigner_ScriptsLarge
        Me.ScriptsCommandBarItem1.Name = "ScriptsCommandBarItem1"
        SuperToolTip15.FixedTooltipWidth = True
        ToolTipTitleItem15.Text = "Show/Hide Scripts"
        ToolTipItem15.LeftIndent = 6
        ToolTipItem15.Text = "Show or hide the Scripts Editor."
        SuperToolTip15.Items.Add(ToolTipTitleItem15)
        SuperToolTip15.Items.Add(ToolTipItem15)
        SuperToolTip15.MaxWidth = 210
        Me.ScriptsCommandBarItem1.SuperTip = SuperToolTip15
        '
        'CommandBarItem46
        '
        Me.CommandBarItem46.Caption = "Back"
        Me.CommandBarItem46.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.HtmlBackward
        Me.CommandBarItem46.Enabled = False
        Me.CommandBarItem46.Glyph = Global.Mantenimientos.Win.My.Resources.XRDesignRibbonControllerResources.RibbonUserDesigner_HtmlBackward
        Me.CommandBarItem46.Id = 52
        Me.CommandBarItem46.LargeGlyph = Global.Mantenimientos.Win.My.Resources.XRDesignRibbonControllerResources.RibbonUserDesigner_HtmlBackwardLarge
        Me.CommandBarItem46.Name = "CommandBarItem46"
        SuperToolTip16.FixedTooltipWidth = True
        ToolTipTitleItem16.Text = "Back"
        ToolTipItem16.LeftIndent = 6
        ToolTipItem16.Text = "Move back to the previous page."
        SuperToolTip16.Items.Add(ToolTipTitleItem16)
        SuperToolTip16.Items.Add(ToolTipItem16)
        SuperToolTip16.MaxWidth = 210
        Me.CommandBarItem46.SuperTip = SuperToolTip16
        '
        'CommandBarItem47
        '
        Me.CommandBarItem47.Caption = "Forward"
        Me.CommandBarItem47.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.HtmlForward
        Me.CommandBarItem47.Enabled = False
        Me.CommandBarItem47.Glyph = Global.Mantenimientos.Win.My.Resources.XRDesignRibbonControllerResources.RibbonUserDesigner_HtmlForward
        Me.CommandBarItem47.Id = 53
        Me.CommandBarItem47.LargeGlyph = Global.Mantenimientos.Win.My.Resources.XRDesignRibbonControllerResources.RibbonUserDesigner_HtmlForwardLarge
        Me.CommandBarItem47.Name = "CommandBarItem47"
        SuperToolTip17.FixedTooltipWidth = True
        ToolTipTitleItem17.Text = "Forward"
        ToolTipItem17.LeftIndent = 6
        ToolTipItem17.Text = "Move forward to the next page."
        SuperToolTip17.Items.Add(ToolTipTitleItem17)
        SuperToolTip17.Items.Add(ToolTipItem17)
        SuperToolTip17.MaxWidth = 210
        Me.CommandBarItem47.SuperTip = SuperToolTip17
        '
        'CommandBarItem48
        '
        Me.CommandBarItem48.Caption = "Home"
        Me.CommandBarItem48.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.HtmlHome
        Me.CommandBarItem48.Enabled = False
        Me.CommandBarItem48.Glyph = Global.Mantenimientos.Win.My.Resources.XRDesignRibbonControllerResources.RibbonUserDesigner_HtmlHome
        Me.CommandBarItem48.Id = 54
        Me.CommandBarItem48.LargeGlyph = Global.Mantenimientos.Win.My.Resources.XRDesignRibbonControllerResources.RibbonUserDesigner_HtmlHomeLarge
        Me.CommandBarItem48.Name = "CommandBarItem48"
        SuperToolTip18.FixedTooltipWidth = True
        ToolTipTitleItem18.Text = "Home"
        ToolTipItem18.LeftIndent = 6
        ToolTipItem18.Text = "Display the home page."
        SuperToolTip18.Items.Add(ToolTipTitleItem18)
        SuperToolTip18.Items.Add(ToolTipItem18)
        SuperToolTip18.MaxWidth = 210
        Me.CommandBarItem48.SuperTip = SuperToolTip18
        '
        'CommandBarItem49
        '
        Me.CommandBarItem49.Caption = "Refresh"
        Me.CommandBarItem49.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.HtmlRefresh
        Me.CommandBarItem49.Enabled = False
        Me.CommandBarItem49.Glyph = Global.Mantenimientos.Win.My.Resources.XRDesignRibbonControllerResources.RibbonUserDesigner_HtmlRefresh
        Me.CommandBarItem49.Id = 55
        Me.CommandBarItem49.LargeGlyph = Global.Mantenimientos.Win.My.Resources.XRDesignRibbonControllerResources.RibbonUserDesigner_HtmlRefreshLarge
        Me.CommandBarItem49.Name = "CommandBarItem49"
        SuperToolTip19.FixedTooltipWidth = True
        ToolTipTitleItem19.Text = "Refresh"
        ToolTipItem19.LeftIndent = 6
        ToolTipItem19.Text = "Refresh this page."
        SuperToolTip19.Items.Add(ToolTipTitleItem19)
        SuperToolTip19.Items.Add(ToolTipItem19)
        SuperToolTip19.MaxWidth = 210
        Me.CommandBarItem49.SuperTip = SuperToolTip19
        '
        'CommandBarItem50
        '
        Me.CommandBarItem50.Caption = "Find"
        Me.CommandBarItem50.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.HtmlFind
        Me.CommandBarItem50.Enabled = False
        Me.CommandBarItem50.Glyph = Global.Mantenimientos.Win.My.Resources.XRDesignRibbonControllerResources.RibbonUserDesigner_HtmlFind
        Me.CommandBarItem50.Id = 56
        Me.CommandBarItem50.LargeGlyph = Global.Mantenimientos.Win.My.Resources.XRDesignRibbonControllerResources.RibbonUserDesigner_HtmlFindLarge
        Me.CommandBarItem50.Name = "CommandBarItem50"
        SuperToolTip20.FixedTooltipWidth = True
        ToolTipTitleItem20.Text = "Find"
        ToolTipItem20.LeftIndent = 6
        ToolTipItem20.Text = "Find the text on this page."
        SuperToolTip20.Items.Add(ToolTipTitleItem20)
        SuperToolTip20.Items.Add(ToolTipItem20)
        SuperToolTip20.MaxWidth = 210
        Me.CommandBarItem50.SuperTip = SuperToolTip20
        '
        'XrDesignBarButtonGroup1
        '
        Me.XrDesignBarButtonGroup1.Id = 57
        Me.XrDesignBarButtonGroup1.ItemLinks.Add(Me.CommandColorBarItem2)
        Me.XrDesignBarButtonGroup1.ItemLinks.Add(Me.CommandColorBarItem1)
        Me.XrDesignBarButtonGroup1.Name = "XrDesignBarButtonGroup1"
        '
        'XrDesignBarButtonGroup2
        '
        Me.XrDesignBarButtonGroup2.Id = 58
        Me.XrDesignBarButtonGroup2.ItemLinks.Add(Me.CommandBarItem24)
        Me.XrDesignBarButtonGroup2.ItemLinks.Add(Me.CommandBarItem25)
        Me.XrDesignBarButtonGroup2.ItemLinks.Add(Me.CommandBarItem26)
        Me.XrDesignBarButtonGroup2.Name = "XrDesignBarButtonGroup2"
        '
        'XrDesignBarButtonGroup3
        '
        Me.XrDesignBarButtonGroup3.Id = 59
        Me.XrDesignBarButtonGroup3.ItemLinks.Add(Me.CommandBarItem27)
        Me.XrDesignBarButtonGroup3.ItemLinks.Add(Me.CommandBarItem28)
        Me.XrDesignBarButtonGroup3.ItemLinks.Add(Me.CommandBarItem29)
        Me.XrDesignBarButtonGroup3.ItemLinks.Add(Me.CommandBarItem30)
        Me.XrDesignBarButtonGroup3.Name = "XrDesignBarButtonGroup3"
        '
        'XrDesignBarButtonGroup4
        '
        Me.XrDesignBarButtonGroup4.Id = 60
        Me.XrDesignBarButtonGroup4.ItemLinks.Add(Me.CommandBarItem1)
        Me.XrDesignBarButtonGroup4.ItemLinks.Add(Me.CommandBarItem2)
        Me.XrDesignBarButtonGroup4.ItemLinks.Add(Me.CommandBarItem3)
        Me.XrDesignBarButtonGroup4.ItemLinks.Add(Me.CommandBarItem4)
        Me.XrDesignBarButtonGroup4.Name = "XrDesignBarButtonGroup4"
        '
        'XrDesignBarButtonGroup5
        '
        Me.XrDesignBarButtonGroup5.Id = 61
        Me.XrDesignBarButtonGroup5.ItemLinks.Add(Me.CommandBarItem5)
        Me.XrDesignBarButtonGroup5.ItemLinks.Add(Me.CommandBarItem6)
        Me.XrDesignBarButtonGroup5.ItemLinks.Add(Me.CommandBarItem7)
        Me.XrDesignBarButtonGroup5.Name = "XrDesignBarButtonGroup5"
        '
        'XrDesignBarButtonGroup6
        '
        Me.XrDesignBarButtonGroup6.Id = 62
        Me.XrDesignBarButtonGroup6.ItemLinks.Add(Me.CommandBarItem9)
        Me.XrDesignBarButtonGroup6.ItemLinks.Add(Me.CommandBarItem8)
        Me.XrDesignBarButtonGroup6.ItemLinks.Add(Me.CommandBarItem10)
        Me.XrDesignBarButtonGroup6.ItemLinks.Add(Me.CommandBarItem11)
        Me.XrDesignBarButtonGroup6.Name = "XrDesignBarButtonGroup6"
        '
        'XrDesignBarButtonGroup7
        '
        Me.XrDesignBarButtonGroup7.Id = 63
        Me.XrDesignBarButtonGroup7.ItemLinks.Add(Me.CommandBarItem12)
        Me.XrDesignBarButtonGroup7.ItemLinks.Add(Me.CommandBarItem13)
        Me.XrDesignBarButtonGroup7.ItemLinks.Add(Me.CommandBarItem14)
        Me.XrDesignBarButtonGroup7.ItemLinks.Add(Me.CommandBarItem15)
        Me.XrDesignBarButtonGroup7.Name = "XrDesignBarButtonGroup7"
        '
        'XrDesignBarButtonGroup8
        '
        Me.XrDesignBarButtonGroup8.Id = 64
        Me.XrDesignBarButtonGroup8.ItemLinks.Add(Me.CommandBarItem16)
        Me.XrDesignBarButtonGroup8.ItemLinks.Add(Me.CommandBarItem17)
        Me.XrDesignBarButtonGroup8.ItemLinks.Add(Me.CommandBarItem18)
        Me.XrDesignBarButtonGroup8.ItemLinks.Add(Me.CommandBarItem19)
        Me.XrDesignBarButtonGroup8.Name = "XrDesignBarButtonGroup8"
        '
        'XrDesignBarButtonGroup9
        '
        Me.XrDesignBarButtonGroup9.Id = 65
        Me.XrDesignBarButtonGroup9.ItemLinks.Add(Me.CommandBarItem20)
        Me.XrDesignBarButtonGroup9.ItemLinks.Add(Me.CommandBarItem21)
        Me.XrDesignBarButtonGroup9.ItemLinks.Add(Me.CommandBarItem22)
        Me.XrDesignBarButtonGroup9.ItemLinks.Add(Me.CommandBarItem23)
        Me.XrDesignBarButtonGroup9.Name = "XrDesignBarButtonGroup9"
        '
        'PrintPreviewBarItem1
        '
        Me.PrintPreviewBarItem1.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.PrintPreviewBarItem1.Caption = "Bookmarks"
        Me.PrintPreviewBarItem1.Command = DevExpress.XtraPrinting.PrintingSystemCommand.DocumentMap
        Me.PrintPreviewBarItem1.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem1.Enabled = False
        Me.PrintPreviewBarItem1.Glyph = Global.Mantenimientos.Win.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_DocumentMap
        Me.PrintPreviewBarItem1.Id = 66
        Me.PrintPreviewBarItem1.LargeGlyph = Global.Mantenimientos.Win.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_DocumentMapLarge
        Me.PrintPreviewBarItem1.Name = "PrintPreviewBarItem1"
        SuperToolTip21.FixedTooltipWidth = True
        ToolTipTitleItem21.Text = "Document Map"
        ToolTipItem21.LeftIndent = 6
        ToolTipItem21.Text = "Open the Document Map, which allows you to navigate through a structural view of " & _
    "the document."
        SuperToolTip21.Items.Add(ToolTipTitleItem21)
        SuperToolTip21.Items.Add(ToolTipItem21)
        SuperToolTip21.MaxWidth = 210
        Me.PrintPreviewBarItem1.SuperTip = SuperToolTip21
        '
        'PrintPreviewBarItem2
        '
        Me.PrintPreviewBarItem2.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.PrintPreviewBarItem2.Caption = "Parameters"
        Me.PrintPreviewBarItem2.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Parameters
        Me.PrintPreviewBarItem2.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem2.Enabled = False
        Me.PrintPreviewBarItem2.Glyph = Global.Mantenimientos.Win.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_Parameters
        Me.PrintPreviewBarItem2.Id = 67
        Me.PrintPreviewBarItem2.LargeGlyph = Global.Mantenimientos.Win.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_ParametersLarge
        Me.PrintPreviewBarItem2.Name = "PrintPreviewBarItem2"
        SuperToolTip22.FixedTooltipWidth = True
        ToolTipTitleItem22.Text = "Parameters"
        ToolTipItem22.LeftIndent = 6
        ToolTipItem22.Text = "Open the Parameters pane, which allows you to enter values for report parameters." & _
    ""
        SuperToolTip22.Items.Add(ToolTipTitleItem22)
        SuperToolTip22.Items.Add(ToolTipItem22)
        SuperToolTip22.MaxWidth = 210
        Me.PrintPreviewBarItem2.SuperTip = SuperToolTip22
        '
        'PrintPreviewBarItem3
        '
        Me.PrintPreviewBarItem3.Caption = "Find"
        Me.PrintPreviewBarItem3.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Find
        Me.PrintPreviewBarItem3.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem3.Enabled = False
        Me.PrintPreviewBarItem3.Glyph = Global.Mantenimientos.Win.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_Find
        Me.PrintPreviewBarItem3.Id = 68
        Me.PrintPreviewBarItem3.LargeGlyph = Global.Mantenimientos.Win.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_FindLarge
        Me.PrintPreviewBarItem3.Name = "PrintPreviewBarItem3"
        SuperToolTip23.FixedTooltipWidth = True
        ToolTipTitleItem23.Text = "Find"
        ToolTipItem23.LeftIndent = 6
        ToolTipItem23.Text = "Show the Find dialog to find text in the document."
        SuperToolTip23.Items.Add(ToolTipTitleItem23)
        SuperToolTip23.Items.Add(ToolTipItem23)
        SuperToolTip23.MaxWidth = 210
        Me.PrintPreviewBarItem3.SuperTip = SuperToolTip23
        '
        'PrintPreviewBarItem4
        '
        Me.PrintPreviewBarItem4.Caption = "Options"
        Me.PrintPreviewBarItem4.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Customize
        Me.PrintPreviewBarItem4.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem4.Enabled = False
        Me.PrintPreviewBarItem4.Glyph = Global.Mantenimientos.Win.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_Customize
        Me.PrintPreviewBarItem4.Id = 69
        Me.PrintPreviewBarItem4.LargeGlyph = Global.Mantenimientos.Win.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_CustomizeLarge
        Me.PrintPreviewBarItem4.Name = "PrintPreviewBarItem4"
        SuperToolTip24.FixedTooltipWidth = True
        ToolTipTitleItem24.Text = "Options"
        ToolTipItem24.LeftIndent = 6
        ToolTipItem24.Text = "Open the Print Options dialog, in which you can change printing options."
        SuperToolTip24.Items.Add(ToolTipTitleItem24)
        SuperToolTip24.Items.Add(ToolTipItem24)
        SuperToolTip24.MaxWidth = 210
        Me.PrintPreviewBarItem4.SuperTip = SuperToolTip24
        '
        'PrintPreviewBarItem5
        '
        Me.PrintPreviewBarItem5.Caption = "Print"
        Me.PrintPreviewBarItem5.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Print
        Me.PrintPreviewBarItem5.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem5.Enabled = False
        Me.PrintPreviewBarItem5.Glyph = Global.Mantenimientos.Win.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_Print
        Me.PrintPreviewBarItem5.Id = 70
        Me.PrintPreviewBarItem5.LargeGlyph = Global.Mantenimientos.Win.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_PrintLarge
        Me.PrintPreviewBarItem5.Name = "PrintPreviewBarItem5"
        SuperToolTip25.FixedTooltipWidth = True
        ToolTipTitleItem25.Text = "Print (Ctrl+P)"
        ToolTipItem25.LeftIndent = 6
        ToolTipItem25.Text = "Select a printer, number of copies and other printing options before printing."
        SuperToolTip25.Items.Add(ToolTipTitleItem25)
        SuperToolTip25.Items.Add(ToolTipItem25)
        SuperToolTip25.MaxWidth = 210
        Me.PrintPreviewBarItem5.SuperTip = SuperToolTip25
        '
        'PrintPreviewBarItem6
        '
        Me.PrintPreviewBarItem6.Caption = "Quick Print"
        Me.PrintPreviewBarItem6.Command = DevExpress.XtraPrinting.PrintingSystemCommand.PrintDirect
        Me.PrintPreviewBarItem6.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem6.Enabled = False
        Me.PrintPreviewBarItem6.Glyph = Global.Mantenimientos.Win.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_PrintDirect
        Me.PrintPreviewBarItem6.Id = 71
        Me.PrintPreviewBarItem6.LargeGlyph = Global.Mantenimientos.Win.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_PrintDirectLarge
        Me.PrintPreviewBarItem6.Name = "PrintPreviewBarItem6"
        SuperToolTip26.FixedTooltipWidth = True
        ToolTipTitleItem26.Text = "Quick Print"
        ToolTipItem26.LeftIndent = 6
        ToolTipItem26.Text = "Send the document directly to the default printer without making changes."
        SuperToolTip26.Items.Add(ToolTipTitleItem26)
        SuperToolTip26.Items.Add(ToolTipItem26)
        SuperToolTip26.MaxWidth = 210
        Me.PrintPreviewBarItem6.SuperTip = SuperToolTip26
        '
        'PrintPreviewBarItem7
        '
        Me.PrintPreviewBarItem7.Caption = "Custom Margins..."
        Me.PrintPreviewBarItem7.Command = DevExpress.XtraPrinting.PrintingSystemCommand.PageSetup
        Me.PrintPreviewBarItem7.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem7.Enabled = False
        Me.PrintPreviewBarItem7.Id = 72
        Me.PrintPreviewBarItem7.Name = "PrintPreviewBarItem7"
        SuperToolTip27.FixedTooltipWidth = True
        ToolTipTitleItem27.Text = "Page Setup"
        ToolTipItem27.LeftIndent = 6
        ToolTipItem27.Text = "Show the Page Setup dialog."
        SuperToolTip27.Items.Add(ToolTipTitleItem27)
        SuperToolTip27.Items.Add(ToolTipItem27)
        SuperToolTip27.MaxWidth = 210
        Me.PrintPreviewBarItem7.SuperTip = SuperToolTip27
        '
        'PrintPreviewBarItem8
        '
        Me.PrintPreviewBarItem8.Caption = "Header/Footer"
        Me.PrintPreviewBarItem8.Command = DevExpress.XtraPrinting.PrintingSystemCommand.EditPageHF
        Me.PrintPreviewBarItem8.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem8.Enabled = False
        Me.PrintPreviewBarItem8.Glyph = Global.Mantenimientos.Win.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_EditPageHF
        Me.PrintPreviewBarItem8.Id = 73
        Me.PrintPreviewBarItem8.LargeGlyph = Global.Mantenimientos.Win.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_EditPageHFLarge
        Me.PrintPreviewBarItem8.Name = "PrintPreviewBarItem8"
        SuperToolTip28.FixedTooltipWidth = True
        ToolTipTitleItem28.Text = "Header and Footer"
        ToolTipItem28.LeftIndent = 6
        ToolTipItem28.Text = "Edit the header and footer of the document."
        SuperToolTip28.Items.Add(ToolTipTitleItem28)
        SuperToolTip28.Items.Add(ToolTipItem28)
        SuperToolTip28.MaxWidth = 210
        Me.PrintPreviewBarItem8.SuperTip = SuperToolTip28
        '
        'PrintPreviewBarItem9
        '
        Me.PrintPreviewBarItem9.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem9.Caption = "Scale"
        Me.PrintPreviewBarItem9.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Scale
        Me.PrintPreviewBarItem9.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem9.Enabled = False
        Me.PrintPreviewBarItem9.Glyph = Global.Mantenimientos.Win.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_Scale
        Me.PrintPreviewBarItem9.Id = 74
        Me.PrintPreviewBarItem9.LargeGlyph = Global.Mantenimientos.Win.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_ScaleLarge
        Me.PrintPreviewBarItem9.Name = "PrintPreviewBarItem9"
        SuperToolTip29.FixedTooltipWidth = True
        ToolTipTitleItem29.Text = "Scale"
        ToolTipItem29.LeftIndent = 6
        ToolTipItem29.Text = "Stretch or shrink the printed output to a percentage of its actual size."
        SuperToolTip29.Items.Add(ToolTipTitleItem29)
        SuperToolTip29.Items.Add(ToolTipItem29)
        SuperToolTip29.MaxWidth = 210
        Me.PrintPreviewBarItem9.SuperTip = SuperToolTip29
        '
        'PrintPreviewBarItem10
        '
        Me.PrintPreviewBarItem10.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.PrintPreviewBarItem10.Caption = "Pointer"
        Me.PrintPreviewBarItem10.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Pointer
        Me.PrintPreviewBarItem10.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem10.Enabled = False
        Me.PrintPreviewBarItem10.Glyph = Global.Mantenimientos.Win.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_Pointer
        Me.PrintPreviewBarItem10.GroupIndex = 1
        Me.PrintPreviewBarItem10.Id = 75
        Me.PrintPreviewBarItem10.Name = "PrintPreviewBarItem10"
        Me.PrintPreviewBarItem10.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        SuperToolTip30.FixedTooltipWidth = True
        ToolTipTitleItem30.Text = "Mouse Pointer"
        ToolTipItem30.LeftIndent = 6
        ToolTipItem30.Text = "Show the mouse pointer."
        SuperToolTip30.Items.Add(ToolTipTitleItem30)
        SuperToolTip30.Items.Add(ToolTipItem30)
        SuperToolTip30.MaxWidth = 210
        Me.PrintPreviewBarItem10.SuperTip = SuperToolTip30
        '
        'PrintPreviewBarItem11
        '
        Me.PrintPreviewBarItem11.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.PrintPreviewBarItem11.Caption = "Hand Tool"
        Me.PrintPreviewBarItem11.Command = DevExpress.XtraPrinting.PrintingSystemCommand.HandTool
        Me.PrintPreviewBarItem11.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem11.Enabled = False
        Me.PrintPreviewBarItem11.Glyph = Global.Mantenimientos.Win.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_HandTool
        Me.PrintPreviewBarItem11.GroupIndex = 1
        Me.PrintPreviewBarItem11.Id = 76
        Me.PrintPreviewBarItem11.Name = "PrintPreviewBarItem11"
        Me.PrintPreviewBarItem11.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        SuperToolTip31.FixedTooltipWidth = True
        ToolTipTitleItem31.Text = "Hand Tool"
        ToolTipItem31.LeftIndent = 6
        ToolTipItem31.Text = "Invoke the Hand tool to manually scroll through pages."
        SuperToolTip31.Items.Add(ToolTipTitleItem31)
        SuperToolTip31.Items.Add(ToolTipItem31)
        SuperToolTip31.MaxWidth = 210
        Me.PrintPreviewBarItem11.SuperTip = SuperToolTip31
        '
        'PrintPreviewBarItem12
        '
        Me.PrintPreviewBarItem12.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.PrintPreviewBarItem12.Caption = "Magnifier"
        Me.PrintPreviewBarItem12.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Magnifier
        Me.PrintPreviewBarItem12.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem12.Enabled = False
        Me.PrintPreviewBarItem12.Glyph = Global.Mantenimientos.Win.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_Magnifier
        Me.PrintPreviewBarItem12.GroupIndex = 1
        Me.PrintPreviewBarItem12.Id = 77
        Me.PrintPreviewBarItem12.Name = "PrintPreviewBarItem12"
        Me.PrintPreviewBarItem12.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        SuperToolTip32.FixedTooltipWidth = True
        ToolTipTitleItem32.Text = "Magnifier"
        ToolTipItem32.LeftIndent = 6
        ToolTipItem32.Text = "Invoke the Magnifier tool." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cl" & _
    "icking once on a document zooms it so that a single page becomes entirely visible" & _
    ", while clicking another time zooms it to 100% of the normal size."
        SuperToolTip32.Items.Add(ToolTipTitleItem32)
        SuperToolTip32.Items.Add(ToolTipItem32)
        SuperToolTip32.MaxWidth = 210
        Me.PrintPreviewBarItem12.SuperTip = SuperToolTip32

    End Sub

End Class
