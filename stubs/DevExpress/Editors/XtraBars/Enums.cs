// Stand-in for the DevExpress XtraBars enumerations: the values the callers of 006 name.
namespace DevExpress.XtraBars
{
    public enum AnimationType { Default, None, System }
    public enum BarAutoPopupMode { OnlyMenu }
    public enum BarButtonStyle { Default, DropDown, Check }
    public enum BarCanDockStyle { Bottom, All, Top, Left, Right, Standalone, Floating }
    public enum BarDockStyle { None, Left, Top, Right, Bottom, Standalone }
    public enum BarItemCaptionAlignment { Default, Bottom, Right, Left, Top, Center }
    public enum BarItemEventFireMode { Default }
    public enum BarItemLinkAlignment { Default, Right, Left, Far, Near, Center }
    public enum BarItemPaintStyle { Standard, Caption, CaptionInMenu, CaptionGlyph }
    public enum BarItemVisibility { Always, Never, OnlyInRuntime, OnlyInCustomizing }
    [System.Flags] public enum BarLinkUserDefines { None = 0, Caption = 1, PaintStyle = 2, Width = 4, KeyTip = 8, LargeGlyphColumn = 16, FullSize = 32 }
    public enum BarMdiMenuMergeStyle { Default, Always }
    public enum BarMenuMerge { Add, Replace }
    public enum BarState { Expanded, Collapsed, AlwaysVisible }
    public enum BarStaticItemSize { Content, Spring }
}

namespace DevExpress.XtraBars.Docking
{
    public enum DockingStyle { Right, Left, Float, Fill, Top, Bottom }
    public enum DockVisibility { AutoHide, Visible, Hidden }
    public enum TabsPosition { Right, Left, Top, Bottom }
}

namespace DevExpress.XtraBars.Docking.Helpers
{
    public enum DockMode { VS2005, Standard }
}

namespace DevExpress.XtraBars.Ribbon
{
    /// <summary>
    /// These ribbon enumerations carry only one or two members each, where the DevExpress ones have
    /// more, so a member missing from this set does not compile.
    /// </summary>
    public enum RibbonControlStyle { Default }
    public enum RibbonItemStyles { SmallWithoutText }
    public enum RibbonMdiMergeStyle { Default }
    public enum RibbonPageCategoryAlignment { Default }
    public enum RibbonQuickAccessToolbarLocation { Hidden }
    public enum ShowPageHeadersMode { Show, Hide }
}

