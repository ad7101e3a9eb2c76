// Stand-in for the DevExpress XtraEditors enumerations: the values the callers of 006 name.
namespace DevExpress.XtraEditors
{
    public enum FormatCondition { None, Equal, NotEqual, Between, NotBetween, Less, Greater, GreaterOrEqual, LessOrEqual, Expression }
    public enum FormBorderEffect { Default }
    public enum HighlightStyle { Default }
    public enum ImageAlignToText { None, LeftCenter, TopCenter, RightBottom }
    public enum ImageLocation { Default, MiddleCenter, MiddleLeft, MiddleRight, TopCenter, TopLeft, MiddleTop, BottomCenter }
    public enum LabelAutoSizeMode { Default, None, Vertical, Horizontal }
    public enum LabelLineOrientation { Default }
    public enum LineLocation { Default }
    public enum NavigatorButtonsTextLocation { End, Center }
    public enum SplitFixedPanel { None, Panel2, Panel1 }
    public enum SplitCollapsePanel { None, Panel1, Panel2 }
    public enum SplitPanelVisibility { Both, Panel1, Panel2 }
}

namespace DevExpress.XtraEditors.Controls
{
    public enum BestFitMode { None, BestFitResizePopup, BestFit }
    public enum BorderStyles { Default, NoBorder, Flat, Office2003, Simple, Style3D, HotFlat, UltraFlat }
    public enum ButtonPredefines { Combo, Ellipsis, Delete, Down, Glyph, Up, Clear, Close, DropDown, Calendar }
    public enum CameraMenuItemVisibility { Auto }
    public enum CheckStyles { Default, Standard, Radio, UserDefined, Style3D, Style1, Style9, Style13, Style8 }
    public enum ColorText { Integer }
    public enum EditValueChangedFiringMode { Default, Buffered }
    public enum ExceptionMode { NoAction }
    public enum FilterButtonShowMode { Default, Button, SmartTag, CheckBoxListWithSearchPanel, CheckBoxList }
    public enum HeaderClickMode { Default, Sorting, ColumnSorting, Click, AutoSearch }
    public enum PictureSizeMode { Zoom, Stretch }
    public enum PictureStoreMode { Default }
    public enum PopupBorderStyles { Default }
    public enum ProgressKind { Horizontal }
    public enum ProgressViewStyle { Solid, Broken }
    public enum ResizeMode { Default, LiveResize, FrameResize, LiveVertically, LiveInplaceAndPopupBounds, LiveAutoSize }
    public enum SearchMode { AutoFilter, AutoComplete, OnlyInPopup }
    public enum ShowDropDown { SingleClick }
    public enum SpinStyles { Horizontal, Vertical }
    public enum StyleIndeterminate { Unchecked, Grayed, Inactive, Checked }
    public enum TextEditStyles { Standard, DisableTextEditor, HideTextEditor }
    public enum WeekNumberRule { Default }
}

namespace DevExpress.XtraEditors.DXErrorProvider
{
    public enum CompareControlOperator { Equals, NotEquals, Greater, GreaterOrEqual, Less, LessOrEqual }
    /// <summary>
    /// This stub has only part of the DevExpress set of operators. The library's text operators,
    /// such as Contains, BeginsWith and AnyOf, are absent here.
    /// </summary>
    public enum ConditionOperator { None, Equals, NotEquals, Between, NotBetween, Less, Greater, GreaterOrEqual, LessOrEqual, IsBlank, IsNotBlank }
    public enum ErrorType { Default, Information, Critical }
    public enum ValidationMode { None, Manual, Auto, Custom, OnDemand, AutomaticOnDemand, ImmediateAndAutomatic }
}

namespace DevExpress.XtraEditors.Mask
{
    public enum AutoCompleteType { Default, Optimistic }
    public enum MaskType { None, Numeric, DateTimeAdvancingCaret, DateTime, RegEx, Regular }
}

namespace DevExpress.XtraEditors.Repository
{
    public enum CalendarView { Classic, Vista, TouchUI, ClassicNew }
    public enum ExportMode { Default, Value }
}

