// Stand-in for the DevExpress vertical grid (DevExpress.XtraVerticalGrid): shows the focused record of its
// DataSource as rows of "caption | value", one per editor row. Only the members the callers of 006 use.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraVerticalGrid.Rows;

namespace DevExpress.XtraVerticalGrid
{
    public class VGridAppearances
    {
        public AppearanceObject BandBorder { get; } = new AppearanceObject();
        public AppearanceObject Category { get; } = new AppearanceObject();
        public AppearanceObject CategoryExpandButton { get; } = new AppearanceObject();
        public AppearanceObject DisabledRecordValue { get; } = new AppearanceObject();
        public AppearanceObject DisabledRow { get; } = new AppearanceObject();
        public AppearanceObject Empty { get; } = new AppearanceObject();
        public AppearanceObject ExpandButton { get; } = new AppearanceObject();
        public AppearanceObject FocusedCell { get; } = new AppearanceObject();
        public AppearanceObject FocusedRecord { get; } = new AppearanceObject();
        public AppearanceObject FocusedRow { get; } = new AppearanceObject();
        public AppearanceObject HideSelectionRow { get; } = new AppearanceObject();
        public AppearanceObject HorzLine { get; } = new AppearanceObject();
        public AppearanceObject ModifiedRecordValue { get; } = new AppearanceObject();
        public AppearanceObject ModifiedRow { get; } = new AppearanceObject();
        public AppearanceObject PressedRow { get; } = new AppearanceObject();
        public AppearanceObject ReadOnlyRecordValue { get; } = new AppearanceObject();
        public AppearanceObject ReadOnlyRow { get; } = new AppearanceObject();
        public AppearanceObject RecordValue { get; } = new AppearanceObject();
        public AppearanceObject RowHeaderPanel { get; } = new AppearanceObject();
        public AppearanceObject VertLine { get; } = new AppearanceObject();
    }

    public class VGridRows : List<BaseRow>
    {
        readonly VGridControl owner;
        internal VGridRows(VGridControl owner) { this.owner = owner; }
        public void AddRange(BaseRow[] rows) { base.AddRange(rows); owner.ShowRecord(); }
        public new void Add(BaseRow row) { base.Add(row); owner.ShowRecord(); }
    }

    public class VGridControl : UserControl, ISupportInitialize
    {
        object dataSource;
        IList list;
        readonly DataGridView table;
        int focusedRecord;

        public VGridControl()
        {
            Rows = new VGridRows(this);
            // Values show in a read-only DataGridView, so no cell can be edited and the ReadOnly
            // and RowEdit row properties have no effect, unlike DevExpress, where editor rows
            // allow in-place editing.
            table = new DataGridView
            {
                Dock = DockStyle.Fill, AllowUserToAddRows = false, AllowUserToDeleteRows = false, RowHeadersVisible = false,
                ColumnHeadersVisible = false, ReadOnly = true, BackgroundColor = System.Drawing.SystemColors.Window,
            };
            table.Columns.Add("caption", "");
            table.Columns.Add("value", "");
            Controls.Add(table);
        }

        /// <summary>
        /// The appearances are stored but never applied to the table in this stub, while DevExpress
        /// paints the grid with them.
        /// </summary>
        public VGridAppearances Appearance { get; } = new VGridAppearances();
        public VGridRows Rows { get; }
        public int RecordWidth { get => table.Columns[1].Width; set => table.Columns[1].Width = Math.Max(20, value); }
        public int RowHeaderWidth { get => table.Columns[0].Width; set => table.Columns[0].Width = Math.Max(20, value); }
        public int RecordCount => list?.Count ?? 0;

        public object DataSource
        {
            get => dataSource;
            set
            {
                dataSource = value;
                list = value == null ? null : ListBindingHelper.GetList(value) as IList;
                focusedRecord = 0;
                ShowRecord();
            }
        }

        public int FocusedRecord { get => focusedRecord; set { focusedRecord = value; ShowRecord(); } }

        public object GetCellValue(BaseRow row, int recordIndex)
        {
            if (list == null || recordIndex < 0 || recordIndex >= list.Count || !(row is EditorRow er)) return null;
            object r = list[recordIndex];
            string field = er.Properties.FieldName;
            if (r is DataRowView drv) return drv.Row.Table.Columns.Contains(field) ? drv[field] : null;
            return TypeDescriptor.GetProperties(r).Find(field, true)?.GetValue(r);
        }

        internal void ShowRecord()
        {
            table.Rows.Clear();
            foreach (var row in Rows.OfType<EditorRow>().Where(r => r.Visible))
                table.Rows.Add(row.Properties.Caption, row.Properties.Format.GetDisplayText(GetCellValue(row, focusedRecord)));
        }

        /// <summary>
        /// BeginInit and EndInit are empty here, whereas in DevExpress they defer the control's
        /// initialization until EndInit.
        /// </summary>
        public void BeginInit() { }
        public void EndInit() { }
    }
}

namespace DevExpress.XtraVerticalGrid.Rows
{
    public class RowProperties
    {
        public string Caption { get; set; } = "";
        public string FieldName { get; set; } = "";
        public bool ReadOnly { get; set; }
        public FormatInfo Format { get; } = new FormatInfo();
        public DevExpress.XtraEditors.Repository.RepositoryItem RowEdit { get; set; }
    }

    public abstract class BaseRow : Component
    {
        public string Name { get; set; } = "";
        /// <summary>
        /// Height is never read in this stub, so every row keeps the table's default height.
        /// </summary>
        public int Height { get; set; } = -1;
        public bool Visible { get; set; } = true;
    }

    public class EditorRow : BaseRow
    {
        public RowProperties Properties { get; } = new RowProperties();
    }
}
