// Stand-in for the DevExpress Data enumerations: the values the callers of 006 name.
namespace DevExpress.Data
{
    public enum CacheRowValuesMode { CacheAll }
    public enum ColumnSortOrder { None, Ascending, Descending }
    public enum SummaryItemType { None, Sum, Count, Custom, Max }
    public enum UnboundColumnType { Default, Bound, Decimal, Integer, String, DateTime }
}

namespace DevExpress.Data.PivotGrid
{
    public enum PivotSummaryType { Count, Max, Average, Custom }
}

