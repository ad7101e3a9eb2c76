Imports Utilitarios
Imports Utilitarios.ProcessXML
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports System.ComponentModel
Imports DevExpress.Utils
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Repository
Imports System.IO
Imports System.Drawing.Imaging
Imports TelviZo.BusinessEntities.Admin
Imports TelviZo.BusinessEntities.Reports
Imports TelviZo.BusinessLogic.Admin
Imports System.Drawing.Drawing2D
Imports Reportes.Win
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Preview
Imports System.Drawing
Imports TelviZo.BusinessEntities.Comercial
Imports TelviZo.BusinessLogic.Comercial
Partial Class Man_Plantilla_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Man_Plantilla_Edit))
        Dim SuperToolTip33 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem33 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem33 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip34 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem34 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem34 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip35 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem35 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem35 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip36 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem36 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem36 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip37 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem37 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem37 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip38 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem38 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem38 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip39 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem39 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem39 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip40 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem40 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem40 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip41 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem41 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem41 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip42 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem42 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem42 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip43 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem43 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem43 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip44 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem44 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem44 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip45 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem45 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem45 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip46 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem46 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem46 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip47 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem47 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem47 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip48 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem48 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem48 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip49 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem49 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem49 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip50 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem50 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem50 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip51 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem51 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem51 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip52 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem52 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem52 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip53 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem53 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem53 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip54 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem54 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem54 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip55 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem55 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem55 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip56 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem56 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem56 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip57 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem57 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem57 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip58 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem58 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem58 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip59 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem59 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem59 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip60 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem60 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem60 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip61 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem61 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem61 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip62 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem62 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem62 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip63 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem63 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem63 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip64 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem64 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem64 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip65 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem65 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem65 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.PrintPreviewBarItem13.Caption = "Zoom Out"
        Me.PrintPreviewBarItem13.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ZoomOut
        Me.PrintPreviewBarItem13.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem13.Enabled = False
        Me.PrintPreviewBarItem13.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ZoomOut
        Me.PrintPreviewBarItem13.Id = 78
        Me.PrintPreviewBarItem13.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ZoomOutLarge
        Me.PrintPreviewBarItem13.Name = "PrintPreviewBarItem13"
        '
        'SuperToolTip33
        '
        SuperToolTip33.FixedTooltipWidth = True
        ToolTipTitleItem33.Text = "Zoom Out"
        SuperToolTip33.Items.Add(ToolTipTitleItem33)
        ToolTipItem33.LeftIndent = 6
        ToolTipItem33.Text = "Zoom out to see more of the page at a reduced size."
        SuperToolTip33.Items.Add(ToolTipItem33)
        SuperToolTip33.MaxWidth = 210
        Me.PrintPreviewBarItem13.SuperTip = SuperToolTip33
        '
        'PrintPreviewBarItem14
        '
        Me.PrintPreviewBarItem14.Caption = "Zoom In"
        Me.PrintPreviewBarItem14.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ZoomIn
        Me.PrintPreviewBarItem14.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem14.Enabled = False
        Me.PrintPreviewBarItem14.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ZoomIn
        Me.PrintPreviewBarItem14.Id = 79
        Me.PrintPreviewBarItem14.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ZoomInLarge
        Me.PrintPreviewBarItem14.Name = "PrintPreviewBarItem14"
        '
        'SuperToolTip34
        '
        SuperToolTip34.FixedTooltipWidth = True
        ToolTipTitleItem34.Text = "Zoom In"
        SuperToolTip34.Items.Add(ToolTipTitleItem34)
        ToolTipItem34.LeftIndent = 6
        ToolTipItem34.Text = "Zoom in to get a close-up view of the document."
        SuperToolTip34.Items.Add(ToolTipItem34)
        SuperToolTip34.MaxWidth = 210
        Me.PrintPreviewBarItem14.SuperTip = SuperToolTip34
        '
        'PrintPreviewBarItem15
        '
        Me.PrintPreviewBarItem15.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem15.Caption = "Zoom"
        Me.PrintPreviewBarItem15.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Zoom
        Me.PrintPreviewBarItem15.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem15.Enabled = False
        Me.PrintPreviewBarItem15.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_Zoom
        Me.PrintPreviewBarItem15.Id = 80
        Me.PrintPreviewBarItem15.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ZoomLarge
        Me.PrintPreviewBarItem15.Name = "PrintPreviewBarItem15"
        '
        'SuperToolTip35
        '
        SuperToolTip35.FixedTooltipWidth = True
        ToolTipTitleItem35.Text = "Zoom"
        SuperToolTip35.Items.Add(ToolTipTitleItem35)
        ToolTipItem35.LeftIndent = 6
        ToolTipItem35.Text = "Change the zoom level of the document preview."
        SuperToolTip35.Items.Add(ToolTipItem35)
        SuperToolTip35.MaxWidth = 210
        Me.PrintPreviewBarItem15.SuperTip = SuperToolTip35
        '
        'PrintPreviewBarItem16
        '
        Me.PrintPreviewBarItem16.Caption = "First Page"
        Me.PrintPreviewBarItem16.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ShowFirstPage
        Me.PrintPreviewBarItem16.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem16.Enabled = False
        Me.PrintPreviewBarItem16.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ShowFirstPage
        Me.PrintPreviewBarItem16.Id = 81
        Me.PrintPreviewBarItem16.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ShowFirstPageLarge
        Me.PrintPreviewBarItem16.Name = "PrintPreviewBarItem16"
        '
        'SuperToolTip36
        '
        SuperToolTip36.FixedTooltipWidth = True
        ToolTipTitleItem36.Text = "First Page (Ctrl+Home)"
        SuperToolTip36.Items.Add(ToolTipTitleItem36)
        ToolTipItem36.LeftIndent = 6
        ToolTipItem36.Text = "Navigate to the first page of the document."
        SuperToolTip36.Items.Add(ToolTipItem36)
        SuperToolTip36.MaxWidth = 210
        Me.PrintPreviewBarItem16.SuperTip = SuperToolTip36
        '
        'PrintPreviewBarItem17
        '
        Me.PrintPreviewBarItem17.Caption = "Previous Page"
        Me.PrintPreviewBarItem17.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ShowPrevPage
        Me.PrintPreviewBarItem17.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem17.Enabled = False
        Me.PrintPreviewBarItem17.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ShowPrevPage
        Me.PrintPreviewBarItem17.Id = 82
        Me.PrintPreviewBarItem17.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ShowPrevPageLarge
        Me.PrintPreviewBarItem17.Name = "PrintPreviewBarItem17"
        '
        'SuperToolTip37
        '
        SuperToolTip37.FixedTooltipWidth = True
        ToolTipTitleItem37.Text = "Previous Page (PageUp)"
        SuperToolTip37.Items.Add(ToolTipTitleItem37)
        ToolTipItem37.LeftIndent = 6
        ToolTipItem37.Text = "Navigate to the previous page of the document."
        SuperToolTip37.Items.Add(ToolTipItem37)
        SuperToolTip37.MaxWidth = 210
        Me.PrintPreviewBarItem17.SuperTip = SuperToolTip37
        '
        'PrintPreviewBarItem18
        '
        Me.PrintPreviewBarItem18.Caption = "Next  Page "
        Me.PrintPreviewBarItem18.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ShowNextPage
        Me.PrintPreviewBarItem18.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem18.Enabled = False
        Me.PrintPreviewBarItem18.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ShowNextPage
        Me.PrintPreviewBarItem18.Id = 83
        Me.PrintPreviewBarItem18.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ShowNextPageLarge
        Me.PrintPreviewBarItem18.Name = "PrintPreviewBarItem18"
        '
        'SuperToolTip38
        '
        SuperToolTip38.FixedTooltipWidth = True
        ToolTipTitleItem38.Text = "Next Page (PageDown)"
        SuperToolTip38.Items.Add(ToolTipTitleItem38)
        ToolTipItem38.LeftIndent = 6
        ToolTipItem38.Text = "Navigate to the next page of the document."
        SuperToolTip38.Items.Add(ToolTipItem38)
        SuperToolTip38.MaxWidth = 210
        Me.PrintPreviewBarItem18.SuperTip = SuperToolTip38
        '
        'PrintPreviewBarItem19
        '
        Me.PrintPreviewBarItem19.Caption = "Last  Page "
        Me.PrintPreviewBarItem19.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ShowLastPage
        Me.PrintPreviewBarItem19.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem19.Enabled = False
        Me.PrintPreviewBarItem19.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ShowLastPage
        Me.PrintPreviewBarItem19.Id = 84
        Me.PrintPreviewBarItem19.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ShowLastPageLarge
        Me.PrintPreviewBarItem19.Name = "PrintPreviewBarItem19"
        '
        'SuperToolTip39
        '
        SuperToolTip39.FixedTooltipWidth = True
        ToolTipTitleItem39.Text = "Last Page (Ctrl+End)"
        SuperToolTip39.Items.Add(ToolTipTitleItem39)
        ToolTipItem39.LeftIndent = 6
        ToolTipItem39.Text = "Navigate to the last page of the document."
        SuperToolTip39.Items.Add(ToolTipItem39)
        SuperToolTip39.MaxWidth = 210
        Me.PrintPreviewBarItem19.SuperTip = SuperToolTip39
        '
        'PrintPreviewBarItem20
        '
        Me.PrintPreviewBarItem20.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem20.Caption = "Many Pages"
        Me.PrintPreviewBarItem20.Command = DevExpress.XtraPrinting.PrintingSystemCommand.MultiplePages
        Me.PrintPreviewBarItem20.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem20.Enabled = False
        Me.PrintPreviewBarItem20.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_MultiplePages
        Me.PrintPreviewBarItem20.Id = 85
        Me.PrintPreviewBarItem20.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_MultiplePagesLarge
        Me.PrintPreviewBarItem20.Name = "PrintPreviewBarItem20"
        '
        'SuperToolTip40
        '
        SuperToolTip40.FixedTooltipWidth = True
        ToolTipTitleItem40.Text = "View Many Pages"
        SuperToolTip40.Items.Add(ToolTipTitleItem40)
        ToolTipItem40.LeftIndent = 6
        ToolTipItem40.Text = "Choose the page layout to arrange the document pages in preview."
        SuperToolTip40.Items.Add(ToolTipItem40)
        SuperToolTip40.MaxWidth = 210
        Me.PrintPreviewBarItem20.SuperTip = SuperToolTip40
        '
        'PrintPreviewBarItem21
        '
        Me.PrintPreviewBarItem21.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem21.Caption = "Page Color"
        Me.PrintPreviewBarItem21.Command = DevExpress.XtraPrinting.PrintingSystemCommand.FillBackground
        Me.PrintPreviewBarItem21.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem21.Enabled = False
        Me.PrintPreviewBarItem21.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_FillBackground
        Me.PrintPreviewBarItem21.Id = 86
        Me.PrintPreviewBarItem21.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_FillBackgroundLarge
        Me.PrintPreviewBarItem21.Name = "PrintPreviewBarItem21"
        '
        'SuperToolTip41
        '
        SuperToolTip41.FixedTooltipWidth = True
        ToolTipTitleItem41.Text = "Background Color"
        SuperToolTip41.Items.Add(ToolTipTitleItem41)
        ToolTipItem41.LeftIndent = 6
        ToolTipItem41.Text = "Choose a color for the background of the document pages."
        SuperToolTip41.Items.Add(ToolTipItem41)
        SuperToolTip41.MaxWidth = 210
        Me.PrintPreviewBarItem21.SuperTip = SuperToolTip41
        '
        'PrintPreviewBarItem22
        '
        Me.PrintPreviewBarItem22.Caption = "Watermark"
        Me.PrintPreviewBarItem22.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Watermark
        Me.PrintPreviewBarItem22.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem22.Enabled = False
        Me.PrintPreviewBarItem22.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_Watermark
        Me.PrintPreviewBarItem22.Id = 87
        Me.PrintPreviewBarItem22.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_WatermarkLarge
        Me.PrintPreviewBarItem22.Name = "PrintPreviewBarItem22"
        '
        'SuperToolTip42
        '
        SuperToolTip42.FixedTooltipWidth = True
        ToolTipTitleItem42.Text = "Watermark"
        SuperToolTip42.Items.Add(ToolTipTitleItem42)
        ToolTipItem42.LeftIndent = 6
        ToolTipItem42.Text = "Insert ghosted text or image behind the content of a page." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This is often used to indicate tha" & _
    "t a document is to be treated specially."
        SuperToolTip42.Items.Add(ToolTipItem42)
        SuperToolTip42.MaxWidth = 210
        Me.PrintPreviewBarItem22.SuperTip = SuperToolTip42
        '
        'PrintPreviewBarItem23
        '
        Me.PrintPreviewBarItem23.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem23.Caption = "Export To"
        Me.PrintPreviewBarItem23.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportFile
        Me.PrintPreviewBarItem23.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem23.Enabled = False
        Me.PrintPreviewBarItem23.Glyph = CType(resources.GetObject("PrintPreviewBarItem23.Glyph"), System.Drawing.Image)
        Me.PrintPreviewBarItem23.Id = 88
        Me.PrintPreviewBarItem23.LargeGlyph = CType(resources.GetObject("PrintPreviewBarItem23.LargeGlyph"), System.Drawing.Image)
        Me.PrintPreviewBarItem23.Name = "PrintPreviewBarItem23"
        '
        'SuperToolTip43
        '
        SuperToolTip43.FixedTooltipWidth = True
        ToolTipTitleItem43.Text = "Export To..."
        SuperToolTip43.Items.Add(ToolTipTitleItem43)
        ToolTipItem43.LeftIndent = 6
        ToolTipItem43.Text = "Export the current document in one of the available formats, and save it to the f" & _
    "ile on a disk."
        SuperToolTip43.Items.Add(ToolTipItem43)
        SuperToolTip43.MaxWidth = 210
        Me.PrintPreviewBarItem23.SuperTip = SuperToolTip43
        '
        'PrintPreviewBarItem24
        '
        Me.PrintPreviewBarItem24.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem24.Caption = "E-Mail As"
        Me.PrintPreviewBarItem24.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendFile
        Me.PrintPreviewBarItem24.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem24.Enabled = False
        Me.PrintPreviewBarItem24.Glyph = CType(resources.GetObject("PrintPreviewBarItem24.Glyph"), System.Drawing.Image)
        Me.PrintPreviewBarItem24.Id = 89
        Me.PrintPreviewBarItem24.LargeGlyph = CType(resources.GetObject("PrintPreviewBarItem24.LargeGlyph"), System.Drawing.Image)
        Me.PrintPreviewBarItem24.Name = "PrintPreviewBarItem24"
        '
        'SuperToolTip44
        '
        SuperToolTip44.FixedTooltipWidth = True
        ToolTipTitleItem44.Text = "E-Mail As..."
        SuperToolTip44.Items.Add(ToolTipTitleItem44)
        ToolTipItem44.LeftIndent = 6
        ToolTipItem44.Text = "Export the current document in one of the available formats, and attach it to the" & _
    " e-mail."
        SuperToolTip44.Items.Add(ToolTipItem44)
        SuperToolTip44.MaxWidth = 210
        Me.PrintPreviewBarItem24.SuperTip = SuperToolTip44
        '
        'PrintPreviewBarItem25
        '
        Me.PrintPreviewBarItem25.Caption = "Close Print Preview"
        Me.PrintPreviewBarItem25.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ClosePreview
        Me.PrintPreviewBarItem25.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem25.Enabled = False
        Me.PrintPreviewBarItem25.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ClosePreview
        Me.PrintPreviewBarItem25.Id = 90
        Me.PrintPreviewBarItem25.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ClosePreviewLarge
        Me.PrintPreviewBarItem25.Name = "PrintPreviewBarItem25"
        '
        'SuperToolTip45
        '
        SuperToolTip45.FixedTooltipWidth = True
        ToolTipTitleItem45.Text = "Close Print Preview"
        SuperToolTip45.Items.Add(ToolTipTitleItem45)
        ToolTipItem45.LeftIndent = 6
        ToolTipItem45.Text = "Close Print Preview of the document."
        SuperToolTip45.Items.Add(ToolTipItem45)
        SuperToolTip45.MaxWidth = 210
        Me.PrintPreviewBarItem25.SuperTip = SuperToolTip45
        '
        'PrintPreviewBarItem26
        '
        Me.PrintPreviewBarItem26.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem26.Caption = "Orientation"
        Me.PrintPreviewBarItem26.Command = DevExpress.XtraPrinting.PrintingSystemCommand.PageOrientation
        Me.PrintPreviewBarItem26.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem26.Enabled = False
        Me.PrintPreviewBarItem26.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_PageOrientation
        Me.PrintPreviewBarItem26.Id = 91
        Me.PrintPreviewBarItem26.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_PageOrientationLarge
        Me.PrintPreviewBarItem26.Name = "PrintPreviewBarItem26"
        '
        'SuperToolTip46
        '
        SuperToolTip46.FixedTooltipWidth = True
        ToolTipTitleItem46.Text = "Page Orientation"
        SuperToolTip46.Items.Add(ToolTipTitleItem46)
        ToolTipItem46.LeftIndent = 6
        ToolTipItem46.Text = "Switch the pages between portrait and landscape layouts."
        SuperToolTip46.Items.Add(ToolTipItem46)
        SuperToolTip46.MaxWidth = 210
        Me.PrintPreviewBarItem26.SuperTip = SuperToolTip46
        '
        'PrintPreviewBarItem27
        '
        Me.PrintPreviewBarItem27.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem27.Caption = "Size"
        Me.PrintPreviewBarItem27.Command = DevExpress.XtraPrinting.PrintingSystemCommand.PaperSize
        Me.PrintPreviewBarItem27.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem27.Enabled = False
        Me.PrintPreviewBarItem27.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_PaperSize
        Me.PrintPreviewBarItem27.Id = 92
        Me.PrintPreviewBarItem27.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_PaperSizeLarge
        Me.PrintPreviewBarItem27.Name = "PrintPreviewBarItem27"
        '
        'SuperToolTip47
        '
        SuperToolTip47.FixedTooltipWidth = True
        ToolTipTitleItem47.Text = "Page Size"
        SuperToolTip47.Items.Add(ToolTipTitleItem47)
        ToolTipItem47.LeftIndent = 6
        ToolTipItem47.Text = "Choose the paper size of the document."
        SuperToolTip47.Items.Add(ToolTipItem47)
        SuperToolTip47.MaxWidth = 210
        Me.PrintPreviewBarItem27.SuperTip = SuperToolTip47
        '
        'PrintPreviewBarItem28
        '
        Me.PrintPreviewBarItem28.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem28.Caption = "Margins"
        Me.PrintPreviewBarItem28.Command = DevExpress.XtraPrinting.PrintingSystemCommand.PageMargins
        Me.PrintPreviewBarItem28.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem28.Enabled = False
        Me.PrintPreviewBarItem28.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_PageMargins
        Me.PrintPreviewBarItem28.Id = 93
        Me.PrintPreviewBarItem28.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_PageMarginsLarge
        Me.PrintPreviewBarItem28.Name = "PrintPreviewBarItem28"
        '
        'SuperToolTip48
        '
        SuperToolTip48.FixedTooltipWidth = True
        ToolTipTitleItem48.Text = "Page Margins"
        SuperToolTip48.Items.Add(ToolTipTitleItem48)
        ToolTipItem48.LeftIndent = 6
        ToolTipItem48.Text = "Select the margin sizes for the entire document." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "To apply spe" & _
    "cific margin sizes to the document, click Custom Margins."
        SuperToolTip48.Items.Add(ToolTipItem48)
        SuperToolTip48.MaxWidth = 210
        Me.PrintPreviewBarItem28.SuperTip = SuperToolTip48
        '
        'PrintPreviewBarItem29
        '
        Me.PrintPreviewBarItem29.Caption = "PDF File"
        Me.PrintPreviewBarItem29.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendPdf
        Me.PrintPreviewBarItem29.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem29.Description = "Adobe Portable Document Format"
        Me.PrintPreviewBarItem29.Enabled = False
        Me.PrintPreviewBarItem29.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_SendPdf
        Me.PrintPreviewBarItem29.Id = 94
        Me.PrintPreviewBarItem29.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_SendPdfLarge
        Me.PrintPreviewBarItem29.Name = "PrintPreviewBarItem29"
        '
        'SuperToolTip49
        '
        SuperToolTip49.FixedTooltipWidth = True
        ToolTipTitleItem49.Text = "E-Mail As PDF"
        SuperToolTip49.Items.Add(ToolTipTitleItem49)
        ToolTipItem49.LeftIndent = 6
        ToolTipItem49.Text = "Export the document to PDF and attach it to the e-mail."
        SuperToolTip49.Items.Add(ToolTipItem49)
        SuperToolTip49.MaxWidth = 210
        Me.PrintPreviewBarItem29.SuperTip = SuperToolTip49
        '
        'PrintPreviewBarItem30
        '
        Me.PrintPreviewBarItem30.Caption = "Text File"
        Me.PrintPreviewBarItem30.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendTxt
        Me.PrintPreviewBarItem30.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem30.Description = "Plain Text"
        Me.PrintPreviewBarItem30.Enabled = False
        Me.PrintPreviewBarItem30.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_SendTxt
        Me.PrintPreviewBarItem30.Id = 95
        Me.PrintPreviewBarItem30.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_SendTxtLarge
        Me.PrintPreviewBarItem30.Name = "PrintPreviewBarItem30"
        '
        'SuperToolTip50
        '
        SuperToolTip50.FixedTooltipWidth = True
        ToolTipTitleItem50.Text = "E-Mail As Text"
        SuperToolTip50.Items.Add(ToolTipTitleItem50)
        ToolTipItem50.LeftIndent = 6
        ToolTipItem50.Text = "Export the document to Text and attach it to the e-mail."
        SuperToolTip50.Items.Add(ToolTipItem50)
        SuperToolTip50.MaxWidth = 210
        Me.PrintPreviewBarItem30.SuperTip = SuperToolTip50
        '
        'PrintPreviewBarItem31
        '
        Me.PrintPreviewBarItem31.Caption = "CSV File"
        Me.PrintPreviewBarItem31.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendCsv
        Me.PrintPreviewBarItem31.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem31.Description = "Comma-Separated Values Text"
        Me.PrintPreviewBarItem31.Enabled = False
        Me.PrintPreviewBarItem31.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_SendCsv
        Me.PrintPreviewBarItem31.Id = 96
        Me.PrintPreviewBarItem31.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_SendCsvLarge
        Me.PrintPreviewBarItem31.Name = "PrintPreviewBarItem31"
        '
        'SuperToolTip51
        '
        SuperToolTip51.FixedTooltipWidth = True
        ToolTipTitleItem51.Text = "E-Mail As CSV"
        SuperToolTip51.Items.Add(ToolTipTitleItem51)
        ToolTipItem51.LeftIndent = 6
        ToolTipItem51.Text = "Export the document to CSV and attach it to the e-mail."
        SuperToolTip51.Items.Add(ToolTipItem51)
        SuperToolTip51.MaxWidth = 210
        Me.PrintPreviewBarItem31.SuperTip = SuperToolTip51
        '
        'PrintPreviewBarItem32
        '
        Me.PrintPreviewBarItem32.Caption = "MHT File"
        Me.PrintPreviewBarItem32.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendMht
        Me.PrintPreviewBarItem32.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem32.Description = "Single File Web Page"
        Me.PrintPreviewBarItem32.Enabled = False
        Me.PrintPreviewBarItem32.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_SendMht
        Me.PrintPreviewBarItem32.Id = 97
        Me.PrintPreviewBarItem32.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_SendMhtLarge
        Me.PrintPreviewBarItem32.Name = "PrintPreviewBarItem32"
        '
        'SuperToolTip52
        '
        SuperToolTip52.FixedTooltipWidth = True
        ToolTipTitleItem52.Text = "E-Mail As MHT"
        SuperToolTip52.Items.Add(ToolTipTitleItem52)
        ToolTipItem52.LeftIndent = 6
        ToolTipItem52.Text = "Export the document to MHT and attach it to the e-mail."
        SuperToolTip52.Items.Add(ToolTipItem52)
        SuperToolTip52.MaxWidth = 210
        Me.PrintPreviewBarItem32.SuperTip = SuperToolTip52
        '
        'PrintPreviewBarItem33
        '
        Me.PrintPreviewBarItem33.Caption = "XLS File"
        Me.PrintPreviewBarItem33.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendXls
        Me.PrintPreviewBarItem33.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem33.Description = "Microsoft Excel 2000-2003 Workbook"
        Me.PrintPreviewBarItem33.Enabled = False
        Me.PrintPreviewBarItem33.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_SendXls
        Me.PrintPreviewBarItem33.Id = 98
        Me.PrintPreviewBarItem33.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_SendXlsLarge
        Me.PrintPreviewBarItem33.Name = "PrintPreviewBarItem33"
        '
        'SuperToolTip53
        '
        SuperToolTip53.FixedTooltipWidth = True
        ToolTipTitleItem53.Text = "E-Mail As XLS"
        SuperToolTip53.Items.Add(ToolTipTitleItem53)
        ToolTipItem53.LeftIndent = 6
        ToolTipItem53.Text = "Export the document to XLS and attach it to the e-mail."
        SuperToolTip53.Items.Add(ToolTipItem53)
        SuperToolTip53.MaxWidth = 210
        Me.PrintPreviewBarItem33.SuperTip = SuperToolTip53
        '
        'PrintPreviewBarItem34
        '
        Me.PrintPreviewBarItem34.Caption = "XLSX File"
        Me.PrintPreviewBarItem34.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendXlsx
        Me.PrintPreviewBarItem34.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem34.Description = "Microsoft Excel 2007 Workbook"
        Me.PrintPreviewBarItem34.Enabled = False
        Me.PrintPreviewBarItem34.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_SendXlsx
        Me.PrintPreviewBarItem34.Id = 99
        Me.PrintPreviewBarItem34.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_SendXlsxLarge
        Me.PrintPreviewBarItem34.Name = "PrintPreviewBarItem34"
        '
        'SuperToolTip54
        '
        SuperToolTip54.FixedTooltipWidth = True
        ToolTipTitleItem54.Text = "E-Mail As XLSX"
        SuperToolTip54.Items.Add(ToolTipTitleItem54)
        ToolTipItem54.LeftIndent = 6
        ToolTipItem54.Text = "Export the document to XLSX and attach it to the e-mail."
        SuperToolTip54.Items.Add(ToolTipItem54)
        SuperToolTip54.MaxWidth = 210
        Me.PrintPreviewBarItem34.SuperTip = SuperToolTip54
        '
        'PrintPreviewBarItem35
        '
        Me.PrintPreviewBarItem35.Caption = "RTF File"
        Me.PrintPreviewBarItem35.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendRtf
        Me.PrintPreviewBarItem35.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem35.Description = "Rich Text Format"
        Me.PrintPreviewBarItem35.Enabled = False
        Me.PrintPreviewBarItem35.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_SendRtf
        Me.PrintPreviewBarItem35.Id = 100
        Me.PrintPreviewBarItem35.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_SendRtfLarge
        Me.PrintPreviewBarItem35.Name = "PrintPreviewBarItem35"
        '
        'SuperToolTip55
        '
        SuperToolTip55.FixedTooltipWidth = True
        ToolTipTitleItem55.Text = "E-Mail As RTF"
        SuperToolTip55.Items.Add(ToolTipTitleItem55)
        ToolTipItem55.LeftIndent = 6
        ToolTipItem55.Text = "Export the document to RTF and attach it to the e-mail."
        SuperToolTip55.Items.Add(ToolTipItem55)
        SuperToolTip55.MaxWidth = 210
        Me.PrintPreviewBarItem35.SuperTip = SuperToolTip55
        '
        'PrintPreviewBarItem36
        '
        Me.PrintPreviewBarItem36.Caption = "Image File"
        Me.PrintPreviewBarItem36.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendGraphic
        Me.PrintPreviewBarItem36.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem36.Description = "BMP, GIF, JPEG, PNG, TIFF, EMF, WMF"
        Me.PrintPreviewBarItem36.Enabled = False
        Me.PrintPreviewBarItem36.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_SendGraphic
        Me.PrintPreviewBarItem36.Id = 101
        Me.PrintPreviewBarItem36.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_SendGraphicLarge
        Me.PrintPreviewBarItem36.Name = "PrintPreviewBarItem36"
        '
        'SuperToolTip56
        '
        SuperToolTip56.FixedTooltipWidth = True
        ToolTipTitleItem56.Text = "E-Mail As Image"
        SuperToolTip56.Items.Add(ToolTipTitleItem56)
        ToolTipItem56.LeftIndent = 6
        ToolTipItem56.Text = "Export the document to Image and attach it to the e-mail."
        SuperToolTip56.Items.Add(ToolTipItem56)
        SuperToolTip56.MaxWidth = 210
        Me.PrintPreviewBarItem36.SuperTip = SuperToolTip56
        '
        'PrintPreviewBarItem37
        '
        Me.PrintPreviewBarItem37.Caption = "PDF File"
        Me.PrintPreviewBarItem37.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportPdf
        Me.PrintPreviewBarItem37.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem37.Description = "Adobe Portable Document Format"
        Me.PrintPreviewBarItem37.Enabled = False
        Me.PrintPreviewBarItem37.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportPdf
        Me.PrintPreviewBarItem37.Id = 102
        Me.PrintPreviewBarItem37.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportPdfLarge
        Me.PrintPreviewBarItem37.Name = "PrintPreviewBarItem37"
        '
        'SuperToolTip57
        '
        SuperToolTip57.FixedTooltipWidth = True
        ToolTipTitleItem57.Text = "Export to PDF"
        SuperToolTip57.Items.Add(ToolTipTitleItem57)
        ToolTipItem57.LeftIndent = 6
        ToolTipItem57.Text = "Export the document to PDF and save it to the file on a disk."
        SuperToolTip57.Items.Add(ToolTipItem57)
        SuperToolTip57.MaxWidth = 210
        Me.PrintPreviewBarItem37.SuperTip = SuperToolTip57
        '
        'PrintPreviewBarItem38
        '
        Me.PrintPreviewBarItem38.Caption = "HTML File"
        Me.PrintPreviewBarItem38.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportHtm
        Me.PrintPreviewBarItem38.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem38.Description = "Web Page"
        Me.PrintPreviewBarItem38.Enabled = False
        Me.PrintPreviewBarItem38.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportHtm
        Me.PrintPreviewBarItem38.Id = 103
        Me.PrintPreviewBarItem38.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportHtmLarge
        Me.PrintPreviewBarItem38.Name = "PrintPreviewBarItem38"
        '
        'SuperToolTip58
        '
        SuperToolTip58.FixedTooltipWidth = True
        ToolTipTitleItem58.Text = "Export to HTML"
        SuperToolTip58.Items.Add(ToolTipTitleItem58)
        ToolTipItem58.LeftIndent = 6
        ToolTipItem58.Text = "Export the document to HTML and save it to the file on a disk."
        SuperToolTip58.Items.Add(ToolTipItem58)
        SuperToolTip58.MaxWidth = 210
        Me.PrintPreviewBarItem38.SuperTip = SuperToolTip58
        '
        'PrintPreviewBarItem39
        '
        Me.PrintPreviewBarItem39.Caption = "Text File"
        Me.PrintPreviewBarItem39.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportTxt
        Me.PrintPreviewBarItem39.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem39.Description = "Plain Text"
        Me.PrintPreviewBarItem39.Enabled = False
        Me.PrintPreviewBarItem39.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportTxt
        Me.PrintPreviewBarItem39.Id = 104
        Me.PrintPreviewBarItem39.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportTxtLarge
        Me.PrintPreviewBarItem39.Name = "PrintPreviewBarItem39"
        '
        'SuperToolTip59
        '
        SuperToolTip59.FixedTooltipWidth = True
        ToolTipTitleItem59.Text = "Export to Text"
        SuperToolTip59.Items.Add(ToolTipTitleItem59)
        ToolTipItem59.LeftIndent = 6
        ToolTipItem59.Text = "Export the document to Text and save it to the file on a disk."
        SuperToolTip59.Items.Add(ToolTipItem59)
        SuperToolTip59.MaxWidth = 210
        Me.PrintPreviewBarItem39.SuperTip = SuperToolTip59
        '
        'PrintPreviewBarItem40
        '
        Me.PrintPreviewBarItem40.Caption = "CSV File"
        Me.PrintPreviewBarItem40.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportCsv
        Me.PrintPreviewBarItem40.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem40.Description = "Comma-Separated Values Text"
        Me.PrintPreviewBarItem40.Enabled = False
        Me.PrintPreviewBarItem40.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportCsv
        Me.PrintPreviewBarItem40.Id = 105
        Me.PrintPreviewBarItem40.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportCsvLarge
        Me.PrintPreviewBarItem40.Name = "PrintPreviewBarItem40"
        '
        'SuperToolTip60
        '
        SuperToolTip60.FixedTooltipWidth = True
        ToolTipTitleItem60.Text = "Export to CSV"
        SuperToolTip60.Items.Add(ToolTipTitleItem60)
        ToolTipItem60.LeftIndent = 6
        ToolTipItem60.Text = "Export the document to CSV and save it to the file on a disk."
        SuperToolTip60.Items.Add(ToolTipItem60)
        SuperToolTip60.MaxWidth = 210
        Me.PrintPreviewBarItem40.SuperTip = SuperToolTip60
        '
        'PrintPreviewBarItem41
        '
        Me.PrintPreviewBarItem41.Caption = "MHT File"
        Me.PrintPreviewBarItem41.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportMht
        Me.PrintPreviewBarItem41.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem41.Description = "Single File Web Page"
        Me.PrintPreviewBarItem41.Enabled = False
        Me.PrintPreviewBarItem41.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportMht
        Me.PrintPreviewBarItem41.Id = 106
        Me.PrintPreviewBarItem41.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportMhtLarge
        Me.PrintPreviewBarItem41.Name = "PrintPreviewBarItem41"
        '
        'SuperToolTip61
        '
        SuperToolTip61.FixedTooltipWidth = True
        ToolTipTitleItem61.Text = "Export to MHT"
        SuperToolTip61.Items.Add(ToolTipTitleItem61)
        ToolTipItem61.LeftIndent = 6
        ToolTipItem61.Text = "Export the document to MHT and save it to the file on a disk."
        SuperToolTip61.Items.Add(ToolTipItem61)
        SuperToolTip61.MaxWidth = 210
        Me.PrintPreviewBarItem41.SuperTip = SuperToolTip61
        '
        'PrintPreviewBarItem42
        '
        Me.PrintPreviewBarItem42.Caption = "XLS File"
        Me.PrintPreviewBarItem42.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportXls
        Me.PrintPreviewBarItem42.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem42.Description = "Microsoft Excel 2000-2003 Workbook"
        Me.PrintPreviewBarItem42.Enabled = False
        Me.PrintPreviewBarItem42.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportXls
        Me.PrintPreviewBarItem42.Id = 107
        Me.PrintPreviewBarItem42.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportXlsLarge
        Me.PrintPreviewBarItem42.Name = "PrintPreviewBarItem42"
        '
        'SuperToolTip62
        '
        SuperToolTip62.FixedTooltipWidth = True
        ToolTipTitleItem62.Text = "Export to XLS"
        SuperToolTip62.Items.Add(ToolTipTitleItem62)
        ToolTipItem62.LeftIndent = 6
        ToolTipItem62.Text = "Export the document to XLS and save it to the file on a disk."
        SuperToolTip62.Items.Add(ToolTipItem62)
        SuperToolTip62.MaxWidth = 210
        Me.PrintPreviewBarItem42.SuperTip = SuperToolTip62
        '
        'PrintPreviewBarItem43
        '
        Me.PrintPreviewBarItem43.Caption = "XLSX File"
        Me.PrintPreviewBarItem43.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportXlsx
        Me.PrintPreviewBarItem43.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem43.Description = "Microsoft Excel 2007 Workbook"
        Me.PrintPreviewBarItem43.Enabled = False
        Me.PrintPreviewBarItem43.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportXlsx
        Me.PrintPreviewBarItem43.Id = 108
        Me.PrintPreviewBarItem43.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportXlsxLarge
        Me.PrintPreviewBarItem43.Name = "PrintPreviewBarItem43"
        '
        'SuperToolTip63
        '
        SuperToolTip63.FixedTooltipWidth = True
        ToolTipTitleItem63.Text = "Export to XLSX"
        SuperToolTip63.Items.Add(ToolTipTitleItem63)
        ToolTipItem63.LeftIndent = 6
        ToolTipItem63.Text = "Export the document to XLSX and save it to the file on a disk."
        SuperToolTip63.Items.Add(ToolTipItem63)
        SuperToolTip63.MaxWidth = 210
        Me.PrintPreviewBarItem43.SuperTip = SuperToolTip63
        '
        'PrintPreviewBarItem44
        '
        Me.PrintPreviewBarItem44.Caption = "RTF File"
        Me.PrintPreviewBarItem44.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportRtf
        Me.PrintPreviewBarItem44.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem44.Description = "Rich Text Format"
        Me.PrintPreviewBarItem44.Enabled = False
        Me.PrintPreviewBarItem44.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportRtf
        Me.PrintPreviewBarItem44.Id = 109
        Me.PrintPreviewBarItem44.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportRtfLarge
        Me.PrintPreviewBarItem44.Name = "PrintPreviewBarItem44"
        '
        'SuperToolTip64
        '
        SuperToolTip64.FixedTooltipWidth = True
        ToolTipTitleItem64.Text = "Export to RTF"
        SuperToolTip64.Items.Add(ToolTipTitleItem64)
        ToolTipItem64.LeftIndent = 6
        ToolTipItem64.Text = "Export the document to RTF and save it to the file on a disk."
        SuperToolTip64.Items.Add(ToolTipItem64)
        SuperToolTip64.MaxWidth = 210
        Me.PrintPreviewBarItem44.SuperTip = SuperToolTip64
        '
        'PrintPreviewBarItem45
        '
        Me.PrintPreviewBarItem45.Caption = "Image File"
        Me.PrintPreviewBarItem45.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportGraphic
        Me.PrintPreviewBarItem45.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem45.Description = "BMP, GIF, JPEG, PNG, TIFF, EMF, WMF"
        Me.PrintPreviewBarItem45.Enabled = False
        Me.PrintPreviewBarItem45.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportGraphic
        Me.PrintPreviewBarItem45.Id = 110
        Me.PrintPreviewBarItem45.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_ExportGraphicLarge
        Me.PrintPreviewBarItem45.Name = "PrintPreviewBarItem45"
        '
        'SuperToolTip65
        '
        SuperToolTip65.FixedTooltipWidth = True
        ToolTipTitleItem65.Text = "Export to Image"
        SuperToolTip65.Items.Add(ToolTipTitleItem65)
        ToolTipItem65.LeftIndent = 6
        ToolTipItem65.Text = "Export the document to Image and save it to the file on a disk."
        SuperToolTip65.Items.Add(ToolTipItem65)
        SuperToolTip65.MaxWidth = 210
        Me.PrintPreviewBarItem45.SuperTip = SuperToolTip65
        '
        'PrintPreviewBarItem46
        '
        Me.PrintPreviewBarItem46.Caption = "Open"
        Me.PrintPreviewBarItem46.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Open
        Me.PrintPreviewBarItem46.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem46.Enabled = False
        Me.PrintPreviewBarItem46.Glyph = PrintRibbonControllerResources.RibbonPrintPreview_Open
        Me.PrintPreviewBarItem46.Id = 111
        Me.PrintPreviewBarItem46.LargeGlyph = PrintRibbonControllerResources.RibbonPrintPreview_OpenLarge
        Me.PrintPreviewBarItem46.Name = "PrintPreviewBarItem46"

    End Sub
End Class
