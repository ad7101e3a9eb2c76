// Stand-in for the DevExpress pivot grid (DevExpress.XtraPivotGrid): holds a DataSource and its fields, and shows
// plainly one row per group of the row- and column-area field values with the data-area fields summarised
// (Sum, Count, Max, Min, Average). Only the members the callers of 006 use.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing.Printing;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Windows.Forms;
using System.Xml.Linq;
using DevExpress.Data.PivotGrid;
using DevExpress.LookAndFeel;
using DevExpress.Utils;
using DevExpress.XtraGrid;

namespace DevExpress.XtraPivotGrid
{
    public enum PivotArea { RowArea, ColumnArea, FilterArea, DataArea }
    public enum PivotChartFieldValuesProvideMode { Default, Value, DisplayText, UseCaption }
    public enum PivotGridScrolling { CellsArea, Control, Data }
    public enum PivotGridValueType { Value, Total, GrandTotal, CustomTotal }
    public enum PivotGroupInterval { Default, Date, DateDay, DateDayOfWeek, DateDayOfYear, DateWeekOfMonth, DateWeekOfYear, DateMonth, DateQuarter, DateYear }
    public enum PivotKPIGraphic { None }
    public enum PivotShowButtonModeEnum { Default, ShowAlways, ShowForFieldsWithActiveFilters }
    public enum PivotSortMode { Default, Value, DisplayText, Key, None }
    public enum PivotSortOrder { Ascending, Descending }
    public enum PivotTotalsVisibility { AutomaticTotals, CustomTotals, None }
    public enum PivotGroupFilterMode { List, Tree }

    public class PivotGridAppearances
    {
        public AppearanceObject Cell { get; } = new AppearanceObject();
        public AppearanceObject ColumnHeaderArea { get; } = new AppearanceObject();
        public AppearanceObject CustomTotalCell { get; } = new AppearanceObject();
        public AppearanceObject DataHeaderArea { get; } = new AppearanceObject();
        public AppearanceObject Empty { get; } = new AppearanceObject();
        public AppearanceObject ExpandButton { get; } = new AppearanceObject();
        public AppearanceObject FieldHeader { get; } = new AppearanceObject();
        public AppearanceObject FieldValue { get; } = new AppearanceObject();
        public AppearanceObject FieldValueGrandTotal { get; } = new AppearanceObject();
        public AppearanceObject FieldValueTotal { get; } = new AppearanceObject();
        public AppearanceObject FilterHeaderArea { get; } = new AppearanceObject();
        public AppearanceObject FilterSeparator { get; } = new AppearanceObject();
        public AppearanceObject FocusedCell { get; } = new AppearanceObject();
        public AppearanceObject GrandTotalCell { get; } = new AppearanceObject();
        public AppearanceObject HeaderArea { get; } = new AppearanceObject();
        public AppearanceObject HeaderFilterButton { get; } = new AppearanceObject();
        public AppearanceObject HeaderFilterButtonActive { get; } = new AppearanceObject();
        public AppearanceObject HeaderGroupLine { get; } = new AppearanceObject();
        public AppearanceObject Lines { get; } = new AppearanceObject();
        public AppearanceObject RowHeaderArea { get; } = new AppearanceObject();
        public AppearanceObject SelectedCell { get; } = new AppearanceObject();
        public AppearanceObject TotalCell { get; } = new AppearanceObject();
    }

    public class PivotGridOptionsBehavior { public PivotGridScrolling HorizontalScrolling { get; set; } }

    public class PivotGridOptionsChartDataSource
    {
        public PivotChartFieldValuesProvideMode FieldValuesProvideMode { get; set; }
        public bool ProvideColumnCustomTotals { get; set; }
        public bool ProvideColumnGrandTotals { get; set; }
        public bool ProvideColumnTotals { get; set; }
        public bool ProvideRowCustomTotals { get; set; }
        public bool ProvideRowGrandTotals { get; set; }
        public bool ProvideRowTotals { get; set; }
        public bool SelectionOnly { get; set; } = true;
    }

    public class PivotGridOptionsMenu
    {
        public bool EnableFieldValueMenu { get; set; } = true;
        public bool EnableHeaderAreaMenu { get; set; } = true;
        public bool EnableHeaderMenu { get; set; } = true;
    }

    public class PivotGridPageSettings
    {
        public Margins Margins { get; set; } = new Margins();
        public PaperKind PaperKind { get; set; } = PaperKind.A4;
    }

    public class PivotGridOptionsPrint
    {
        public bool MergeColumnFieldValues { get; set; } = true;
        public bool MergeRowFieldValues { get; set; } = true;
        public PivotGridPageSettings PageSettings { get; } = new PivotGridPageSettings();
        public DefaultBoolean PrintColumnHeaders { get; set; } = DefaultBoolean.Default;
        public DefaultBoolean PrintDataHeaders { get; set; } = DefaultBoolean.Default;
        public DefaultBoolean PrintFilterHeaders { get; set; } = DefaultBoolean.Default;
        public bool PrintHeadersOnEveryPage { get; set; }
        public DefaultBoolean PrintHorzLines { get; set; } = DefaultBoolean.Default;
        public DefaultBoolean PrintRowHeaders { get; set; } = DefaultBoolean.Default;
        public bool PrintUnusedFilterFields { get; set; } = true;
        public DefaultBoolean PrintVertLines { get; set; } = DefaultBoolean.Default;
        public bool UsePrintAppearance { get; set; }
        public DevExpress.XtraPrinting.VerticalContentSplitting VerticalContentSplitting { get; set; }
    }

    public class PivotGridOptionsView
    {
        public PivotShowButtonModeEnum ShowButtonMode { get; set; }
        public bool ShowColumnGrandTotalHeader { get; set; } = true;
        public bool ShowColumnGrandTotals { get; set; } = true;
        public bool ShowColumnTotals { get; set; } = true;
        public bool ShowCustomTotalsForSingleValues { get; set; }
        public bool ShowFilterSeparatorBar { get; set; } = true;
        public bool ShowGrandTotalsForSingleValues { get; set; }
        public bool ShowRowGrandTotalHeader { get; set; } = true;
        public bool ShowRowGrandTotals { get; set; } = true;
        public bool ShowRowTotals { get; set; } = true;
        public bool ShowTotalsForSingleValues { get; set; }
    }

    public class PivotGridFieldOptions
    {
        public bool AllowEdit { get; set; }
        public bool AllowRunTimeSummaryChange { get; set; }
        public PivotGroupFilterMode GroupFilterMode { get; set; }
        public bool ShowCustomTotals { get; set; } = true;
        public bool ShowGrandTotal { get; set; } = true;
        public bool ShowInCustomizationForm { get; set; } = true;
        public bool ShowInPrefilter { get; set; } = true;
        public bool ShowTotals { get; set; } = true;
        public bool ShowValues { get; set; } = true;
    }

    public class PivotGridFieldAppearances { public AppearanceObject Value { get; } = new AppearanceObject(); }

    public class PivotGridFieldSortBySummaryInfo { public PivotSummaryType SummaryType { get; set; } }

    public class PivotGridField : Component
    {
        PivotSummaryType? summaryType;
        public string Name { get; set; } = "";
        public string FieldName { get; set; } = "";
        public string Caption { get; set; } = "";
        public string UnboundFieldName { get; set; } = "";
        public PivotArea Area { get; set; } = PivotArea.FilterArea;
        public int AreaIndex { get; set; } = -1;
        public bool Visible { get; set; } = true;
        public int Width { get; set; } = 100;
        public FormatInfo CellFormat { get; } = new FormatInfo();
        public FormatInfo TotalCellFormat { get; } = new FormatInfo();
        public FormatInfo GrandTotalCellFormat { get; } = new FormatInfo();
        public FormatInfo TotalValueFormat { get; } = new FormatInfo();
        public FormatInfo ValueFormat { get; } = new FormatInfo();
        public PivotGridFieldOptions Options { get; } = new PivotGridFieldOptions();
        public PivotGridFieldAppearances Appearance { get; } = new PivotGridFieldAppearances();
        public PivotGroupInterval GroupInterval { get; set; }
        /// <summary>The summary of a data field; a field whose SummaryType was never set sums.</summary>
        public PivotSummaryType SummaryType { get => summaryType ?? default(PivotSummaryType); set => summaryType = value; }
        internal string SummaryName => summaryType?.ToString() ?? "Sum";
        public string EmptyValueText { get; set; } = "";
        public string EmptyCellText { get; set; } = "";
        public string GrandTotalText { get; set; } = "";
        public PivotTotalsVisibility TotalsVisibility { get; set; }
        public PivotSortOrder SortOrder { get; set; }
        public PivotSortMode SortMode { get; set; }
        public DevExpress.XtraEditors.Repository.RepositoryItem FieldEdit { get; set; }
        public PivotKPIGraphic KPIGraphic { get; set; }
        public PivotGridFieldSortBySummaryInfo SortBySummaryInfo { get; } = new PivotGridFieldSortBySummaryInfo();
        public object Tag { get; set; }
        internal string Title => string.IsNullOrEmpty(Caption) ? FieldName : Caption;

        /// <summary>The value grouped by GroupInterval (year, month, quarter, day of week ... of a date).</summary>
        internal object Group(object v)
        {
            if (!(v is DateTime d)) return v;
            switch (GroupInterval)
            {
                case PivotGroupInterval.Date: return d.Date;
                case PivotGroupInterval.DateDay: return d.Day;
                case PivotGroupInterval.DateDayOfWeek: return d.DayOfWeek;
                case PivotGroupInterval.DateDayOfYear: return d.DayOfYear;
                case PivotGroupInterval.DateWeekOfMonth: return (d.Day - 1) / 7 + 1;
                case PivotGroupInterval.DateWeekOfYear: return CultureInfo.CurrentCulture.Calendar.GetWeekOfYear(d, CalendarWeekRule.FirstDay, DayOfWeek.Sunday);
                case PivotGroupInterval.DateMonth: return d.Month;
                case PivotGroupInterval.DateQuarter: return (d.Month - 1) / 3 + 1;
                case PivotGroupInterval.DateYear: return d.Year;
            }
            return v;
        }
    }

    public class PivotGridFieldCollection : List<PivotGridField>
    {
        public void AddRange(PivotGridField[] fields) => base.AddRange(fields);
        public PivotGridField this[string name] => Find(f => f.Name == name) ?? Find(f => f.FieldName == name);
        public PivotGridField Add(string fieldName, PivotArea area)
        {
            var f = new PivotGridField { FieldName = fieldName, Name = "field" + fieldName, Area = area }; Add(f); return f;
        }
    }

    public class PivotGridStyleFormatCondition
    {
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public FormatConditionEnum Condition { get; set; }
        public PivotGridField Field { get; set; }
        public string FieldName { get; set; } = "";
        public object Value1 { get; set; }
        public object Value2 { get; set; }
        public string Expression { get; set; } = "";
        /// <summary>
        /// Only Condition and Value1 are passed on, so Value2 and Expression play no part in
        /// matching here. In DevExpress, a Between or NotBetween condition also tests Value2, and
        /// an Expression condition evaluates Expression.
        /// </summary>
        internal bool Matches(object value) => new StyleFormatCondition { Condition = Condition, Value1 = Value1 }.Matches(value);
    }

    public class PivotGridFormatConditionCollection : List<PivotGridStyleFormatCondition>
    {
        public void AddRange(PivotGridStyleFormatCondition[] items) => base.AddRange(items);
    }

    /// <summary>The source rows gathered into one summary row; SetValue writes through to the data source.</summary>
    public class PivotDrillDownDataSource
    {
        readonly PivotGridControl pivot;
        readonly List<int> rows;
        internal PivotDrillDownDataSource(PivotGridControl pivot, List<int> rows) { this.pivot = pivot; this.rows = rows; }
        public int RowCount => rows.Count;
        public object GetValue(int rowIndex, string fieldName) => pivot.GetSourceValue(rows[rowIndex], fieldName);
        public object GetValue(int rowIndex, PivotGridField field) => GetValue(rowIndex, field.FieldName);
        public void SetValue(int rowIndex, string fieldName, object value) => pivot.SetSourceValue(rows[rowIndex], fieldName, value);
        public void SetValue(int rowIndex, PivotGridField field, object value) => SetValue(rowIndex, field.FieldName, value);
        public object this[int rowIndex, string fieldName] => GetValue(rowIndex, fieldName);
    }

    public class PivotCellEventArgs : EventArgs
    {
        readonly PivotGridControl pivot;
        readonly int row;
        internal PivotCellEventArgs(PivotGridControl pivot, int row, PivotGridField dataField) { this.pivot = pivot; this.row = row; DataField = dataField; }
        public PivotGridField DataField { get; }
        public object Value => DataField == null ? null : pivot.CellValue(row, DataField);
        public object GetFieldValue(PivotGridField field) => pivot.GroupValue(row, field);
        public PivotDrillDownDataSource CreateDrillDownDataSource() => new PivotDrillDownDataSource(pivot, pivot.SourceRows(row));
    }

    public class CancelPivotCellEditEventArgs : PivotCellEventArgs
    {
        internal CancelPivotCellEditEventArgs(PivotGridControl pivot, int row, PivotGridField dataField) : base(pivot, row, dataField) { }
        public bool Cancel { get; set; }
    }

    public class EditValueChangedEventArgs : PivotCellEventArgs
    {
        internal EditValueChangedEventArgs(PivotGridControl pivot, int row, PivotGridField dataField, DevExpress.XtraEditors.BaseEdit editor)
            : base(pivot, row, dataField) { Editor = editor; }
        public DevExpress.XtraEditors.BaseEdit Editor { get; }
    }

    public class PivotFieldDisplayTextEventArgs : EventArgs
    {
        public PivotFieldDisplayTextEventArgs(PivotGridField field, object value, PivotGridValueType valueType, bool isColumn, string displayText)
        {
            Field = field; Value = value; ValueType = valueType; IsColumn = isColumn; DisplayText = displayText;
        }
        public PivotGridField Field { get; }
        public object Value { get; }
        public PivotGridValueType ValueType { get; }
        public bool IsColumn { get; }
        public string DisplayText { get; set; }
    }

    public class PivotGridControl : UserControl, ISupportInitialize
    {
        object dataSource;
        IList list;
        PropertyDescriptorCollection properties;
        readonly DataGridView table;
        // the field headers by area, the filter area last, in at most two rows that scroll; a click on one offers the areas
        // to move it to, as dragging it does in the real control
        readonly FlowLayoutPanel headers = new FlowLayoutPanel { Dock = DockStyle.Top, AutoScroll = true,
            Padding = new Padding(0, 0, SystemInformation.VerticalScrollBarWidth, 0) }; // rows wrap clear of the scroll bar
        readonly ContextMenuStrip areaMenu = new ContextMenuStrip();
        static readonly string[] AreaNames = { "Filas:", "Columnas:", "Filtro:", "Datos:" };
        // one summary row: its group key values and the source row positions it gathers
        List<KeyValuePair<object[], List<int>>> groups = new List<KeyValuePair<object[], List<int>>>();
        List<PivotGridField> groupFields = new List<PivotGridField>(), dataFields = new List<PivotGridField>();
        int building;

        public PivotGridControl()
        {
            table = new DataGridView
            {
                Dock = DockStyle.Fill, AllowUserToAddRows = false, AllowUserToDeleteRows = false, RowHeadersVisible = false,
                SelectionMode = DataGridViewSelectionMode.CellSelect, BackgroundColor = System.Drawing.SystemColors.Window,
            };
            table.CellDoubleClick += (s, e) =>
            {
                if (e.RowIndex >= 0 && e.RowIndex < groups.Count)
                    CellDoubleClick?.Invoke(this, new PivotCellEventArgs(this, e.RowIndex, FieldAt(e.ColumnIndex)));
            };
            table.CellBeginEdit += (s, e) =>
            {
                var f = FieldAt(e.ColumnIndex);
                if (f == null || e.RowIndex >= groups.Count || !f.Options.AllowEdit) { e.Cancel = true; return; }
                var a = new CancelPivotCellEditEventArgs(this, e.RowIndex, f);
                ShowingEditor?.Invoke(this, a);
                e.Cancel = a.Cancel;
            };
            table.CellEndEdit += (s, e) =>
            {
                var f = FieldAt(e.ColumnIndex);
                if (f == null || e.RowIndex >= groups.Count) return;
                var editor = new DevExpress.XtraEditors.TextEdit();
                editor.EditValue = table.Rows[e.RowIndex].Cells[e.ColumnIndex].Value;
                EditValueChanged?.Invoke(this, new EditValueChangedEventArgs(this, e.RowIndex, f, editor));
                BeginInvokeRefresh();
            };
            table.DataError += (s, e) => { e.ThrowException = false; };
            table.DoubleClick += (s, e) => OnDoubleClick(e);
            table.Click += (s, e) => OnClick(e);
            Controls.Add(table);
            Controls.Add(headers);
        }

        /// <summary>
        /// Of the option and appearance objects below, PivotGridControl itself reads only
        /// OptionsView.ShowRowGrandTotals. The other settings are stored and have no effect in this
        /// class. DevExpress applies them to drawing, menus, printing and chart data.
        /// </summary>
        public PivotGridAppearances Appearance { get; } = new PivotGridAppearances();
        public PivotGridOptionsBehavior OptionsBehavior { get; } = new PivotGridOptionsBehavior();
        public PivotGridOptionsChartDataSource OptionsChartDataSource { get; } = new PivotGridOptionsChartDataSource();
        public PivotGridOptionsMenu OptionsMenu { get; } = new PivotGridOptionsMenu();
        public PivotGridOptionsPrint OptionsPrint { get; } = new PivotGridOptionsPrint();
        public PivotGridOptionsView OptionsView { get; } = new PivotGridOptionsView();
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
        public PivotGridFieldCollection Fields { get; } = new PivotGridFieldCollection();
        public PivotGridFormatConditionCollection FormatConditions { get; } = new PivotGridFormatConditionCollection();
        public DevExpress.XtraEditors.Repository.RepositoryItemCollection RepositoryItems { get; } = new DevExpress.XtraEditors.Repository.RepositoryItemCollection();
        /// <summary>
        /// Setting OLAPConnectionString only stores the string. Data comes from DataSource alone,
        /// whereas DevExpress binds the pivot grid to the OLAP cube that the string names.
        /// </summary>
        public string OLAPConnectionString { get; set; } = "";
        public object MenuManager { get; set; }

        public event EventHandler<PivotFieldDisplayTextEventArgs> FieldValueDisplayText;
        public event EventHandler<PivotCellEventArgs> CellDoubleClick;
        public event EventHandler<EditValueChangedEventArgs> EditValueChanged;
        public event EventHandler<CancelPivotCellEditEventArgs> ShowingEditor;

        public object DataSource
        {
            get => dataSource;
            set
            {
                if (list is IBindingList old) old.ListChanged -= OnListChanged;
                dataSource = value;
                list = value is DataSet ds ? (ds.Tables.Count > 0 ? ds.Tables[0].DefaultView : null) : value == null ? null : ListBindingHelper.GetList(value) as IList;
                properties = list is ITypedList tl ? tl.GetItemProperties(null) : list == null ? null : ListBindingHelper.GetListItemProperties(list);
                if (list is IBindingList bl) bl.ListChanged += OnListChanged;
                RefreshData();
            }
        }

        // A change made on another thread (a screen's BackgroundWorker adding columns to the table it shows) is shown on the pivot's own.
        void OnListChanged(object sender, ListChangedEventArgs e) { if (building == 0) { if (InvokeRequired) BeginInvokeRefresh(); else RefreshData(); } }

        void BeginInvokeRefresh() { if (IsHandleCreated) BeginInvoke((Action)RefreshData); else RefreshData(); }

        internal object GetSourceValue(int index, string fieldName)
        {
            if (list == null || index < 0 || index >= list.Count) return null;
            object row = list[index];
            if (row is DataRowView drv) return drv.Row.Table.Columns.Contains(fieldName) ? drv[fieldName] : null;
            return properties?.Find(fieldName, true)?.GetValue(row);
        }

        internal void SetSourceValue(int index, string fieldName, object value)
        {
            object row = list[index];
            building++;
            try
            {
                if (row is DataRowView drv) drv.Row[fieldName] = value ?? DBNull.Value;
                else properties?.Find(fieldName, true)?.SetValue(row, value);
            }
            finally { building--; }
        }

        internal List<int> SourceRows(int row) => row >= 0 && row < groups.Count ? groups[row].Value : new List<int>();
        internal object GroupValue(int row, PivotGridField field)
        {
            int i = groupFields.IndexOf(field);
            return i < 0 || row < 0 || row >= groups.Count ? null : groups[row].Key[i];
        }
        internal object CellValue(int row, PivotGridField field) => Summarize(field, SourceRows(row));
        PivotGridField FieldAt(int column) => column >= groupFields.Count && column - groupFields.Count < dataFields.Count ? dataFields[column - groupFields.Count] : null;

        object Summarize(PivotGridField f, List<int> rows)
        {
            var values = rows.Select(r => GetSourceValue(r, f.FieldName)).Where(v => v != null && !(v is DBNull)).ToList();
            switch (f.SummaryName)
            {
                case "Count": return values.Count;
                case "Max": return values.Count == 0 ? null : values.Aggregate((a, b) => StyleFormatCondition.Compare(a, b) >= 0 ? a : b);
                case "Min": return values.Count == 0 ? null : values.Aggregate((a, b) => StyleFormatCondition.Compare(a, b) <= 0 ? a : b);
                case "Average": return values.Count == 0 ? null : (object)(Sum(values) / values.Count);
                // A Custom summary always gives null in this stub. DevExpress raises the
                // CustomSummary event so a handler can supply the cell's value.
                case "Custom": return null;
                // Every summary type not matched above, StdDev, Var, Median and CountDistinct
                // among them, is summed here. DevExpress computes each of those types as its name
                // says.
                default: return values.Count == 0 ? null : (object)Sum(values);
            }
        }

        static decimal Sum(List<object> values)
        {
            decimal s = 0;
            foreach (var v in values)
                try { s += Convert.ToDecimal(v, CultureInfo.CurrentCulture); } catch (Exception e) when (e is FormatException || e is InvalidCastException) { }
            return s;
        }

        /// <summary>Groups the source rows by the row- and column-area fields and shows the summaries.</summary>
        public void RefreshData()
        {
            groupFields = Fields.Where(f => f.Visible && (f.Area == PivotArea.RowArea || f.Area == PivotArea.ColumnArea))
                .OrderBy(f => f.Area).ThenBy(f => f.AreaIndex).ToList();
            dataFields = Fields.Where(f => f.Visible && f.Area == PivotArea.DataArea).OrderBy(f => f.AreaIndex).ToList();
            var byKey = new Dictionary<string, KeyValuePair<object[], List<int>>>();
            groups = new List<KeyValuePair<object[], List<int>>>();
            for (int i = 0; list != null && i < list.Count; i++)
            {
                if (list[i] is DataRowView drv && drv.Row.RowState == DataRowState.Deleted) continue;
                var key = groupFields.Select(f => f.Group(GetSourceValue(i, f.FieldName))).ToArray();
                string k = string.Join("\u0001", key.Select(v => Convert.ToString(v, CultureInfo.InvariantCulture)));
                if (!byKey.TryGetValue(k, out var g)) { g = new KeyValuePair<object[], List<int>>(key, new List<int>()); byKey[k] = g; groups.Add(g); }
                g.Value.Add(i);
            }
            groups.Sort((a, b) =>
            {
                for (int j = 0; j < groupFields.Count; j++)
                {
                    if (groupFields[j].SortMode == PivotSortMode.None) continue;
                    int c = StyleFormatCondition.Compare(a.Key[j], b.Key[j]);
                    if (groupFields[j].SortOrder == PivotSortOrder.Descending) c = -c;
                    if (c != 0) return c;
                }
                return 0;
            });
            ShowData();
            ShowHeaders();
        }

        string ValueText(PivotGridField f, object v, PivotGridValueType type)
        {
            string text = type == PivotGridValueType.GrandTotal ? (string.IsNullOrEmpty(f?.GrandTotalText) ? "Grand Total" : f.GrandTotalText)
                : v == null || v is DBNull ? f.EmptyValueText : f.ValueFormat.GetDisplayText(v);
            if (FieldValueDisplayText == null) return text;
            var e = new PivotFieldDisplayTextEventArgs(f, v, type, f?.Area == PivotArea.ColumnArea, text);
            FieldValueDisplayText(this, e);
            return e.DisplayText;
        }

        void GetShownData(out List<string> header, out List<object[]> rows, bool asText)
        {
            header = groupFields.Select(f => f.Title).Concat(dataFields.Select(f => f.Title)).ToList();
            rows = new List<object[]>();
            for (int r = 0; r < groups.Count; r++)
            {
                var cells = new List<object>();
                for (int j = 0; j < groupFields.Count; j++)
                    cells.Add(ValueText(groupFields[j], groups[r].Key[j], PivotGridValueType.Value));
                foreach (var f in dataFields)
                {
                    object v = Summarize(f, groups[r].Value);
                    cells.Add(asText ? (v == null ? f.EmptyCellText : f.CellFormat.GetDisplayText(v)) : v);
                }
                rows.Add(cells.ToArray());
            }
            // Only a row grand total line is added, and only while ShowRowGrandTotals is on.
            // ShowColumnGrandTotals is not read, and no column grand totals appear, unlike
            // DevExpress.
            if (OptionsView.ShowRowGrandTotals && groups.Count > 0 && dataFields.Count > 0)
            {
                var all = groups.SelectMany(g => g.Value).ToList();
                var cells = new List<object>();
                for (int j = 0; j < groupFields.Count; j++)
                    cells.Add(j == 0 ? ValueText(groupFields[0], null, PivotGridValueType.GrandTotal) : "");
                foreach (var f in dataFields)
                {
                    object v = Summarize(f, all);
                    cells.Add(asText ? (f.GrandTotalCellFormat.FormatType == FormatType.None ? f.CellFormat : f.GrandTotalCellFormat).GetDisplayText(v) : v);
                }
                rows.Add(cells.ToArray());
            }
        }

        void ShowHeaders()
        {
            headers.SuspendLayout();
            while (headers.Controls.Count > 0) headers.Controls[0].Dispose();
            foreach (var area in new[] { PivotArea.RowArea, PivotArea.ColumnArea, PivotArea.DataArea, PivotArea.FilterArea })
            {
                headers.Controls.Add(new Label { Text = AreaNames[(int)area], AutoSize = true, Margin = new Padding(6, 8, 0, 0) });
                foreach (var f in Fields.Where(x => x.Visible && x.Area == area).OrderBy(x => x.AreaIndex))
                {
                    var b = new Button { Text = f.Title, AutoSize = true, AutoSizeMode = AutoSizeMode.GrowAndShrink };
                    b.Click += (s, e) => ShowAreaMenu(b, f);
                    headers.Controls.Add(b);
                }
            }
            headers.ResumeLayout();
            FitHeaders();
        }

        /// <summary>The headers' band takes their rows, two at most (also after the form scales it).</summary>
        void FitHeaders()
        {
            if (headers.Controls.Count == 0) return;
            int row = headers.Controls.OfType<Button>().Select(b => b.Height + b.Margin.Vertical).DefaultIfEmpty(0).Max();
            headers.Height = Math.Min(2 * row, headers.Controls.Cast<Control>().Max(c => c.Bottom + c.Margin.Bottom));
        }

        protected override void OnLayout(LayoutEventArgs e) { FitHeaders(); base.OnLayout(e); }

        void ShowAreaMenu(Control header, PivotGridField f)
        {
            areaMenu.Items.Clear();
            foreach (PivotArea area in Enum.GetValues(typeof(PivotArea)))
            {
                var item = new ToolStripMenuItem(AreaNames[(int)area].TrimEnd(':')) { Checked = f.Area == area };
                item.Click += (s, e) => { f.AreaIndex = Fields.Count(x => x.Area == area && x != f); f.Area = area; BeginInvokeRefresh(); };
                areaMenu.Items.Add(item);
            }
            areaMenu.Show(header, 0, header.Height);
        }

        void ShowData()
        {
            GetShownData(out var header, out var rows, true);
            table.Columns.Clear();
            for (int j = 0; j < header.Count; j++)
            {
                var f = j < groupFields.Count ? groupFields[j] : dataFields[j - groupFields.Count];
                int c = table.Columns.Add("c" + j, header[j]);
                table.Columns[c].ReadOnly = j < groupFields.Count || !f.Options.AllowEdit;
                table.Columns[c].Width = Math.Max(30, f.Width);
                if (j >= groupFields.Count) table.Columns[c].DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight;
            }
            foreach (var r in rows)
            {
                int i = table.Rows.Add(r);
                for (int j = groupFields.Count; j < header.Count; j++)
                    foreach (var fc in FormatConditions)
                        if ((fc.Field ?? Fields[fc.FieldName]) == dataFields[j - groupFields.Count]
                            && i < groups.Count && fc.Matches(Summarize(dataFields[j - groupFields.Count], groups[i].Value)))
                            DevExpress.XtraGrid.Views.Base.ColumnView.Apply(fc.Appearance, table.Rows[i].Cells[j].Style);
            }
        }

        public void BestFit() => table.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells);
        public void BeginUpdate() => building++;
        /// <summary>
        /// Every EndUpdate rebuilds the table at once, even one still nested inside another
        /// BeginUpdate. The counter only holds back refreshes started by ListChanged. DevExpress,
        /// by contrast, redraws only when the outermost EndUpdate is reached, and a RefreshData or
        /// DataSource change in between still rebuilds here.
        /// </summary>
        public void EndUpdate() { if (building > 0) building--; RefreshData(); }
        public void BeginInit() { }
        public void EndInit() => RefreshData();
        public void ShowPrintPreview() => new DevExpress.XtraPrinting.PrintableComponentLink(new DevExpress.XtraPrinting.PrintingSystem()) { Component = this }.ShowPreview();

        public void ExportToXls(string filePath) { GetShownData(out var h, out var r, false); DevExpress.XtraExport.GridExporter.Write(filePath, h, r, false); }
        /// <summary>
        /// The export options argument is ignored, so this call exports exactly as the overload
        /// without options does. DevExpress applies the given options to the exported file.
        /// </summary>
        public void ExportToXls(string filePath, object options) => ExportToXls(filePath);
        public void ExportToXlsx(string filePath) { GetShownData(out var h, out var r, false); DevExpress.XtraExport.GridExporter.Write(filePath, h, r, true); }
        /// <summary>
        /// As with the Xls overload, the options argument is ignored here.
        /// </summary>
        public void ExportToXlsx(string filePath, object options) => ExportToXlsx(filePath);
        public void ExportToText(string filePath) { GetShownData(out var h, out var r, true); DevExpress.XtraExport.GridExporter.WriteText(filePath, h, r); }

        /// <summary>Saves each field's place (area, index, visibility, width, summary, sort) as XML.</summary>
        public void SaveLayoutToXml(string xmlFile)
        {
            new XElement("PivotLayout", Fields.Select(f => new XElement("Field",
                new XAttribute("name", f.Name), new XAttribute("field", f.FieldName), new XAttribute("area", f.Area),
                new XAttribute("areaIndex", f.AreaIndex), new XAttribute("visible", f.Visible), new XAttribute("width", f.Width),
                new XAttribute("summary", f.SummaryName), new XAttribute("sortOrder", f.SortOrder)))).Save(xmlFile);
        }

        /// <summary>
        /// Fields are matched by Name, or else by FieldName. An element with no matching field is
        /// skipped, and any field absent from the file keeps its current settings. A summary name
        /// that is not a defined summary type leaves SummaryType unchanged.
        /// </summary>
        public void RestoreLayoutFromXml(string xmlFile)
        {
            foreach (var e in XElement.Load(xmlFile).Elements("Field"))
            {
                var f = Fields.FirstOrDefault(x => x.Name == (string)e.Attribute("name") && x.Name.Length > 0)
                    ?? Fields.FirstOrDefault(x => x.FieldName == (string)e.Attribute("field"));
                if (f == null) continue;
                f.Area = (PivotArea)Enum.Parse(typeof(PivotArea), (string)e.Attribute("area"));
                f.AreaIndex = (int)e.Attribute("areaIndex");
                f.Visible = (bool)e.Attribute("visible");
                f.Width = (int)e.Attribute("width");
                f.SortOrder = (PivotSortOrder)Enum.Parse(typeof(PivotSortOrder), (string)e.Attribute("sortOrder"));
                string s = (string)e.Attribute("summary");
                if (Enum.IsDefined(typeof(PivotSummaryType), s)) f.SummaryType = (PivotSummaryType)Enum.Parse(typeof(PivotSummaryType), s);
            }
            RefreshData();
        }
    }
}
