// Stand-in for the DevExpress grid base views (DevExpress.XtraGrid.Views.Base): a view answers for the rows of
// its GridControl's DataSource by row handle (the position of a row among the rows shown, after the view's
// filter and sort); only the members the callers of 006 use.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Globalization;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Data;
using DevExpress.Utils;
using DevExpress.XtraGrid.Columns;

namespace DevExpress.XtraGrid.Views.Base
{
    public abstract class BaseView : Component, ISupportInitialize
    {
        GridControl gridControl;

        public string Name { get; set; } = "";
        public object Tag { get; set; }
        public string ViewCaption { get; set; } = "";
        public DevExpress.XtraEditors.Controls.BorderStyles BorderStyle { get; set; }
        public string PaintStyleName { get; set; } = "";

        public GridControl GridControl
        {
            get => gridControl;
            set
            {
                if (gridControl == value) return;
                gridControl = value;
                value?.AttachView(this);
            }
        }

        public virtual bool IsFocusedView => gridControl != null && gridControl.FocusedView == this;
        public object DataSource => gridControl?.DataSource;

        public event EventHandler Click;
        public event EventHandler DoubleClick;
        public event KeyEventHandler KeyDown;
        public event KeyPressEventHandler KeyPress;

        internal void RaiseClick(EventArgs e) => Click?.Invoke(this, e);
        internal void RaiseDoubleClick(EventArgs e) => DoubleClick?.Invoke(this, e);
        internal void RaiseKeyDown(KeyEventArgs e) => KeyDown?.Invoke(this, e);
        internal void RaiseKeyPress(KeyPressEventArgs e) => KeyPress?.Invoke(this, e);

        public virtual void RefreshData() { }
        public virtual void LayoutChanged() { }
        public void Focus() { gridControl?.Focus(); }
        public void BeginInit() { }
        public void EndInit() { }
        public virtual void BeginUpdate() { }
        public virtual void EndUpdate() { }
        internal virtual void DataSourceChanged() { }
    }

    public class FocusedRowChangedEventArgs : EventArgs
    {
        public FocusedRowChangedEventArgs(int prevFocusedRowHandle, int focusedRowHandle)
        {
            PrevFocusedRowHandle = prevFocusedRowHandle; FocusedRowHandle = focusedRowHandle;
        }
        public int PrevFocusedRowHandle { get; }
        public int FocusedRowHandle { get; }
    }

    public class CellValueChangedEventArgs : EventArgs
    {
        public CellValueChangedEventArgs(int rowHandle, GridColumn column, object value)
        {
            RowHandle = rowHandle; Column = column; Value = value;
        }
        public int RowHandle { get; }
        public GridColumn Column { get; }
        public object Value { get; }
    }

    public class RowObjectEventArgs : EventArgs
    {
        public RowObjectEventArgs(int rowHandle, object row) { RowHandle = rowHandle; Row = row; }
        public int RowHandle { get; }
        public object Row { get; }
    }

    public class InvalidRowExceptionEventArgs : EventArgs
    {
        public InvalidRowExceptionEventArgs(int rowHandle, object row, Exception exception)
        {
            RowHandle = rowHandle; Row = row; Exception = exception; ErrorText = exception?.Message ?? "";
        }
        public int RowHandle { get; }
        public object Row { get; }
        public Exception Exception { get; }
        public string ErrorText { get; set; }
        public string WindowCaption { get; set; } = "";
        public DevExpress.XtraEditors.Controls.ExceptionMode ExceptionMode { get; set; }
    }

    public class ValidateRowEventArgs : RowObjectEventArgs
    {
        public ValidateRowEventArgs(int rowHandle, object row) : base(rowHandle, row) { }
        public bool Valid { get; set; } = true;
        public string ErrorText { get; set; } = "";
    }

    public class ColumnViewOptionsBehavior
    {
        public bool Editable { get; set; } = true;
        public bool ReadOnly { get; set; }
        public bool AllowIncrementalSearch { get; set; }
        public bool AutoExpandAllGroups { get; set; }
        public bool AutoHorzWidth { get; set; }
        public bool FieldAutoHeight { get; set; }
        public DefaultBoolean AllowAddRows { get; set; } = DefaultBoolean.Default;
        public DefaultBoolean AllowDeleteRows { get; set; } = DefaultBoolean.Default;
        public CacheRowValuesMode CacheValuesOnRowUpdating { get; set; }
        public EditorShowMode EditorShowMode { get; set; }
    }

    /// <summary>A view of columns over the rows of the grid's data source.</summary>
    public abstract class ColumnView : BaseView
    {
        IList list;
        IBindingList boundList;
        PropertyDescriptorCollection properties;
        readonly List<int> handles = new List<int>();   // row handle -> position in list
        readonly HashSet<int> selected = new HashSet<int>();
        readonly Dictionary<string, HashSet<int>> expressionRows = new Dictionary<string, HashSet<int>>();
        readonly Dictionary<object, Dictionary<string, object>> unbound = new Dictionary<object, Dictionary<string, object>>();
        int focusedRowHandle = GridControl.InvalidRowHandle;
        object pendingNew;
        string activeFilterString = "";
        bool activeFilterEnabled = true;
        int lockRefresh;
        GridColumn focusedColumn;

        protected ColumnView()
        {
            Columns = new GridColumnCollection(this);
            SortInfo = new GridColumnSortInfoCollection(this);
        }

        public GridColumnCollection Columns { get; }
        public GridColumnSortInfoCollection SortInfo { get; }
        public StyleFormatConditionCollection FormatConditions { get; } = new StyleFormatConditionCollection();
        public GridFormatRuleCollection FormatRules { get; } = new GridFormatRuleCollection();
        public ScrollVisibility HorzScrollVisibility { get; set; } = ScrollVisibility.Auto;
        public ScrollVisibility VertScrollVisibility { get; set; } = ScrollVisibility.Auto;
        public ShowButtonModeEnum ShowButtonMode { get; set; }

        public event EventHandler<FocusedRowChangedEventArgs> FocusedRowChanged;
        public event EventHandler<CellValueChangedEventArgs> CellValueChanged;
        public event EventHandler<CellValueChangedEventArgs> CellValueChanging;
        public event EventHandler<RowObjectEventArgs> RowUpdated;
        public event CancelEventHandler ShowingEditor;
        public event EventHandler<InvalidRowExceptionEventArgs> InvalidRowException;
        public event EventHandler<ValidateRowEventArgs> ValidateRow;
        public event EventHandler<DevExpress.Data.SelectionChangedEventArgs> SelectionChanged;
        public event EventHandler<DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs> ValidatingEditor;
        public event EventHandler ColumnFilterChanged;

        // ---- data ----

        internal override void DataSourceChanged()
        {
            if (boundList != null) boundList.ListChanged -= OnListChanged;
            list = ResolveList(GridControl?.DataSource, GridControl?.DataMember);
            boundList = list as IBindingList;
            if (boundList != null) boundList.ListChanged += OnListChanged;
            properties = list is ITypedList tl ? tl.GetItemProperties(null) : ListBindingHelper.GetListItemProperties(list ?? new object[0]);
            unbound.Clear();
            selected.Clear();
            pendingNew = null;
            rowEdited = false;
            if (Columns.Count == 0 && properties != null && list != null) PopulateColumns();
            int prev = focusedRowHandle;
            Rebuild();
            focusedRowHandle = handles.Count > 0 ? 0 : GridControl.InvalidRowHandle;
            if (focusedRowHandle >= 0) selected.Add(focusedRowHandle);
            GridControl?.Display.Reload(this);
            if (prev != focusedRowHandle) OnFocusedRowChanged(prev);
        }

        static IList ResolveList(object dataSource, string dataMember)
        {
            if (dataSource == null) return null;
            if (dataSource is DataSet ds && string.IsNullOrEmpty(dataMember))
                return ds.Tables.Count > 0 ? ds.Tables[0].DefaultView : null;
            return ListBindingHelper.GetList(dataSource, dataMember ?? "") as IList;
        }

        public void PopulateColumns()
        {
            if (properties == null) return;
            Columns.Clear();
            foreach (PropertyDescriptor p in properties)
            {
                if (typeof(IList).IsAssignableFrom(p.PropertyType) && p.PropertyType != typeof(byte[])) continue;
                Columns.AddVisible(p.Name);
            }
        }

        void OnListChanged(object sender, ListChangedEventArgs e)
        {
            if (lockRefresh > 0) return;
            // A list filled on a worker thread: the grid is rebuilt on its own thread, as the pivot grid does.
            if (GridControl != null && GridControl.InvokeRequired) { GridControl.BeginInvoke((Action<object, ListChangedEventArgs>)OnListChanged, sender, e); return; }
            if (e.ListChangedType == ListChangedType.PropertyDescriptorAdded || e.ListChangedType == ListChangedType.PropertyDescriptorDeleted
                || e.ListChangedType == ListChangedType.PropertyDescriptorChanged)
                properties = list is ITypedList tl ? tl.GetItemProperties(null) : ListBindingHelper.GetListItemProperties(list);
            RefreshData();
        }

        /// <summary>Rebuilds the row handles from the data source: the view's filter, then its sort.</summary>
        void Rebuild()
        {
            handles.Clear();
            expressionRows.Clear();
            if (list == null) return;
            IEnumerable<int> rows = Enumerable.Range(0, list.Count);
            string filter = CombinedFilter();
            if (filter.Length > 0)
            {
                var pass = FilterRows(filter);
                // The filter runs as DataTable.Select syntax, and ToRowFilter only rewrites == and
                // != first. A criteria function that this syntax lacks, such as Contains([Name],
                // 'x'), makes FilterRows return null, so every row is kept here. The real grid
                // reads its full criteria language.
                if (pass != null) rows = rows.Where(pass.Contains);
            }
            var sortCols = Columns.Where(c => c.GroupIndex >= 0).OrderBy(c => c.GroupIndex)
                .Concat(Columns.Where(c => c.GroupIndex < 0 && c.SortOrder.ToString() != "None").OrderBy(c => c.SortIndex)).ToList();
            var ordered = rows.ToList();
            if (sortCols.Count > 0)
            {
                ordered.Sort((a, b) =>
                {
                    foreach (var c in sortCols)
                    {
                        int r = StyleFormatCondition.Compare(GetListValue(a, c.FieldName), GetListValue(b, c.FieldName));
                        if (c.SortOrder.ToString() == "Descending") r = -r;
                        if (r != 0) return r;
                    }
                    return a.CompareTo(b);
                });
            }
            handles.AddRange(ordered);
        }

        string CombinedFilter()
        {
            var parts = new List<string>();
            if (activeFilterEnabled && !string.IsNullOrWhiteSpace(activeFilterString)) parts.Add(activeFilterString);
            foreach (var c in Columns)
                if (!string.IsNullOrWhiteSpace(c.FilterInfo.FilterString)) parts.Add(c.FilterInfo.FilterString);
            return parts.Count == 0 ? "" : "(" + string.Join(") AND (", parts) + ")";
        }

        /// <summary>Positions of the list rows that meet a filter in DataView syntax, or null when it can't be read.</summary>
        HashSet<int> FilterRows(string filter)
        {
            var table = new DataTable();
            table.Locale = CultureInfo.InvariantCulture;
            if (properties != null)
                foreach (PropertyDescriptor p in properties)
                {
                    if (table.Columns.Contains(p.Name)) continue;
                    Type t = Nullable.GetUnderlyingType(p.PropertyType) ?? p.PropertyType;
                    if (t.IsEnum) t = typeof(string);
                    table.Columns.Add(p.Name, t == typeof(object) || !(t.IsPrimitive || t == typeof(string) || t == typeof(decimal) || t == typeof(DateTime) || t == typeof(Guid)) ? typeof(string) : t);
                }
            foreach (var c in Columns)
                if (c.IsUnbound && c.FieldName.Length > 0 && !table.Columns.Contains(c.FieldName)) table.Columns.Add(c.FieldName, typeof(object));
            var pos = table.Columns.Add("\u0001pos", typeof(int));
            for (int i = 0; i < list.Count; i++)
            {
                var row = table.NewRow();
                foreach (DataColumn dc in table.Columns)
                {
                    if (dc == pos) continue;
                    object v = GetListValue(i, dc.ColumnName);
                    row[dc] = v == null ? DBNull.Value : (dc.DataType == typeof(string) && !(v is string) && !(v is DBNull) ? Convert.ToString(v) : v);
                }
                row[pos] = i;
                table.Rows.Add(row);
            }
            try { return new HashSet<int>(table.Select(ToRowFilter(filter)).Select(r => (int)r[pos])); }
            catch (Exception e) when (e is EvaluateException || e is SyntaxErrorException || e is ArgumentException) { return null; }
        }

        object RowKey(object row) => row is DataRowView drv ? drv.Row : row;

        internal object GetListValue(int index, string fieldName)
        {
            if (list == null || index < 0 || index >= list.Count || string.IsNullOrEmpty(fieldName)) return null;
            object row = list[index];
            if (row is DataRowView drv)
            {
                if (drv.Row.Table.Columns.Contains(fieldName))
                    return drv.Row.RowState == DataRowState.Deleted ? null : drv[fieldName];
            }
            else
            {
                var p = properties?.Find(fieldName, true);
                if (p != null) return p.GetValue(row);
            }
            return row != null && unbound.TryGetValue(RowKey(row), out var vals) && vals.TryGetValue(fieldName, out var v) ? v : null;
        }

        void SetListValue(int index, string fieldName, object value)
        {
            object row = list[index];
            if (row is DataRowView drv && drv.Row.Table.Columns.Contains(fieldName))
            {
                var col = drv.Row.Table.Columns[fieldName];
                drv[fieldName] = ConvertTo(value, col.DataType) ?? DBNull.Value;
                return;
            }
            var p = row is DataRowView ? null : properties?.Find(fieldName, true);
            if (p != null && !p.IsReadOnly) { var v = ConvertTo(value, p.PropertyType); p.SetValue(row, v is DBNull ? null : v); return; }
            var key = RowKey(row);
            if (!unbound.TryGetValue(key, out var vals)) unbound[key] = vals = new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase);
            vals[fieldName] = value;
        }

        static object ConvertTo(object value, Type type)
        {
            if (value == null || value is DBNull) return type.IsValueType && Nullable.GetUnderlyingType(type) == null && type != typeof(object) ? (object)DBNull.Value : null;
            Type t = Nullable.GetUnderlyingType(type) ?? type;
            if (t == typeof(object) || t.IsInstanceOfType(value)) return value;
            if (value is string s && s.Length == 0 && t != typeof(string)) return null;
            try { return t.IsEnum ? Enum.Parse(t, value.ToString()) : Convert.ChangeType(value, t, CultureInfo.CurrentCulture); }
            catch (Exception e) when (e is FormatException || e is InvalidCastException || e is OverflowException) { return value; }
        }

        Type FieldType(string fieldName)
        {
            if (list is DataView dv && dv.Table.Columns.Contains(fieldName)) return dv.Table.Columns[fieldName].DataType;
            return properties?.Find(fieldName, true)?.PropertyType;
        }
        internal Type GetColumnType(GridColumn c) => FieldType(c.FieldName) ?? typeof(object);

        int IndexOf(int rowHandle)
        {
            if (rowHandle == GridControl.NewItemRowHandle && pendingNew != null) return list.IndexOf(pendingNew);
            return rowHandle >= 0 && rowHandle < handles.Count && handles[rowHandle] < list.Count ? handles[rowHandle] : -1;
        }

        public override void RefreshData()
        {
            if (lockRefresh > 0) return;
            object focusedRow = GetRow(focusedRowHandle);
            int prev = focusedRowHandle;
            Rebuild();
            int h = focusedRow == null ? -1 : GetRowHandle(list.IndexOf(focusedRow));
            if (h < 0) h = Math.Min(Math.Max(prev, 0), handles.Count - 1);
            focusedRowHandle = h >= 0 ? h : GridControl.InvalidRowHandle;
            selected.RemoveWhere(x => x >= handles.Count);
            GridControl?.Display.Reload(this);
            if (prev != focusedRowHandle) OnFocusedRowChanged(prev);
        }

        public override void LayoutChanged() => GridControl?.Display.Reload(this);

        // ---- rows by handle ----

        public int RowCount => handles.Count;
        /// <summary>
        /// Equal to RowCount in this stub, since it has no group rows; in the real grid RowCount
        /// also counts group rows, while DataRowCount counts data rows only.
        /// </summary>
        public int DataRowCount => handles.Count;
        public bool IsValidRowHandle(int rowHandle) => IndexOf(rowHandle) >= 0;
        public bool IsDataRow(int rowHandle) => IsValidRowHandle(rowHandle);
        public bool IsNewItemRow(int rowHandle) => rowHandle == GridControl.NewItemRowHandle;
        /// <summary>
        /// Always false, and the sort in Rebuild orders grouped columns without inserting group
        /// rows, so every handle here is a data row; in the real grid, grouping adds group rows
        /// with negative handles, for which IsGroupRow is true and GetVisibleIndex differs from the
        /// handle.
        /// </summary>
        public bool IsGroupRow(int rowHandle) => false;
        public int GetDataSourceRowIndex(int rowHandle) => IndexOf(rowHandle);
        public int GetRowHandle(int dataSourceIndex) => dataSourceIndex < 0 ? GridControl.InvalidRowHandle : handles.IndexOf(dataSourceIndex) is int h && h >= 0 ? h : GridControl.InvalidRowHandle;
        public int GetVisibleIndex(int rowHandle) => rowHandle;
        public int LocateByValue(int startRowHandle, GridColumn column, object val)
        {
            for (int h = Math.Max(startRowHandle, 0); h < handles.Count; h++)
                if (Equals(Convert.ToString(GetRowCellValue(h, column)), Convert.ToString(val))) return h;
            return GridControl.InvalidRowHandle;
        }
        public int GetVisibleRowHandle(int visibleIndex) => visibleIndex >= 0 && visibleIndex < handles.Count ? visibleIndex : GridControl.InvalidRowHandle;

        public object GetRow(int rowHandle) { int i = IndexOf(rowHandle); return i < 0 ? null : list[i]; }
        public DataRow GetDataRow(int rowHandle) => (GetRow(rowHandle) as DataRowView)?.Row;
        public object GetFocusedRow() => GetRow(focusedRowHandle);
        public DataRow GetFocusedDataRow() => GetDataRow(focusedRowHandle);

        public object GetRowCellValue(int rowHandle, string fieldName) => GetListValue(IndexOf(rowHandle), fieldName);
        public object GetRowCellValue(int rowHandle, GridColumn column) => column == null ? null : GetRowCellValue(rowHandle, column.FieldName);
        public object GetFocusedRowCellValue(string fieldName) => GetRowCellValue(focusedRowHandle, fieldName);
        public object GetFocusedRowCellValue(GridColumn column) => GetRowCellValue(focusedRowHandle, column);
        public object GetFocusedValue() => GetFocusedRowCellValue(FocusedColumn);
        public object FocusedValue => GetFocusedValue();

        public string GetRowCellDisplayText(int rowHandle, string fieldName) =>
            GetRowCellDisplayText(rowHandle, Columns.ColumnByFieldName(fieldName) ?? new GridColumn { FieldName = fieldName });
        public string GetRowCellDisplayText(int rowHandle, GridColumn column) => FormatValue(column, GetRowCellValue(rowHandle, column));
        public string GetFocusedRowCellDisplayText(string fieldName) => GetRowCellDisplayText(focusedRowHandle, fieldName);
        public string GetFocusedRowCellDisplayText(GridColumn column) => GetRowCellDisplayText(focusedRowHandle, column);
        public string GetFocusedDisplayText() => GetFocusedRowCellDisplayText(FocusedColumn);

        /// <summary>A cell's text: the column's DisplayFormat, else its editor's (a lookup shows its display member).</summary>
        internal static string FormatValue(GridColumn column, object value)
        {
            if (column == null) return value == null || value is DBNull ? "" : Convert.ToString(value, CultureInfo.CurrentCulture);
            if (column.DisplayFormat.FormatType.ToString() == "None" && column.ColumnEdit != null) return column.ColumnEdit.GetDisplayText(value);
            return column.DisplayFormat.GetDisplayText(value);
        }

        public void SetRowCellValue(int rowHandle, string fieldName, object value)
        {
            int i = IndexOf(rowHandle);
            if (i < 0) return;
            var column = Columns.ColumnByFieldName(fieldName) ?? new GridColumn { FieldName = fieldName };
            lockRefresh++;
            try { SetListValue(i, fieldName, value); }
            finally { lockRefresh--; }
            expressionRows.Clear();
            GridControl?.Display.InvalidateRow(rowHandle);
            CellValueChanged?.Invoke(this, new CellValueChangedEventArgs(rowHandle, column, value));
        }
        public void SetRowCellValue(int rowHandle, GridColumn column, object value) { if (column != null) SetRowCellValue(rowHandle, column.FieldName, value); }
        public void SetFocusedRowCellValue(string fieldName, object value) => SetRowCellValue(focusedRowHandle, fieldName, value);
        public void SetFocusedRowCellValue(GridColumn column, object value) => SetRowCellValue(focusedRowHandle, column, value);
        public void SetFocusedValue(object value) => SetFocusedRowCellValue(FocusedColumn, value);

        /// <summary>The user edited a cell: CellValueChanging, the value goes to the row, CellValueChanged.</summary>
        internal void EditCell(int rowHandle, GridColumn column, object value)
        {
            // A CellValueChanging handler that posts the row (UpdateCurrentRow) closes this same edit: it is not edited twice.
            if (editing) return;
            editing = true;
            try { EditCellOnce(rowHandle, column, value); }
            finally { editing = false; }
        }
        bool editing;

        void EditCellOnce(int rowHandle, GridColumn column, object value)
        {
            var ve = new DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs(value);
            ValidatingEditor?.Invoke(this, ve);
            if (!ve.Valid) { GridControl?.Display.ShowError(rowHandle, ve.ErrorText); return; }
            GridControl?.Display.ShowError(rowHandle, "");
            value = ve.Value;
            CellValueChanging?.Invoke(this, new CellValueChangedEventArgs(rowHandle, column, value));
            try { SetRowCellValue(rowHandle, column, value); rowEdited = true; }
            catch (Exception e) when (e is ArgumentException || e is FormatException || e is InvalidCastException || e is DataException)
            {
                GridControl?.Display.ShowError(rowHandle, e.Message);
            }
        }

        bool rowEdited;

        /// <summary>The user left the edited row (another row, or a control outside the grid): it is posted, as UpdateCurrentRow.</summary>
        internal void CommitRow()
        {
            CloseEditor();
            if (pendingNew != null || rowEdited) UpdateCurrentRow();
        }

        internal bool CanEdit(GridColumn c)
        {
            if (!OptionsBehaviorBase.Editable || OptionsBehaviorBase.ReadOnly || !c.OptionsColumn.AllowEdit || c.OptionsColumn.ReadOnly) return false;
            var e = new CancelEventArgs();
            ShowingEditor?.Invoke(this, e);
            return !e.Cancel;
        }

        internal abstract ColumnViewOptionsBehavior OptionsBehaviorBase { get; }

        // ---- focus and selection ----

        public int FocusedRowHandle
        {
            get => focusedRowHandle;
            set
            {
                if (value >= handles.Count) value = handles.Count - 1;
                if (value < 0 && value != GridControl.NewItemRowHandle) value = handles.Count > 0 && value != GridControl.InvalidRowHandle ? 0 : GridControl.InvalidRowHandle;
                if (value == focusedRowHandle) return;
                int prev = focusedRowHandle;
                focusedRowHandle = value;
                if (!OptionsSelectionMultiSelect) { selected.Clear(); if (value >= 0) selected.Add(value); }
                GridControl?.Display.FocusRow(this, value);
                OnFocusedRowChanged(prev);
            }
        }

        /// <summary>True when a GridView shows its new-item row: NewItemRowPosition set, the view editable, the list open to new rows.</summary>
        internal bool ShowsNewItemRow =>
            this is DevExpress.XtraGrid.Views.Grid.GridView gv && gv.OptionsView.NewItemRowPosition != DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.None
            && list != null && OptionsBehaviorBase.Editable && !OptionsBehaviorBase.ReadOnly && OptionsBehaviorBase.AllowAddRows != DefaultBoolean.False
            && (boundList?.AllowNew ?? !(list.IsFixedSize || list.IsReadOnly));

        internal void SetFocusFromDisplay(int rowHandle)
        {
            if (rowHandle >= handles.Count) rowHandle = GridControl.NewItemRowHandle;
            if (rowHandle == focusedRowHandle) return;
            if (pendingNew != null || rowEdited) { GridControl?.Display.CommitLater(this, rowHandle); return; }
            int prev = focusedRowHandle;
            focusedRowHandle = rowHandle;
            OnFocusedRowChanged(prev);
        }

        /// <summary>The user put the table's current cell in a column.</summary>
        internal void SetFocusedColumnFromDisplay(GridColumn c) => focusedColumn = c;

        void OnFocusedRowChanged(int prev) => FocusedRowChanged?.Invoke(this, new FocusedRowChangedEventArgs(prev, focusedRowHandle));

        public GridColumn FocusedColumn
        {
            get => focusedColumn ?? VisibleColumns.FirstOrDefault();
            set { focusedColumn = value; GridControl?.Display.FocusRow(this, focusedRowHandle); }
        }

        public void MoveFirst() => FocusedRowHandle = 0;
        public void MoveLast() => FocusedRowHandle = handles.Count - 1;
        public void MoveNext() { if (focusedRowHandle + 1 < handles.Count) FocusedRowHandle = focusedRowHandle + 1; }
        public void MovePrev() { if (focusedRowHandle > 0) FocusedRowHandle = focusedRowHandle - 1; }

        internal abstract bool OptionsSelectionMultiSelect { get; }

        public int[] GetSelectedRows()
        {
            if (!OptionsSelectionMultiSelect) return focusedRowHandle >= 0 ? new[] { focusedRowHandle } : new int[0];
            return selected.Where(h => h < handles.Count).OrderBy(h => h).ToArray();
        }
        public int SelectedRowsCount => GetSelectedRows().Length;
        public bool IsRowSelected(int rowHandle) => GetSelectedRows().Contains(rowHandle);

        public void SelectRow(int rowHandle)
        {
            if (!IsValidRowHandle(rowHandle) || selected.Contains(rowHandle)) return;
            if (!OptionsSelectionMultiSelect) selected.Clear();
            selected.Add(rowHandle);
            SelectionDone(rowHandle);
        }
        public void UnselectRow(int rowHandle) { if (selected.Remove(rowHandle)) SelectionDone(rowHandle); }
        public void SelectAll() { for (int h = 0; h < handles.Count; h++) selected.Add(h); SelectionDone(GridControl.InvalidRowHandle); }
        public void ClearSelection() { selected.Clear(); SelectionDone(GridControl.InvalidRowHandle); }
        public void SelectRange(int startRowHandle, int endRowHandle)
        {
            for (int h = Math.Min(startRowHandle, endRowHandle); h <= Math.Max(startRowHandle, endRowHandle); h++)
                if (IsValidRowHandle(h)) selected.Add(h);
            SelectionDone(GridControl.InvalidRowHandle);
        }

        void SelectionDone(int rowHandle)
        {
            GridControl?.Display.ShowSelection(this, selected);
            RaiseSelectionChanged(rowHandle);
        }

        internal void SetSelectionFromDisplay(IEnumerable<int> rowHandles)
        {
            var now = new HashSet<int>(rowHandles);
            if (now.SetEquals(selected)) return;
            selected.Clear();
            selected.UnionWith(now);
            RaiseSelectionChanged(GridControl.InvalidRowHandle);
        }

        void RaiseSelectionChanged(int rowHandle)
        {
            SelectionChanged?.Invoke(this, new DevExpress.Data.SelectionChangedEventArgs(
                rowHandle == GridControl.InvalidRowHandle ? CollectionChangeAction.Refresh : CollectionChangeAction.Add, rowHandle));
        }

        // ---- adding, deleting, posting ----

        public event EventHandler<DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs> InitNewRow;

        /// <summary>Adds a new row to the data source and focuses it; UpdateCurrentRow commits it.</summary>
        public void AddNewRow()
        {
            if (list == null) return;
            UpdateCurrentRow();
            lockRefresh++;
            try
            {
                if (boundList != null && boundList.AllowNew) pendingNew = boundList.AddNew();
                else
                {
                    Type t = ListBindingHelper.GetListItemType(list);
                    pendingNew = Activator.CreateInstance(t);
                    list.Add(pendingNew);
                }
            }
            finally { lockRefresh--; }
            Rebuild();
            handles.Remove(list.IndexOf(pendingNew));
            handles.Add(list.IndexOf(pendingNew));
            GridControl?.Display.Reload(this);
            int prev = focusedRowHandle;
            focusedRowHandle = handles.Count - 1;
            GridControl?.Display.FocusRow(this, focusedRowHandle);
            InitNewRow?.Invoke(this, new DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs(focusedRowHandle));
            OnFocusedRowChanged(prev);
        }

        /// <summary>Ends the editing of the focused row and commits it (a new row joins its table).</summary>
        public bool UpdateCurrentRow()
        {
            CloseEditor();
            object row = pendingNew ?? GetRow(focusedRowHandle);
            if (row == null) return true;
            var v = new ValidateRowEventArgs(focusedRowHandle, row);
            ValidateRow?.Invoke(this, v);
            if (!v.Valid)
            {
                var ie = new InvalidRowExceptionEventArgs(focusedRowHandle, row, new Exception(v.ErrorText));
                InvalidRowException?.Invoke(this, ie);
                return false;
            }
            try
            {
                lockRefresh++;
                if (row is IEditableObject eo) eo.EndEdit();
                if (pendingNew != null && boundList is ICancelAddNew can) can.EndNew(list.IndexOf(pendingNew));
            }
            catch (Exception ex) when (ex is DataException || ex is ArgumentException || ex is InvalidOperationException)
            {
                var ie = new InvalidRowExceptionEventArgs(focusedRowHandle, row, ex);
                if (InvalidRowException != null) InvalidRowException(this, ie);
                else MessageBox.Show(ie.ErrorText, "", MessageBoxButtons.OK, MessageBoxIcon.Error);
                return false;
            }
            finally { lockRefresh--; }
            bool wasNew = pendingNew != null;
            pendingNew = null;
            rowEdited = false;
            RefreshData();
            int h = GetRowHandle(list?.IndexOf(row) ?? -1);
            RowUpdated?.Invoke(this, new RowObjectEventArgs(h, row));
            if (wasNew && h >= 0) FocusedRowHandle = h;
            return true;
        }

        public void CancelUpdateCurrentRow()
        {
            if (pendingNew is IEditableObject eo) { lockRefresh++; try { eo.CancelEdit(); } finally { lockRefresh--; } }
            pendingNew = null;
            rowEdited = false;
            RefreshData();
        }

        public void DeleteRow(int rowHandle)
        {
            int i = IndexOf(rowHandle);
            if (i < 0) return;
            if (list[i] == pendingNew) pendingNew = null;
            lockRefresh++;
            try { list.RemoveAt(i); }
            finally { lockRefresh--; }
            selected.Clear();
            RefreshData();
        }

        public void DeleteSelectedRows()
        {
            var rows = GetSelectedRows().Select(GetRow).Where(r => r != null).ToList();
            lockRefresh++;
            try { foreach (var r in rows) { int i = list.IndexOf(r); if (i >= 0) list.RemoveAt(i); } }
            finally { lockRefresh--; }
            selected.Clear();
            RefreshData();
        }

        public void ShowEditor() => GridControl?.Display.BeginEdit(this);
        public void ShowEditor(int rowHandle) { FocusedRowHandle = rowHandle; ShowEditor(); }
        public void CloseEditor() => GridControl?.Display.EndEdit(this);
        public void HideEditor() => GridControl?.Display.EndEdit(this);
        /// <summary>
        /// Always reports true in this stub, even when ValidatingEditor rejects the value; the real
        /// PostEditor returns false when the editor's value is not posted.
        /// </summary>
        public bool PostEditor() { GridControl?.Display.PostEdit(this); return true; }
        /// <summary>
        /// Empty in this stub: it does not set rowEdited, so CommitRow does not post the row
        /// because of this call. In the real grid it marks the focused row as modified, so the row
        /// is validated and posted.
        /// </summary>
        public void SetFocusedRowModified() { }
        public void InvalidateRow(int rowHandle) => GridControl?.Display.InvalidateRow(rowHandle);
        public void RefreshRow(int rowHandle) => GridControl?.Display.InvalidateRow(rowHandle);

        // ---- filter and sort ----

        public string ActiveFilterString
        {
            get => activeFilterString;
            set { activeFilterString = value ?? ""; RefreshData(); ColumnFilterChanged?.Invoke(this, EventArgs.Empty); }
        }
        public bool ActiveFilterEnabled { get => activeFilterEnabled; set { activeFilterEnabled = value; RefreshData(); } }
        public void ClearColumnsFilter()
        {
            lockRefresh++;
            try { foreach (var c in Columns) c.FilterInfo = null; activeFilterString = ""; }
            finally { lockRefresh--; }
            RefreshData();
        }
        public void ClearSorting()
        {
            lockRefresh++;
            try { foreach (var c in Columns) c.SortOrder = ColumnSortOrder.None; }
            finally { lockRefresh--; }
            RefreshData();
        }
        public void BeginSort() => lockRefresh++;
        public void EndSort() { if (lockRefresh > 0) lockRefresh--; RefreshData(); }
        public void BeginDataUpdate() => lockRefresh++;
        public void EndDataUpdate() { if (lockRefresh > 0) lockRefresh--; RefreshData(); }
        public override void BeginUpdate() => lockRefresh++;
        public override void EndUpdate() { if (lockRefresh > 0) lockRefresh--; RefreshData(); }

        internal int NextSortIndex() => Columns.Count == 0 ? 0 : Columns.Max(c => c.SortIndex) + 1;
        internal int NextVisibleIndex() => Columns.Count == 0 ? 0 : Columns.Max(c => c.VisibleIndex) + 1;

        /// <summary>The visible columns in the order shown.</summary>
        public virtual GridColumnReadOnlyCollection VisibleColumns =>
            new GridColumnReadOnlyCollection(Columns.Where(c => c.Visible).OrderBy(c => c.VisibleIndex).ThenBy(c => Columns.IndexOf(c)));

        // ---- appearance of cells (format conditions) ----

        internal virtual void StyleCell(int rowHandle, GridColumn column, DataGridViewCellStyle style)
        {
            Apply(column.AppearanceCell, style);
            foreach (var fc in FormatConditions)
            {
                if (!fc.ApplyToRow && fc.Column != column) continue;
                bool hit = fc.Condition == FormatConditionEnum.Expression ? RowMeets(fc.Expression, rowHandle)
                    : fc.Column != null && fc.Matches(GetRowCellValue(rowHandle, fc.Column));
                if (hit) Apply(fc.Appearance, style);
            }
            foreach (var rule in FormatRules)
            {
                if (!rule.Enabled || (!rule.ApplyToRow && (rule.ColumnApplyTo ?? rule.Column) != column)) continue;
                bool hit = false;
                if (rule.Rule is DevExpress.XtraEditors.FormatConditionRuleExpression re) hit = RowMeets(re.Expression, rowHandle);
                else if (rule.Rule is DevExpress.XtraEditors.FormatConditionRuleValue rv)
                    hit = rv.Condition.ToString() == "Expression" ? RowMeets(rv.Expression, rowHandle)
                        : rule.Column != null && rv.IsFit(GetRowCellValue(rowHandle, rule.Column));
                if (hit) Apply(((DevExpress.XtraEditors.FormatConditionRuleBase)rule.Rule).Appearance, style);
            }
        }

        /// <summary>True when the row meets a criteria expression ([a] = 'x', ==, And, In ...); results are kept until the data changes.</summary>
        internal bool RowMeets(string expression, int rowHandle)
        {
            if (string.IsNullOrWhiteSpace(expression) || list == null) return false;
            if (!expressionRows.TryGetValue(expression, out var set))
                expressionRows[expression] = set = FilterRows(expression) ?? new HashSet<int>();
            return set.Contains(IndexOf(rowHandle));
        }

        /// <summary>The criteria operators that DataView filters spell otherwise (== and !=), outside quoted text.</summary>
        static string ToRowFilter(string criteria)
        {
            var parts = criteria.Split('\'');
            for (int i = 0; i < parts.Length; i += 2) parts[i] = parts[i].Replace("==", "=").Replace("!=", "<>");
            return string.Join("'", parts);
        }

        internal static void Apply(AppearanceObject a, DataGridViewCellStyle style)
        {
            if (a == null) return;
            if (!a.BackColor.IsEmpty) style.BackColor = a.BackColor;
            if (!a.ForeColor.IsEmpty) style.ForeColor = a.ForeColor;
            if (a.Font != null && a.Options.UseFont) style.Font = a.Font;
        }

        // ---- export and layout ----

        /// <summary>Header texts and display texts of the rows shown, for export.</summary>
        internal void GetExportData(out List<string> header, out List<object[]> rows)
        {
            var cols = VisibleColumns;
            header = cols.Select(c => c.Caption).ToList();
            rows = new List<object[]>();
            for (int h = 0; h < RowCount; h++)
            {
                var r = new object[cols.Count];
                for (int j = 0; j < cols.Count; j++)
                {
                    object v = GetRowCellValue(h, cols[j]);
                    r[j] = v is DBNull ? null : v;
                }
                rows.Add(r);
            }
        }

        public void ExportToXls(string filePath) => DevExpress.XtraExport.GridExporter.Write(this, filePath, false);
        /// <summary>
        /// The options argument is ignored and the file is written as by the one-argument overload;
        /// the real export applies the given export options.
        /// </summary>
        public void ExportToXls(string filePath, object options) => ExportToXls(filePath);
        public void ExportToXlsx(string filePath) => DevExpress.XtraExport.GridExporter.Write(this, filePath, true);
        public void ExportToXlsx(string filePath, object options) => ExportToXlsx(filePath);
        public void ExportToText(string filePath) => DevExpress.XtraExport.GridExporter.WriteText(this, filePath);
        public void ExportToCsv(string filePath) => DevExpress.XtraExport.GridExporter.WriteText(this, filePath);

        public void SaveLayoutToXml(string xmlFile) => DevExpress.XtraExport.LayoutStore.Save(this, xmlFile);
        public void RestoreLayoutFromXml(string xmlFile) => DevExpress.XtraExport.LayoutStore.Restore(this, xmlFile);
        public void SaveLayoutToStream(System.IO.Stream stream) => DevExpress.XtraExport.LayoutStore.Save(this, stream);
        public void RestoreLayoutFromStream(System.IO.Stream stream) => DevExpress.XtraExport.LayoutStore.Restore(this, stream);
    }
}
