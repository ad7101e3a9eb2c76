// Stand-in for the DevExpress grid summaries, format conditions and level tree (DevExpress.XtraGrid):
// summaries are computed over the view's rows; only the members the callers of 006 use.
using System;
using System.Collections.Generic;
using System.Globalization;
using DevExpress.Data;
using DevExpress.Utils;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraGrid.Views.Base;

namespace DevExpress.XtraGrid
{
    public class GridSummaryItem
    {
        public GridSummaryItem() { }
        public GridSummaryItem(SummaryItemType summaryType, string fieldName, string displayFormat)
        {
            SummaryType = summaryType; FieldName = fieldName; DisplayFormat = displayFormat;
        }
        public SummaryItemType SummaryType { get; set; }
        public string FieldName { get; set; } = "";
        public string DisplayFormat { get; set; } = "";
        public object Tag { get; set; }

        /// <summary>Sum, Count, Min, Max or Average of FieldName over the view's rows (filtered as shown).</summary>
        public object Calculate(ColumnView view)
        {
            string kind = SummaryType.ToString();
            if (kind == "Count") return view.DataRowCount;
            if (kind == "Custom") return (view as DevExpress.XtraGrid.Views.Grid.GridView)?.CalculateCustomSummary(this);
            decimal total = 0; int n = 0; object best = null;
            for (int h = 0; h < view.DataRowCount; h++)
            {
                object v = view.GetRowCellValue(h, FieldName);
                if (v == null || v is DBNull) continue;
                n++;
                if (kind == "Max" || kind == "Min")
                {
                    int c = best == null ? 0 : System.Collections.Comparer.Default.Compare(v, best);
                    if (best == null || (kind == "Max" ? c > 0 : c < 0)) best = v;
                }
                else if (v is IConvertible)
                {
                    try { total += Convert.ToDecimal(v, CultureInfo.CurrentCulture); } catch (FormatException) { }
                }
            }
            if (kind == "Max" || kind == "Min") return best;
            if (kind == "Average") return n == 0 ? (object)null : total / n;
            if (kind == "Sum") return total;
            return null;
        }

        public string GetDisplayText(ColumnView view)
        {
            object v = Calculate(view);
            if (string.IsNullOrEmpty(DisplayFormat)) return Convert.ToString(v);
            try { return DisplayFormat.Contains("{") ? string.Format(DisplayFormat, v) : string.Format("{0:" + DisplayFormat + "}", v); }
            catch (FormatException) { return Convert.ToString(v); }
        }
    }

    public class GridColumnSummaryItem : GridSummaryItem
    {
        public GridColumnSummaryItem() { }
        public GridColumnSummaryItem(SummaryItemType summaryType, string fieldName, string displayFormat)
            : base(summaryType, fieldName, displayFormat) { }
        public GridColumnSummaryItem(SummaryItemType summaryType) { SummaryType = summaryType; }
        public GridColumnSummaryItem(SummaryItemType summaryType, string fieldName, string displayFormat, object tag)
            : base(summaryType, fieldName, displayFormat) { Tag = tag; }
    }

    /// <summary>
    /// The inherited Calculate totals all rows of the view; the real grid computes a group summary
    /// separately for each group.
    /// </summary>
    public class GridGroupSummaryItem : GridSummaryItem
    {
        public GridGroupSummaryItem() { }
        public GridGroupSummaryItem(SummaryItemType summaryType, string fieldName, GridColumn showInColumn, string displayFormat)
            : base(summaryType, fieldName, displayFormat) { ShowInGroupColumnFooter = showInColumn; }
        public GridColumn ShowInGroupColumnFooter { get; set; }
    }

    public class GridSummaryItemCollection : List<GridSummaryItem>
    {
        readonly GridColumn column;
        public GridSummaryItemCollection(GridColumn column) { this.column = column; }
        public new void Add(GridSummaryItem item)
        {
            if (string.IsNullOrEmpty(item.FieldName) && column != null) item.FieldName = column.FieldName;
            base.Add(item);
        }
        public GridSummaryItem Add(SummaryItemType summaryType, string fieldName, string displayFormat)
        {
            var item = new GridColumnSummaryItem(summaryType, fieldName, displayFormat); Add(item); return item;
        }
        public void AddRange(GridSummaryItem[] items) { foreach (var i in items) Add(i); }
    }

    public class GridGroupSummaryItemCollection : List<GridSummaryItem>
    {
        public void AddRange(GridSummaryItem[] items) => base.AddRange(items);
        public GridSummaryItem Add(SummaryItemType summaryType, string fieldName, GridColumn showInColumn, string displayFormat)
        {
            var item = new GridGroupSummaryItem(summaryType, fieldName, showInColumn, displayFormat); Add(item); return item;
        }
    }

    /// <summary>A style applied to the cells (or rows) whose value meets Condition against Value1, or whose row
    /// meets Expression when Condition is Expression.</summary>
    public class StyleFormatCondition : DevExpress.XtraEditors.StyleFormatConditionBase
    {
        FormatConditionEnum condition;
        public StyleFormatCondition() { }
        public StyleFormatCondition(FormatConditionEnum condition, GridColumn column, object tag, object value1)
        {
            Condition = condition; Column = column; Tag = tag; Value1 = value1;
        }
        public new FormatConditionEnum Condition
        {
            get => condition;
            set
            {
                condition = value;
                if (Enum.IsDefined(typeof(DevExpress.XtraEditors.FormatCondition), value.ToString()))
                    base.Condition = (DevExpress.XtraEditors.FormatCondition)Enum.Parse(typeof(DevExpress.XtraEditors.FormatCondition), value.ToString());
            }
        }
        public GridColumn Column { get; set; }
        public bool ApplyToRow { get; set; }

        internal bool Matches(object value)
        {
            if (!Enabled || Condition == FormatConditionEnum.Expression || Condition == FormatConditionEnum.None) return false;
            int c = Compare(value, Value1);
            switch (Condition)
            {
                case FormatConditionEnum.Equal: return c == 0;
                case FormatConditionEnum.NotEqual: return c != 0;
                case FormatConditionEnum.Less: return c < 0;
                case FormatConditionEnum.LessOrEqual: return c <= 0;
                case FormatConditionEnum.Greater: return c > 0;
                case FormatConditionEnum.GreaterOrEqual: return c >= 0;
            }
            // Any condition other than the six comparisons above never matches here. In the real
            // grid, Between and NotBetween test the value against Value1 and Value2.
            return false;
        }

        internal static int Compare(object a, object b)
        {
            if (a is DBNull) a = null;
            if (b is DBNull) b = null;
            if (a == null || b == null) return a == null && b == null ? 0 : (a == null ? -1 : 1);
            if (IsNumber(a) || IsNumber(b))
            {
                try { return Convert.ToDecimal(a, CultureInfo.InvariantCulture).CompareTo(Convert.ToDecimal(b, CultureInfo.InvariantCulture)); }
                catch (Exception e) when (e is FormatException || e is InvalidCastException) { }
            }
            if (a.GetType() == b.GetType() && a is IComparable ca) return ca.CompareTo(b);
            return string.Compare(Convert.ToString(a, CultureInfo.InvariantCulture), Convert.ToString(b, CultureInfo.InvariantCulture), StringComparison.OrdinalIgnoreCase);
        }

        static bool IsNumber(object o) => o is decimal || o is double || o is float || o is int || o is long || o is short || o is byte;
    }

    public class StyleFormatConditionCollection : List<StyleFormatCondition>
    {
        public void AddRange(StyleFormatCondition[] items) => base.AddRange(items);
        public StyleFormatCondition Item(int index) => this[index];
    }

    /// <summary>A rule of conditional formatting; Rule holds a FormatConditionRuleValue/Expression.</summary>
    public class GridFormatRule
    {
        public string Name { get; set; } = "";
        public object Rule { get; set; }
        public bool ApplyToRow { get; set; }
        public GridColumn Column { get; set; }
        public GridColumn ColumnApplyTo { get; set; }
        public bool Enabled { get; set; } = true;
        public T RuleCast<T>() where T : class => Rule as T;
    }

    public class GridFormatRuleCollection : List<GridFormatRule>
    {
        public GridFormatRule this[string name] => Find(r => r.Name == name);
    }

    public class GridLevelNode
    {
        public string RelationName { get; set; } = "";
        public BaseView LevelTemplate { get; set; }
        public GridLevelNodeCollection Nodes { get; } = new GridLevelNodeCollection();
    }

    public class GridLevelNodeCollection : List<GridLevelNode>
    {
        public void AddRange(GridLevelNode[] nodes) => base.AddRange(nodes);
        public GridLevelNode Add(string relationName, BaseView template)
        {
            var n = new GridLevelNode { RelationName = relationName, LevelTemplate = template }; Add(n); return n;
        }
    }

    public class GridLevelTree : GridLevelNode { }

    public delegate void ViewOperationEventHandler(object sender, ViewOperationEventArgs e);

    public class ViewOperationEventArgs : EventArgs
    {
        public ViewOperationEventArgs(BaseView view) { View = view; }
        public BaseView View { get; }
    }
}
