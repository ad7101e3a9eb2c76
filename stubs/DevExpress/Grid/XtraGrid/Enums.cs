// Stand-in for the DevExpress grid enumerations: the values the callers of 006 name.
namespace DevExpress.XtraGrid
{
    public enum ColumnFilterMode { Default, Value, DisplayText }
    public enum ColumnGroupInterval { Default, Value, Date }
    public enum ColumnSortMode { Default, Value, DisplayText }
    public enum FormatConditionEnum { None, Equal, NotEqual, Less, LessOrEqual, Greater, GreaterOrEqual, Expression }
}

namespace DevExpress.XtraGrid.Columns
{
    public enum AutoFilterCondition { Default, Like, Equals, Contains }
    public enum ColumnFilterType { None, Value, Custom }
    public enum FilterPopupMode { Default, List, CheckedList }
    public enum FixedStyle { None, Left, Right }
}

namespace DevExpress.XtraGrid.Views.Base
{
    public enum GridAnimationType { Default, NeverAnimate, AnimateAllContent }
    public enum ScrollVisibility { Never, Always, Auto }
    public enum ShowButtonModeEnum { Default, ShowAlways, ShowForFocusedRow, ShowForFocusedCell, ShowOnlyInEditor }
    public enum ShowFilterPanelMode { Default, ShowAlways, Never, ShowIfFilterRowNotVisible }
}

namespace DevExpress.XtraGrid.Views.Grid
{
    /// <summary>
    /// Only Default here; DevExpress also defines AlwaysEnabled, CheckAllDetails and
    /// CheckDefaultDetail.
    /// </summary>
    public enum DetailExpandButtonMode { Default }
    public enum DrawFocusRectStyle { Default, None, CellFocus, RowFocus, RowFullFocus }
    public enum GridMultiSelectMode { RowSelect, CellSelect, CheckBoxRowSelect }
    public enum GroupDrawMode { Default }
    public enum GroupFooterShowMode { Hidden, VisibleIfExpanded, VisibleAlways }
    public enum NewItemRowPosition { None, Top, Bottom }
}
