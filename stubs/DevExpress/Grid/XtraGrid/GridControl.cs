// Stand-in for the DevExpress grid control (DevExpress.XtraGrid): holds a DataSource and shows its rows through
// the main view's visible columns in a DataGridView; only the members the callers of 006 use.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.LookAndFeel;
using DevExpress.Utils;
using DevExpress.XtraEditors.Repository;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraGrid.Views.Base;
using DevExpress.XtraGrid.Views.Grid;

namespace DevExpress.XtraGrid
{
    public class GridControlNavigator
    {
        public Padding Margin { get; set; }
        public DefaultBoolean AllowHtmlTextInToolTip { get; set; }
        public DevExpress.XtraEditors.Controls.BorderStyles ButtonStyle { get; set; }
        public DevExpress.XtraEditors.NavigatorButtonsTextLocation TextLocation { get; set; }
        public ToolTipIconType ToolTipIconType { get; set; }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public bool Visible { get; set; }
        public event EventHandler Click;
        internal void OnClick() => Click?.Invoke(this, EventArgs.Empty);
    }

    public class ViewRepositoryCollection : List<BaseView>
    {
        public void AddRange(BaseView[] views) => base.AddRange(views);
    }

    public class GridControl : DevExpress.XtraEditors.Container.EditorContainer, ISupportInitialize
    {
        public const int InvalidRowHandle = int.MinValue;
        public const int NewItemRowHandle = int.MinValue + 1;
        public const int AutoFilterRowHandle = int.MinValue + 2;

        object dataSource;
        string dataMember = "";
        BaseView mainView;
        internal GridDisplay Display { get; }

        public GridControl()
        {
            Display = new GridDisplay(this);
            Controls.Add(Display.Table);
            Controls.Add(Display.Footer);
            Controls.Add(Display.EditorHost);
            Display.EditorHost.BringToFront();
            Leave += (s, e) => PostEdit();
        }

        public GridControlNavigator EmbeddedNavigator { get; } = new GridControlNavigator();
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
        public ViewRepositoryCollection ViewCollection { get; } = new ViewRepositoryCollection();
        public RepositoryItemCollection RepositoryItems { get; } = new RepositoryItemCollection();
        public GridLevelTree LevelTree { get; } = new GridLevelTree();
        public object MenuManager { get; set; }
        public DefaultBoolean AllowRestoreSelectionAndFocusedRow { get; set; }
        /// <summary>
        /// Stored only: no navigator is ever shown, whereas DevExpress shows the embedded navigator
        /// under the grid when this is true.
        /// </summary>
        public bool UseEmbeddedNavigator { get; set; }
        public bool ShowOnlyPredefinedDetails { get; set; }

        public event EventHandler DataSourceChanged;

        public object DataSource
        {
            get => dataSource;
            set
            {
                dataSource = value;
                (mainView as ColumnView)?.DataSourceChanged();
                DataSourceChanged?.Invoke(this, EventArgs.Empty);
            }
        }

        public string DataMember
        {
            get => dataMember;
            set { dataMember = value ?? ""; (mainView as ColumnView)?.DataSourceChanged(); }
        }

        public BaseView MainView
        {
            get => mainView;
            set
            {
                mainView = value;
                if (value == null) return;
                if (!ViewCollection.Contains(value)) ViewCollection.Add(value);
                if (value.GridControl != this) value.GridControl = this;
                value.DataSourceChanged();
            }
        }

        public BaseView DefaultView => mainView;
        /// <summary>
        /// The setter ignores its value and the getter always returns the main view, unlike
        /// DevExpress, where setting FocusedView moves focus to that view.
        /// </summary>
        public BaseView FocusedView { get => mainView; set { } }
        public BaseView[] Views => ViewCollection.ToArray();

        internal void AttachView(BaseView view)
        {
            if (!ViewCollection.Contains(view)) ViewCollection.Add(view);
            if (mainView == null) MainView = view;
        }

        protected override void PostEdit() => (mainView as ColumnView)?.CommitRow();
        public void RefreshDataSource() => (mainView as ColumnView)?.RefreshData();
        public void BeginUpdate() => mainView?.BeginUpdate();
        public void EndUpdate() => mainView?.EndUpdate();
        /// <summary>
        /// BeginInit, EndInit and ForceInitialize do nothing here; in DevExpress ForceInitialize
        /// makes the grid finish its initialization at once, while in this stub a view binds its
        /// data as soon as MainView, DataSource or DataMember is set.
        /// </summary>
        public void BeginInit() { }
        public void EndInit() { }
        public void ForceInitialize() { }

        public void ExportToXls(string filePath) => (mainView as ColumnView)?.ExportToXls(filePath);
        /// <summary>
        /// The options argument is ignored, unlike DevExpress, where export options shape the file
        /// written.
        /// </summary>
        public void ExportToXls(string filePath, object options) => ExportToXls(filePath);
        public void ExportToXlsx(string filePath) => (mainView as ColumnView)?.ExportToXlsx(filePath);
        /// <summary>
        /// As with Xls, the options are dropped and the plain overload runs.
        /// </summary>
        public void ExportToXlsx(string filePath, object options) => ExportToXlsx(filePath);
        public void ExportToText(string filePath) => (mainView as ColumnView)?.ExportToText(filePath);

        internal void RaiseDoubleClick(EventArgs e) => OnDoubleClick(e);
        internal void RaiseClick(EventArgs e) => OnClick(e);
        internal void RaiseKeyDown(KeyEventArgs e) => OnKeyDown(e);
    }

    /// <summary>The DataGridView that shows the main view's rows (virtual mode: each cell asks the view).</summary>
    internal sealed class GridDisplay
    {
        readonly GridControl grid;
        internal DataGridView Table { get; }
        internal Panel EditorHost { get; } = new Panel { Visible = false };
        /// <summary>
        /// One right-aligned label carries the whole footer text, unlike DevExpress, which draws
        /// each column's summary under that column.
        /// </summary>
        internal Label Footer { get; } = new Label { Dock = DockStyle.Bottom, Height = 20, Visible = false, TextAlign = ContentAlignment.MiddleRight };
        List<GridColumn> columns = new List<GridColumn>();
        ColumnView view;
        int sync;

        internal GridDisplay(GridControl grid)
        {
            this.grid = grid;
            Table = new DataGridView
            {
                Dock = DockStyle.Fill, VirtualMode = true, AllowUserToAddRows = false, AllowUserToDeleteRows = false,
                AutoGenerateColumns = false, SelectionMode = DataGridViewSelectionMode.FullRowSelect,
                MultiSelect = false, RowHeadersWidth = 24, BackgroundColor = SystemColors.Window,
                EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2,
            };
            Table.CellValueNeeded += (s, e) =>
            {
                if (view == null || e.ColumnIndex >= columns.Count) return;
                object v = view.GetRowCellValue(e.RowIndex, columns[e.ColumnIndex]);
                e.Value = !(Table.Columns[e.ColumnIndex] is DataGridViewCheckBoxColumn) ? ColumnView.FormatValue(columns[e.ColumnIndex], v)
                    : columns[e.ColumnIndex].ColumnEdit is RepositoryItemCheckEdit ce ? ce.GetCheckState(v) == CheckState.Checked : (v is DBNull ? null : v);
            };
            Table.CellValuePushed += (s, e) =>
            {
                if (sync > 0 || view == null || e.ColumnIndex >= columns.Count) return;
                if (pendingCommit != null) { sync++; try { pendingCommit(); } finally { sync--; } } // the cell it closes is not pushed again
                object old = view.GetRowCellValue(e.RowIndex, columns[e.ColumnIndex]), value = e.Value;
                // A check edit's tick stands for its ValueChecked / ValueUnchecked ("SI" / "NO").
                if (Table.Columns[e.ColumnIndex] is DataGridViewCheckBoxColumn && columns[e.ColumnIndex].ColumnEdit is RepositoryItemCheckEdit ce)
                    value = ce.GetValueByState(Equals(value, true) ? CheckState.Checked : CheckState.Unchecked);
                if (Equals(value, old) || (value is string t && t == ColumnView.FormatValue(columns[e.ColumnIndex], old))) return;
                Edit(e.RowIndex, columns[e.ColumnIndex], value, true);
                // The tick is made in the column's check editor: its EditValueChanged and CheckedChanged are raised, with the editor as sender.
                if (Table.Columns[e.ColumnIndex] is DataGridViewCheckBoxColumn && columns[e.ColumnIndex].ColumnEdit is RepositoryItemCheckEdit check)
                    using (var ed = check.CreateBoundEditor())
                    {
                        ((System.ComponentModel.ISupportInitialize)ed).BeginInit();
                        ed.EditValue = old;
                        ((System.ComponentModel.ISupportInitialize)ed).EndInit();
                        ed.EditValue = value;
                    }
            };
            Table.CellBeginEdit += (s, e) =>
            {
                if (view == null || e.ColumnIndex >= columns.Count) return;
                var c = columns[e.ColumnIndex];
                var item = (view as GridView)?.GetCellEditor(e.RowIndex, c) ?? c.ColumnEdit;
                if (!view.CanEdit(c) || (item != null && item.ReadOnly)) e.Cancel = true;
                else if (item != null && item.GetType() != typeof(RepositoryItem) && item.GetType() != typeof(RepositoryItemTextEdit)
                    && !(Table.Columns[e.ColumnIndex] is DataGridViewCheckBoxColumn))
                {
                    e.Cancel = true;
                    int row = e.RowIndex, col = e.ColumnIndex;
                    if (Table.IsHandleCreated) Table.BeginInvoke((Action)(() => ShowEditor(row, col, item)));
                }
            };
            Table.Scroll += (s, e) => CloseEditor(true, true);
            Table.CurrentCellDirtyStateChanged += (s, e) =>
            {
                if (Table.CurrentCell is DataGridViewCheckBoxCell) Table.CommitEdit(DataGridViewDataErrorContexts.Commit);
            };
            // Mono toggles a check cell in edit mode without telling it dirty: the tick is posted as it is made.
            Table.CellContentClick += (s, e) =>
            {
                if (Table.CurrentCell is DataGridViewCheckBoxCell && Table.IsCurrentCellInEditMode) Table.EndEdit();
            };
            Table.CellFormatting += (s, e) =>
            {
                if (view == null || e.RowIndex < 0 || e.ColumnIndex >= columns.Count) return;
                view.StyleCell(e.RowIndex, columns[e.ColumnIndex], e.CellStyle);
            };
            Table.DataError += (s, e) => { e.ThrowException = false; };
            Table.CurrentCellChanged += (s, e) =>
            {
                CloseEditor(true, true);
                if (sync > 0 || view == null || Table.CurrentCell == null) return;
                if (Table.CurrentCell.ColumnIndex < columns.Count) view.SetFocusedColumnFromDisplay(columns[Table.CurrentCell.ColumnIndex]);
                view.SetFocusFromDisplay(Table.CurrentCell.RowIndex);
            };
            Table.SelectionChanged += (s, e) =>
            {
                if (sync > 0 || view == null) return;
                view.SetSelectionFromDisplay(Table.SelectedRows.Cast<DataGridViewRow>().Select(r => r.Index));
            };
            Table.CellClick += (s, e) =>
            {
                if (e.RowIndex >= 0 && e.ColumnIndex >= 0 && Table.CurrentCell != null && Table.CurrentCell.RowIndex == e.RowIndex
                    && Table.CurrentCell.ColumnIndex == e.ColumnIndex && !Table.IsCurrentCellInEditMode) Table.BeginEdit(true);
                if (view is GridView gv && e.RowIndex >= 0 && e.ColumnIndex >= 0 && e.ColumnIndex < columns.Count)
                {
                    var p = Table.PointToClient(Control.MousePosition);
                    gv.RaiseRowCellClick(new RowCellClickEventArgs(new MouseEventArgs(MouseButtons.Left, 1, p.X, p.Y, 0),
                        e.RowIndex, columns[e.ColumnIndex], gv.GetRowCellValue(e.RowIndex, columns[e.ColumnIndex])));
                }
            };
            Table.Click += (s, e) => { view?.RaiseClick(e); grid.RaiseClick(e); };
            Table.DoubleClick += (s, e) => { view?.RaiseDoubleClick(e); grid.RaiseDoubleClick(e); };
            Table.KeyDown += (s, e) => { view?.RaiseKeyDown(e); if (!e.Handled) grid.RaiseKeyDown(e); };
            Table.KeyPress += (s, e) => view?.RaiseKeyPress(e);
        }

        /// <summary>Shows the view's visible columns and its row count again.</summary>
        internal void Reload(ColumnView v)
        {
            if (v != grid.MainView) return;
            view = v;
            sync++;
            try
            {
                CloseEditor(false);
                if (Table.IsCurrentCellInEditMode) Table.CancelEdit();
                var now = v.VisibleColumns.ToList();
                bool rebuilt = false;
                // A Boolean column, or one edited with a check edit, shows checkboxes: built again once the bound data tells a column's type.
                if (!now.SequenceEqual(columns) || Table.Columns.Count != now.Count
                    || now.Where((c, i) => IsCheck(v, c) != Table.Columns[i] is DataGridViewCheckBoxColumn).Any())
                {
                    Table.Columns.Clear();
                    rebuilt = true;
                    columns = now;
                    foreach (var c in columns)
                    {
                        DataGridViewColumn dc = IsCheck(v, c) ? (DataGridViewColumn)new DataGridViewCheckBoxColumn()
                            : new DataGridViewTextBoxColumn { ValueType = typeof(string) };
                        dc.HeaderText = c.Caption;
                        dc.Width = Math.Max(20, c.Width);
                        // Header clicks never sort here, unlike DevExpress, where clicking a
                        // column header sorts the view by that column.
                        dc.SortMode = DataGridViewColumnSortMode.NotSortable;
                        // Only left-fixed columns freeze; a column with FixedStyle.Right scrolls
                        // with the rest, while DevExpress keeps it pinned at the right edge.
                        dc.Frozen = c.Fixed == FixedStyle.Left;
                        if (c.AppearanceCell.Options.UseTextOptions || c.AppearanceCell.TextOptions.HAlignment != HorzAlignment.Default)
                            dc.DefaultCellStyle.Alignment = c.AppearanceCell.TextOptions.HAlignment == HorzAlignment.Far ? DataGridViewContentAlignment.MiddleRight
                                : c.AppearanceCell.TextOptions.HAlignment == HorzAlignment.Center ? DataGridViewContentAlignment.MiddleCenter : DataGridViewContentAlignment.MiddleLeft;
                        Table.Columns.Add(dc);
                    }
                }
                else
                    for (int i = 0; i < columns.Count; i++) Table.Columns[i].HeaderText = columns[i].Caption;
                var gv = v as GridView;
                Table.MultiSelect = gv?.OptionsSelection.MultiSelect ?? false;
                Table.ReadOnly = false;
                // The new-item row is one extra table row after the data rows, whatever the
                // NewItemRowPosition, where DevExpress can also show it at the top.
                int n = Table.Columns.Count > 0 ? v.RowCount + (v.ShowsNewItemRow ? 1 : 0) : 0; // a table with no columns takes no rows
                // the same rows stay (a row posted while the table commits an edit and moves on must keep its cells)
                if (rebuilt || Table.RowCount != n) { Table.RowCount = 0; Table.RowCount = n; }
                Table.Invalidate();
                string footer = gv?.FooterText();
                Footer.Text = footer ?? "";
                Footer.Visible = footer != null;
            }
            finally { sync--; }
            FocusRow(v, v.FocusedRowHandle);
        }

        /// <summary>A value entered in a row; one entered in the new-item row (the last) adds the row first, once the table's own event is over.</summary>
        void Edit(int row, GridColumn c, object value, bool later = false)
        {
            if (row < view.RowCount) { view.EditCell(row, c, value); return; }
            var v = view;
            Action add = () => { if (v != view) return; v.AddNewRow(); v.EditCell(v.FocusedRowHandle, c, value); };
            if (later && Table.IsHandleCreated) Table.BeginInvoke(add); else add();
        }

        /// <summary>The user moved off the edited row: it is posted once the table's own event is over, or before a cell of the row moved to takes a value, then the row moved to is focused.</summary>
        internal void CommitLater(ColumnView v, int rowHandle)
        {
            Action commit = null;
            commit = () => { if (pendingCommit != commit) return; pendingCommit = null; if (v != view) return; v.CommitRow(); if (rowHandle >= 0) v.FocusedRowHandle = rowHandle; };
            pendingCommit = commit;
            if (Table.IsHandleCreated) Table.BeginInvoke(commit); else commit();
        }
        Action pendingCommit;

        static bool IsCheck(ColumnView v, GridColumn c) => (Nullable.GetUnderlyingType(v.GetColumnType(c)) ?? v.GetColumnType(c)) == typeof(bool) || c.ColumnEdit is RepositoryItemCheckEdit;

        internal void FocusRow(ColumnView v, int rowHandle)
        {
            if (v != view || rowHandle < 0 || rowHandle >= Table.RowCount || Table.Columns.Count == 0) return;
            sync++;
            try
            {
                int col = Math.Max(0, columns.IndexOf(v.FocusedColumn));
                Table.CurrentCell = Table.Rows[rowHandle].Cells[col];
            }
            catch (InvalidOperationException) { }
            finally { sync--; }
        }

        internal void ShowSelection(ColumnView v, IEnumerable<int> rowHandles)
        {
            if (v != view) return;
            sync++;
            try
            {
                var set = new HashSet<int>(rowHandles);
                foreach (DataGridViewRow r in Table.Rows) r.Selected = set.Contains(r.Index);
            }
            finally { sync--; }
        }

        internal void ShowError(int rowHandle, string text)
        {
            if (rowHandle >= 0 && rowHandle < Table.RowCount) Table.Rows[rowHandle].ErrorText = text ?? "";
        }

        internal void InvalidateRow(int rowHandle)
        {
            if (rowHandle >= 0 && rowHandle < Table.RowCount) Table.InvalidateRow(rowHandle);
            if (Footer.Visible && view is GridView gv) Footer.Text = gv.FooterText() ?? ""; // the summaries follow the value
        }

        internal void BeginEdit(ColumnView v) { if (v == view && Table.CurrentCell != null) Table.BeginEdit(true); }
        internal void EndEdit(ColumnView v)
        {
            if (v != view) return;
            CloseEditor(true);
            if (Table.IsCurrentCellInEditMode) Table.EndEdit();
        }
        internal void PostEdit(ColumnView v)
        {
            if (v != view) return;
            if (editor != null) Edit(editorRow, editorColumn, editor.EditValue);
            else if (Table.IsCurrentCellInEditMode) Table.CommitEdit(DataGridViewDataErrorContexts.Commit);
        }

        // A column with its own editor (lookup, date, button edit ...) edits through that editor, laid over the cell.
        DevExpress.XtraEditors.BaseEdit editor;
        int editorRow;
        GridColumn editorColumn;

        void ShowEditor(int row, int column, RepositoryItem item)
        {
            CloseEditor(true);
            var ed = item.CreateBoundEditor();
            object v = view.GetRowCellValue(row, columns[column]);
            // DBNull is shown in the editor as null, so an empty cell opens an empty editor.
            ed.EditValue = v is DBNull ? null : v;
            var r = Table.GetCellDisplayRectangle(column, row, false);
            r.Offset(Table.Location);
            ed.Dock = DockStyle.Fill;
            ed.Leave += (s, e) => { if (Table.IsHandleCreated) Table.BeginInvoke((Action)(() => { if (editor == ed) CloseEditor(true); })); };
            ed.KeyDown += (s, e) =>
            {
                if (e.KeyCode == Keys.Escape) CloseEditor(false);
                else if (e.KeyCode == Keys.Enter) CloseEditor(true);
            };
            // Under Mono the first editor added makes the grid build its BindingContext, which moves the table's current cell.
            sync++;
            try { EditorHost.Controls.Add(ed); } finally { sync--; }
            editor = ed; editorRow = row; editorColumn = columns[column];
            EditorHost.Bounds = r;
            EditorHost.Visible = true;
            ed.Focus();
        }

        internal void CloseEditor(bool commit, bool later = false)
        {
            if (editor == null) return;
            var ed = editor;
            editor = null;
            if (commit && !Equals(ed.EditValue, view.GetRowCellValue(editorRow, editorColumn))) Edit(editorRow, editorColumn, ed.EditValue, later);
            EditorHost.Visible = false;
            EditorHost.Controls.Remove(ed);
            bool focused = ed.ContainsFocus;
            ed.Dispose();
            InvalidateRow(editorRow);
            if (focused) Table.Focus();
        }

        internal void BestFit(GridColumn c)
        {
            int i = c == null ? -1 : columns.IndexOf(c);
            if (c == null) Table.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells);
            else if (i >= 0) Table.AutoResizeColumn(i, DataGridViewAutoSizeColumnMode.DisplayedCells);
        }
    }

    /// <summary>Shows its grid alone (Panel1); the second pane is for a split view, not shown.</summary>
    public class GridSplitContainer : SplitContainer
    {
        public GridSplitContainer() { Panel2Collapsed = true; }
        public GridControl Grid { get; set; }
    }
}

namespace DevExpress.XtraGrid.Blending
{
    public class AlphaStyleCollection : Dictionary<string, int>
    {
        public void AddReplace(string name, int alpha) => this[name] = alpha;
    }

    /// <summary>Translucent styles of a grid: kept, not drawn.</summary>
    public class XtraGridBlending : Component
    {
        public AlphaStyleCollection AlphaStyles { get; } = new AlphaStyleCollection();
        public GridControl GridControl { get; set; }
        public bool Enabled { get; set; } = true;
    }
}
