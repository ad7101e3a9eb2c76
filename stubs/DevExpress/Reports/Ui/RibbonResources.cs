// Stand-in for the ribbon images of the DevExpress print preview and report designer ribbons, under the
// names the callers reach them by (the DevExpress classes and the copies a designer put in the project's
// My.Resources). Missing images are blank placeholders.
using System.Drawing;

namespace DevExpress.XtraPrinting.Preview
{
    /// <summary>Print preview ribbon images (blank placeholders).</summary>
    public static class PrintRibbonControllerResources
    {
        /// <summary>
        /// Ribbon image properties are exposed under both the DevExpress class names and the
        /// project's My.Resources names, and all of them are blank bitmaps. Each property asks
        /// Blank for the small 16×16 or the large 32×32 size. Blank creates one bitmap per size the
        /// first time it is asked and returns that same object on every later call within its
        /// class.
        /// </summary>
        static Bitmap small, large;
        /// <summary>
        /// Unlike the library, whose properties return the actual icons, every property here
        /// returns an empty, fully transparent bitmap. Because one object is shared per size, a
        /// caller that disposes of or draws on the image it received changes it for every other
        /// property of that size in this class.
        /// </summary>
        static Bitmap Blank(bool big) { return big ? (large ?? (large = new Bitmap(32, 32))) : (small ?? (small = new Bitmap(16, 16))); }
        public static Bitmap RibbonPrintPreview_ClosePreview { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_ClosePreviewLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_Customize { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_CustomizeLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_Document { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_DocumentMap { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_DocumentMapLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_EditPageHF { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_EditPageHFLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_ExportCsv { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_ExportCsvLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_ExportFile { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_ExportGraphic { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_ExportGraphicLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_ExportHtm { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_ExportHtmLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_ExportMht { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_ExportMhtLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_ExportPdf { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_ExportPdfLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_ExportRtf { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_ExportRtfLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_ExportTxt { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_ExportTxtLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_ExportXls { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_ExportXlsLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_ExportXlsx { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_ExportXlsxLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_FillBackground { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_FillBackgroundLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_Find { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_FindLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_HandTool { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_Magnifier { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_MultiplePages { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_MultiplePagesLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_Open { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_OpenLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_PageMargins { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_PageMarginsLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_PageOrientation { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_PageOrientationLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_PageSetupDialog { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_PaperSize { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_PaperSizeLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_Parameters { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_ParametersLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_Pointer { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_Print { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_PrintDirect { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_PrintDirectLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_PrintLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_Save { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_SaveLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_Scale { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_ScaleLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_SendCsv { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_SendCsvLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_SendGraphic { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_SendGraphicLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_SendMht { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_SendMhtLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_SendPdf { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_SendPdfLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_SendRtf { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_SendRtfLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_SendTxt { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_SendTxtLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_SendXls { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_SendXlsLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_SendXlsx { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_SendXlsxLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_ShowFirstPage { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_ShowFirstPageLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_ShowLastPage { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_ShowLastPageLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_ShowNextPage { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_ShowNextPageLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_ShowPrevPage { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_ShowPrevPageLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_Watermark { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_WatermarkLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_Zoom { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_ZoomIn { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_ZoomInLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_ZoomLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_ZoomOut { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_ZoomOutLarge { get { return Blank(true); } }
    }
}

namespace DevExpress.XtraReports.UserDesigner
{
    /// <summary>Report designer ribbon images (blank placeholders).</summary>
    public static class XRDesignRibbonControllerResources
    {
        static Bitmap small, large;
        /// <summary>
        /// The designer images follow the same rule: a transparent 16×16 for names without Large
        /// and a 32×32 for names with it. Neither size is shared with the print preview class
        /// above, which keeps its own pair.
        /// </summary>
        static Bitmap Blank(bool big) { return big ? (large ?? (large = new Bitmap(32, 32))) : (small ?? (small = new Bitmap(16, 16))); }
        public static Bitmap RibbonUserDesigner_AlignBottom { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_AlignHorizontalCenters { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_AlignLeft { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_AlignRight { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_AlignToGrid { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_AlignTop { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_AlignVerticalCenters { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_BringToFront { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_CenterHorizontally { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_CenterVertically { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_Copy { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_CopyLarge { get { return Blank(true); } }
        public static Bitmap RibbonUserDesigner_Cut { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_CutLarge { get { return Blank(true); } }
        public static Bitmap RibbonUserDesigner_Edit { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_Font { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_FontBold { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_FontItalic { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_FontUnderline { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_HorizSpaceConcatenate { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_HorizSpaceDecrease { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_HorizSpaceIncrease { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_HorizSpaceMakeEqual { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_HtmlBackward { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_HtmlBackwardLarge { get { return Blank(true); } }
        public static Bitmap RibbonUserDesigner_HtmlFind { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_HtmlFindLarge { get { return Blank(true); } }
        public static Bitmap RibbonUserDesigner_HtmlForward { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_HtmlForwardLarge { get { return Blank(true); } }
        public static Bitmap RibbonUserDesigner_HtmlHome { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_HtmlHomeLarge { get { return Blank(true); } }
        public static Bitmap RibbonUserDesigner_HtmlRefresh { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_HtmlRefreshLarge { get { return Blank(true); } }
        public static Bitmap RibbonUserDesigner_JustifyCenter { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_JustifyJustify { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_JustifyLeft { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_JustifyRight { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_NewReport { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_NewReportLarge { get { return Blank(true); } }
        public static Bitmap RibbonUserDesigner_NewReportWizard { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_NewReportWizardLarge { get { return Blank(true); } }
        public static Bitmap RibbonUserDesigner_OpenFile { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_OpenFileLarge { get { return Blank(true); } }
        public static Bitmap RibbonUserDesigner_Paste { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_PasteLarge { get { return Blank(true); } }
        public static Bitmap RibbonUserDesigner_Redo { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_RedoLarge { get { return Blank(true); } }
        public static Bitmap RibbonUserDesigner_Report { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_SaveFile { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_SaveFileAs { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_SaveFileAsLarge { get { return Blank(true); } }
        public static Bitmap RibbonUserDesigner_SaveFileLarge { get { return Blank(true); } }
        public static Bitmap RibbonUserDesigner_Scripts { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_ScriptsLarge { get { return Blank(true); } }
        public static Bitmap RibbonUserDesigner_SendToBack { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_SizeToControl { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_SizeToControlHeight { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_SizeToControlWidth { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_SizeToGrid { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_Undo { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_UndoLarge { get { return Blank(true); } }
        public static Bitmap RibbonUserDesigner_VertSpaceConcatenate { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_VertSpaceDecrease { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_VertSpaceIncrease { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_VertSpaceMakeEqual { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_Windows { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_WindowsLarge { get { return Blank(true); } }
        public static Bitmap RibbonUserDesigner_Zoom { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_ZoomIn { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_ZoomInLarge { get { return Blank(true); } }
        public static Bitmap RibbonUserDesigner_ZoomLarge { get { return Blank(true); } }
        public static Bitmap RibbonUserDesigner_ZoomOut { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_ZoomOutLarge { get { return Blank(true); } }
    }
}

namespace Mantenimientos.Win.My.Resources
{
    /// <summary>The project's copy of the print preview ribbon images (blank placeholders).</summary>
    public static class PrintRibbonControllerResources
    {
        static Bitmap small, large;
        /// <summary>
        /// Here the blanks stand in for images held in the project's own resources. This class
        /// keeps its own pair of bitmaps, so its images are distinct objects from those of the
        /// DevExpress-named class with the same property names.
        /// </summary>
        static Bitmap Blank(bool big) { return big ? (large ?? (large = new Bitmap(32, 32))) : (small ?? (small = new Bitmap(16, 16))); }
        public static Bitmap RibbonPrintPreview_ClosePreview { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_ClosePreviewLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_Customize { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_CustomizeLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_Document { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_DocumentMap { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_DocumentMapLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_EditPageHF { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_EditPageHFLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_ExportCsv { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_ExportCsvLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_ExportFile { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_ExportGraphic { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_ExportGraphicLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_ExportHtm { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_ExportHtmLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_ExportMht { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_ExportMhtLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_ExportPdf { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_ExportPdfLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_ExportRtf { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_ExportRtfLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_ExportTxt { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_ExportTxtLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_ExportXls { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_ExportXlsLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_ExportXlsx { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_ExportXlsxLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_FillBackground { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_FillBackgroundLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_Find { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_FindLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_HandTool { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_Magnifier { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_MultiplePages { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_MultiplePagesLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_Open { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_OpenLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_PageMargins { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_PageMarginsLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_PageOrientation { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_PageOrientationLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_PageSetupDialog { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_PaperSize { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_PaperSizeLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_Parameters { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_ParametersLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_Pointer { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_Print { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_PrintDirect { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_PrintDirectLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_PrintLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_Save { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_SaveLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_Scale { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_ScaleLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_SendCsv { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_SendCsvLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_SendGraphic { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_SendGraphicLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_SendMht { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_SendMhtLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_SendPdf { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_SendPdfLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_SendRtf { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_SendRtfLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_SendTxt { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_SendTxtLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_SendXls { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_SendXlsLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_SendXlsx { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_SendXlsxLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_ShowFirstPage { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_ShowFirstPageLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_ShowLastPage { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_ShowLastPageLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_ShowNextPage { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_ShowNextPageLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_ShowPrevPage { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_ShowPrevPageLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_Watermark { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_WatermarkLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_Zoom { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_ZoomIn { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_ZoomInLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_ZoomLarge { get { return Blank(true); } }
        public static Bitmap RibbonPrintPreview_ZoomOut { get { return Blank(false); } }
        public static Bitmap RibbonPrintPreview_ZoomOutLarge { get { return Blank(true); } }
    }
}

namespace Mantenimientos.Win.My.Resources
{
    /// <summary>The project's copy of the report designer ribbon images (blank placeholders).</summary>
    public static class XRDesignRibbonControllerResources
    {
        static Bitmap small, large;
        /// <summary>
        /// These blank designer images likewise use a pair of bitmaps belonging to this class
        /// alone, so disposing of one here leaves the DevExpress-named designer images untouched.
        /// </summary>
        static Bitmap Blank(bool big) { return big ? (large ?? (large = new Bitmap(32, 32))) : (small ?? (small = new Bitmap(16, 16))); }
        public static Bitmap RibbonUserDesigner_AlignBottom { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_AlignHorizontalCenters { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_AlignLeft { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_AlignRight { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_AlignToGrid { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_AlignTop { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_AlignVerticalCenters { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_BringToFront { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_CenterHorizontally { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_CenterVertically { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_Copy { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_CopyLarge { get { return Blank(true); } }
        public static Bitmap RibbonUserDesigner_Cut { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_CutLarge { get { return Blank(true); } }
        public static Bitmap RibbonUserDesigner_Edit { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_Font { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_FontBold { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_FontItalic { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_FontUnderline { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_HorizSpaceConcatenate { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_HorizSpaceDecrease { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_HorizSpaceIncrease { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_HorizSpaceMakeEqual { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_HtmlBackward { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_HtmlBackwardLarge { get { return Blank(true); } }
        public static Bitmap RibbonUserDesigner_HtmlFind { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_HtmlFindLarge { get { return Blank(true); } }
        public static Bitmap RibbonUserDesigner_HtmlForward { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_HtmlForwardLarge { get { return Blank(true); } }
        public static Bitmap RibbonUserDesigner_HtmlHome { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_HtmlHomeLarge { get { return Blank(true); } }
        public static Bitmap RibbonUserDesigner_HtmlRefresh { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_HtmlRefreshLarge { get { return Blank(true); } }
        public static Bitmap RibbonUserDesigner_JustifyCenter { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_JustifyJustify { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_JustifyLeft { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_JustifyRight { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_NewReport { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_NewReportLarge { get { return Blank(true); } }
        public static Bitmap RibbonUserDesigner_NewReportWizard { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_NewReportWizardLarge { get { return Blank(true); } }
        public static Bitmap RibbonUserDesigner_OpenFile { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_OpenFileLarge { get { return Blank(true); } }
        public static Bitmap RibbonUserDesigner_Paste { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_PasteLarge { get { return Blank(true); } }
        public static Bitmap RibbonUserDesigner_Redo { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_RedoLarge { get { return Blank(true); } }
        public static Bitmap RibbonUserDesigner_Report { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_SaveFile { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_SaveFileAs { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_SaveFileAsLarge { get { return Blank(true); } }
        public static Bitmap RibbonUserDesigner_SaveFileLarge { get { return Blank(true); } }
        public static Bitmap RibbonUserDesigner_Scripts { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_ScriptsLarge { get { return Blank(true); } }
        public static Bitmap RibbonUserDesigner_SendToBack { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_SizeToControl { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_SizeToControlHeight { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_SizeToControlWidth { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_SizeToGrid { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_Undo { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_UndoLarge { get { return Blank(true); } }
        public static Bitmap RibbonUserDesigner_VertSpaceConcatenate { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_VertSpaceDecrease { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_VertSpaceIncrease { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_VertSpaceMakeEqual { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_Windows { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_WindowsLarge { get { return Blank(true); } }
        public static Bitmap RibbonUserDesigner_Zoom { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_ZoomIn { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_ZoomInLarge { get { return Blank(true); } }
        public static Bitmap RibbonUserDesigner_ZoomLarge { get { return Blank(true); } }
        public static Bitmap RibbonUserDesigner_ZoomOut { get { return Blank(false); } }
        public static Bitmap RibbonUserDesigner_ZoomOutLarge { get { return Blank(true); } }
    }
}
