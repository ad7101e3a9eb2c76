// Stand-in for the DevExpress grid columns (DevExpress.XtraGrid.Columns): a column names a field of the
// data source and says how the view shows it; only the members the callers of 006 use.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using DevExpress.Data;
using DevExpress.Utils;
using DevExpress.XtraEditors.Repository;
using DevExpress.XtraGrid.Views.Base;

namespace DevExpress.XtraGrid.Columns
{
    public class OptionsColumn
    {
        public bool AllowEdit { get; set; } = true;
        public bool AllowFocus { get; set; } = true;
        public bool ReadOnly { get; set; }
        public bool FixedWidth { get; set; }
        public bool ShowCaption { get; set; } = true;
        public bool ShowInCustomizationForm { get; set; } = true;
        public bool AllowMove { get; set; } = true;
        public DefaultBoolean AllowGroup { get; set; } = DefaultBoolean.Default;
        public DefaultBoolean AllowMerge { get; set; } = DefaultBoolean.Default;
        public DefaultBoolean AllowSort { get; set; } = DefaultBoolean.Default;
    }

    public class OptionsColumnFilter
    {
        public bool AllowAutoFilter { get; set; } = true;
        public bool AllowFilter { get; set; } = true;
        public DefaultBoolean AllowFilterModeChanging { get; set; } = DefaultBoolean.Default;
        public AutoFilterCondition AutoFilterCondition { get; set; }
        public FilterPopupMode FilterPopupMode { get; set; }
        public bool ImmediateUpdateAutoFilter { get; set; } = true;
        public DefaultBoolean ImmediateUpdatePopupDateFilterOnCheck { get; set; } = DefaultBoolean.Default;
        public DefaultBoolean ImmediateUpdatePopupDateFilterOnDateChange { get; set; } = DefaultBoolean.Default;
        public DefaultBoolean ShowBlanksFilterItems { get; set; } = DefaultBoolean.Default;
        public bool ShowEmptyDateFilter { get; set; }
    }

    /// <summary>A column filter: FilterString is a row filter in DataView syntax ([Field] = 'x' and ...).</summary>
    public class ColumnFilterInfo
    {
        public ColumnFilterInfo() { }
        public ColumnFilterInfo(string filterString) { Type = ColumnFilterType.Custom; FilterString = filterString; }
        public ColumnFilterInfo(ColumnFilterType type, object value, string filterString)
        {
            Type = type; Value = value; FilterString = filterString;
        }
        public ColumnFilterInfo(ColumnFilterType type, object value, string filterString, string displayText)
            : this(type, value, filterString) { DisplayText = displayText; }
        public string DisplayText { get; }
        public ColumnFilterType Type { get; }
        public object Value { get; }
        public string FilterString { get; } = "";
        public static ColumnFilterInfo Empty => new ColumnFilterInfo();
    }

    public class GridColumnSortInfo
    {
        public GridColumnSortInfo(GridColumn column, ColumnSortOrder sortOrder) { Column = column; SortOrder = sortOrder; }
        public GridColumn Column { get; }
        public ColumnSortOrder SortOrder { get; }
    }

    public class GridColumnSortInfoCollection : List<GridColumnSortInfo>
    {
        readonly ColumnView view;
        internal GridColumnSortInfoCollection(ColumnView view) { this.view = view; }
        /// <summary>
        /// The entry is never stored in the list: Add and AddRange only stamp the column's
        /// SortOrder and next SortIndex and refresh the view, so unlike the DevExpress collection
        /// this one stays empty and Count reads 0.
        /// </summary>
        public new void Add(GridColumnSortInfo info) { Apply(info); view.RefreshData(); }
        public void AddRange(GridColumnSortInfo[] infos) { foreach (var i in infos) Apply(i); view.RefreshData(); }
        /// <summary>
        /// Resets every column's SortOrder to None, each one refreshing the view, rather than
        /// removing entries as the DevExpress collection does.
        /// </summary>
        public new void Clear() { foreach (var c in view.Columns) c.SortOrder = ColumnSortOrder.None; }
        void Apply(GridColumnSortInfo info)
        {
            info.Column.sortIndex = view.NextSortIndex();
            info.Column.sortOrder = info.SortOrder;
        }
    }

    public class GridColumn : Component
    {
        string fieldName = "", caption;
        bool visible;
        int visibleIndex = -1;
        internal ColumnSortOrder sortOrder = ColumnSortOrder.None;
        internal int sortIndex = -1, groupIndex = -1;
        ColumnFilterInfo filterInfo = ColumnFilterInfo.Empty;
        GridColumnSummaryItem summaryItem;

        public GridColumn()
        {
            Summary = new GridSummaryItemCollection(this);
        }

        public ColumnView View { get; internal set; }
        public string Name { get; set; } = "";
        public string FieldName { get => fieldName; set { fieldName = value ?? ""; Changed(); } }
        public string Caption { get => string.IsNullOrEmpty(caption) ? fieldName : caption; set { caption = value; Changed(); } }
        public string CustomizationCaption { get; set; }
        public string ToolTip { get; set; }
        public object Tag { get; set; }
        public int Width { get; set; } = 75;
        public int MaxWidth { get; set; }
        public int MinWidth { get; set; }
        public int AbsoluteIndex => View == null ? -1 : View.Columns.IndexOf(this);

        public bool Visible
        {
            get => visible;
            set
            {
                if (visible == value) return;
                visible = value;
                if (!value) visibleIndex = -1;
                else if (visibleIndex < 0) visibleIndex = View?.NextVisibleIndex() ?? 0;
                Changed();
            }
        }

        public int VisibleIndex
        {
            get => visibleIndex;
            set { visibleIndex = value < 0 ? -1 : value; visible = value >= 0; Changed(); }
        }

        public FixedStyle Fixed { get; set; }
        public AppearanceObject AppearanceCell { get; } = new AppearanceObject();
        public AppearanceObject AppearanceHeader { get; } = new AppearanceObject();
        public OptionsColumn OptionsColumn { get; } = new OptionsColumn();
        public OptionsColumnFilter OptionsFilter { get; } = new OptionsColumnFilter();
        public FormatInfo DisplayFormat { get; } = new FormatInfo();
        public FormatInfo GroupFormat { get; } = new FormatInfo();
        public RepositoryItem ColumnEdit { get; set; }
        public StringAlignment ImageAlignment { get; set; }
        public ColumnFilterMode FilterMode { get; set; }
        public ShowButtonModeEnum ShowButtonMode { get; set; }
        public ColumnGroupInterval GroupInterval { get; set; }
        public ColumnSortMode SortMode { get; set; }
        public string FieldNameSortGroup { get; set; } = "";
        public UnboundColumnType UnboundType { get; set; }
        public string UnboundExpression { get; set; } = "";
        public bool ShowUnboundExpressionMenu { get; set; }
        internal bool IsUnbound => !UnboundType.Equals(default(UnboundColumnType)) && UnboundType.ToString() != "Bound";

        public ColumnSortOrder SortOrder
        {
            get => sortOrder;
            set
            {
                sortOrder = value;
                sortIndex = value.ToString() == "None" ? -1 : (sortIndex >= 0 ? sortIndex : View?.NextSortIndex() ?? 0);
                View?.RefreshData();
            }
        }
        public int SortIndex { get => sortIndex; set { sortIndex = value; View?.RefreshData(); } }
        public int GroupIndex { get => groupIndex; set { groupIndex = value; View?.RefreshData(); } }

        public ColumnFilterInfo FilterInfo
        {
            get => filterInfo;
            set { filterInfo = value ?? ColumnFilterInfo.Empty; View?.RefreshData(); }
        }
        public void ClearFilter() => FilterInfo = null;

        public GridSummaryItemCollection Summary { get; }
        public GridColumnSummaryItem SummaryItem
        {
            get
            {
                if (summaryItem == null)
                {
                    summaryItem = Summary.Count > 0 ? Summary[0] as GridColumnSummaryItem : null;
                    if (summaryItem == null) { summaryItem = new GridColumnSummaryItem(); Summary.Add(summaryItem); }
                }
                return summaryItem;
            }
        }
        /// <summary>The footer text of the column: its first summary over the view's rows.</summary>
        public string SummaryText => Summary.Count == 0 || View == null ? "" : Summary[0].GetDisplayText(View);

        public void BestFit() { View?.GridControl?.Display?.BestFit(this); }

        void Changed() => View?.LayoutChanged();

        public override string ToString() => Caption;
    }

    public class GridColumnCollection : List<GridColumn>
    {
        readonly ColumnView view;
        public GridColumnCollection(ColumnView view) { this.view = view; }

        public GridColumn this[string fieldName] => ColumnByFieldName(fieldName) ?? ColumnByName(fieldName);

        public GridColumn ColumnByFieldName(string fieldName) =>
            Find(c => string.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase));
        public GridColumn ColumnByName(string name) =>
            Find(c => string.Equals(c.Name, name, StringComparison.OrdinalIgnoreCase));

        public new void Add(GridColumn column)
        {
            if (Contains(column)) return;
            column.View = view;
            base.Add(column);
            if (column.Visible && column.VisibleIndex < 0) column.VisibleIndex = view.NextVisibleIndex();
            view.LayoutChanged();
        }
        public GridColumn Add() { var c = new GridColumn(); Add(c); return c; }
        public GridColumn AddField(string fieldName) { var c = new GridColumn { FieldName = fieldName, Name = "col" + fieldName }; Add(c); return c; }
        public GridColumn AddVisible(string fieldName) { var c = AddField(fieldName); c.Visible = true; return c; }
        public GridColumn AddVisible(string fieldName, string caption) { var c = AddVisible(fieldName); c.Caption = caption; return c; }
        public void AddRange(GridColumn[] columns) { foreach (var c in columns) Add(c); }
        public new bool Remove(GridColumn column) { bool r = base.Remove(column); view.LayoutChanged(); return r; }
        public new void Clear() { base.Clear(); view.LayoutChanged(); }
    }

    /// <summary>The view's visible columns in the order shown.</summary>
    public class GridColumnReadOnlyCollection : List<GridColumn>
    {
        /// <summary>
        /// Derives from List and copies the columns given, so unlike the read-only DevExpress
        /// collection it can be changed through Add or Remove, and it does not follow later changes
        /// to the view's columns.
        /// </summary>
        internal GridColumnReadOnlyCollection(IEnumerable<GridColumn> columns) : base(columns) { }
    }
}
