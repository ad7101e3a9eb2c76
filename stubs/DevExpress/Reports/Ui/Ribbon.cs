// Stand-in for the DevExpress print-preview and report-designer ribbon pages, groups and controller:
// plain ribbon pages and groups of the Editors project, tagged with their kind.
using System.ComponentModel;
using DevExpress.XtraBars;

namespace DevExpress.XtraPrinting.Preview
{
    /// <summary>
    /// These ribbon pages and groups are plain Ribbon types with extra settable properties, and the
    /// designer ribbon controller only holds its ribbon, status bar, dock manager and panel.
    /// </summary>
    public class PrintPreviewRibbonPage : DevExpress.XtraBars.Ribbon.RibbonPage
    {
        public object ContextSpecifier { get; set; }
    }

    public class PrintPreviewRibbonPageGroup : DevExpress.XtraBars.Ribbon.RibbonPageGroup
    {
        public PrintPreviewRibbonPageGroupKind Kind { get; set; }
        public object ContextSpecifier { get; set; }
        public System.Drawing.Image Glyph { get; set; }
        public DevExpress.Utils.SuperToolTip SuperTip { get; set; }
    }
}

namespace DevExpress.XtraReports.UserDesigner
{
    public class XRDesignBarButtonGroup : BarCustomContainerItem { }

    public class XRDesignRibbonPage : DevExpress.XtraBars.Ribbon.RibbonPage { }
    public class XRHtmlRibbonPage : DevExpress.XtraBars.Ribbon.RibbonPage { }

    public class XRDesignRibbonPageGroup : DevExpress.XtraBars.Ribbon.RibbonPageGroup
    {
        public XRDesignRibbonPageGroupKind Kind { get; set; }
        public System.Drawing.Image Glyph { get; set; }
    }

    public class XRDesignRibbonController : Component, ISupportInitialize
    {
        public XRDesignRibbonController() { }
        public XRDesignRibbonController(IContainer container) { container?.Add(this); }
        public DevExpress.XtraBars.Ribbon.RibbonControl RibbonControl { get; set; }
        public DevExpress.XtraBars.Ribbon.RibbonStatusBar RibbonStatusBar { get; set; }
        public XRDesignDockManager XRDesignDockManager { get; set; }
        public XRDesignPanel XRDesignPanel { get; set; }
        public void BeginInit() { }
        public void EndInit() { }
    }
}
