// Stand-in for the DevExpress tree list (DevExpress.XtraTreeList): rows of a DataSource arranged as a tree by
// KeyFieldName/ParentFieldName and shown in a TreeView, each node reading "value | value | ..." of the visible
// columns. Only the members the callers of 006 use.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Globalization;
using System.Linq;
using System.Windows.Forms;
using DevExpress.LookAndFeel;
using DevExpress.Utils;
using DevExpress.XtraTreeList.Columns;
using DevExpress.XtraTreeList.Nodes;

namespace DevExpress.XtraTreeList
{
    public enum SummaryItemType { None, Sum, Min, Max, Count, Average, Custom }

    public class TreeListAppearances
    {
        public AppearanceObject FooterPanel { get; } = new AppearanceObject();
        public AppearanceObject HeaderPanel { get; } = new AppearanceObject();
    }

    /// <summary>
    /// Neither option is read in this stub, so nodes are never edited in place, whereas DevExpress
    /// lets the user edit cells when Editable is true.
    /// </summary>
    public class TreeListOptionsBehavior { public bool AllowIncrementalSearch { get; set; } public bool Editable { get; set; } = true; }
    public class TreeListOptionsPrint { public bool AutoWidth { get; set; } = true; }
    /// <summary>
    /// MultiSelect is stored but never read in this stub, so the user cannot select several nodes,
    /// as DevExpress allows when it is true.
    /// </summary>
    public class TreeListOptionsSelection { public bool MultiSelect { get; set; } }
    public class TreeListOptionsView { public bool AutoWidth { get; set; } = true; public bool ShowSummaryFooter { get; set; } }

    public class TreeListColumnCollection : List<TreeListColumn>
    {
        public void AddRange(TreeListColumn[] columns) => base.AddRange(columns);
        public TreeListColumn this[string fieldName] => Find(c => string.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase));
        public TreeListColumn ColumnByFieldName(string fieldName) => this[fieldName];
    }

    public class StyleFormatConditionCollection : List<StyleFormatConditions.StyleFormatCondition>
    {
        public void AddRange(StyleFormatConditions.StyleFormatCondition[] items) => base.AddRange(items);
    }

    public class TreeListMultiSelection : List<TreeListNode>
    {
        public new TreeListNode this[int index] => index >= 0 && index < Count ? base[index] : null;
    }

    public class TreeList : UserControl, ISupportInitialize
    {
        object dataSource;
        IList list;
        PropertyDescriptorCollection properties;
        readonly TreeView tree;
        readonly List<TreeListNode> allNodes = new List<TreeListNode>();

        public TreeList()
        {
            tree = new TreeView { Dock = DockStyle.Fill, HideSelection = false, FullRowSelect = true };
            tree.DoubleClick += (s, e) => OnDoubleClick(e);
            tree.Click += (s, e) => OnClick(e);
            tree.AfterSelect += (s, e) => FocusedNodeChanged?.Invoke(this, EventArgs.Empty);
            Controls.Add(tree);
        }

        public TreeListAppearances Appearance { get; } = new TreeListAppearances();
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
        public TreeListOptionsBehavior OptionsBehavior { get; } = new TreeListOptionsBehavior();
        public TreeListOptionsPrint OptionsPrint { get; } = new TreeListOptionsPrint();
        public TreeListOptionsSelection OptionsSelection { get; } = new TreeListOptionsSelection();
        public TreeListOptionsView OptionsView { get; } = new TreeListOptionsView();
        public TreeListColumnCollection Columns { get; } = new TreeListColumnCollection();
        /// <summary>
        /// Format conditions, appearances, the summary footer option and the column summary
        /// settings are stored, but Build never applies them. No styling or footer is shown, unlike
        /// DevExpress, which draws them.
        /// </summary>
        public StyleFormatConditionCollection FormatConditions { get; } = new StyleFormatConditionCollection();
        public string KeyFieldName { get; set; } = "ID";
        public string ParentFieldName { get; set; } = "ParentID";
        public string PreviewFieldName { get; set; } = "";
        public event EventHandler FocusedNodeChanged;

        public object DataSource
        {
            get => dataSource;
            set
            {
                dataSource = value;
                list = value == null ? null : ListBindingHelper.GetList(value) as IList;
                properties = list is ITypedList tl ? tl.GetItemProperties(null) : list == null ? null : ListBindingHelper.GetListItemProperties(list);
                Build();
            }
        }

        internal object GetValue(object row, string fieldName)
        {
            if (row is DataRowView drv) return drv.Row.Table.Columns.Contains(fieldName) ? drv[fieldName] : null;
            return properties?.Find(fieldName, true)?.GetValue(row);
        }

        /// <summary>Builds the nodes: a row whose ParentFieldName value is no row's key is a root.</summary>
        void Build()
        {
            tree.BeginUpdate();
            tree.Nodes.Clear();
            allNodes.Clear();
            if (list != null)
            {
                var rows = list.Cast<object>().ToList();
                var byKey = new Dictionary<string, TreeListNode>();
                foreach (var r in rows)
                {
                    var n = new TreeListNode(this, r);
                    allNodes.Add(n);
                    string k = Convert.ToString(GetValue(r, KeyFieldName), CultureInfo.InvariantCulture);
                    if (!byKey.ContainsKey(k)) byKey[k] = n;
                }
                var cols = Columns.Where(c => c.Visible).OrderBy(c => c.VisibleIndex).ToList();
                foreach (var n in allNodes)
                {
                    n.View.Text = cols.Count == 0 ? Convert.ToString(GetValue(n.Row, KeyFieldName))
                        : string.Join(" | ", cols.Select(c => Convert.ToString(GetValue(n.Row, c.FieldName), CultureInfo.CurrentCulture)));
                    string p = Convert.ToString(GetValue(n.Row, ParentFieldName), CultureInfo.InvariantCulture);
                    if (byKey.TryGetValue(p, out var parent) && parent != n) { n.ParentNode = parent; parent.View.Nodes.Add(n.View); }
                    else tree.Nodes.Add(n.View);
                }
            }
            tree.EndUpdate();
            if (tree.Nodes.Count > 0) tree.SelectedNode = tree.Nodes[0];
        }

        public TreeListNode FocusedNode
        {
            get => tree.SelectedNode?.Tag as TreeListNode;
            set => tree.SelectedNode = value?.View;
        }

        /// <summary>The selected nodes: here the focused node.</summary>
        public TreeListMultiSelection Selection
        {
            get { var s = new TreeListMultiSelection(); if (FocusedNode != null) s.Add(FocusedNode); return s; }
        }

        public void SetFocusedNode(TreeListNode node) => FocusedNode = node;
        public TreeListNode FindNodeByFieldValue(string fieldName, object value) =>
            allNodes.FirstOrDefault(n => Equals(Convert.ToString(GetValue(n.Row, fieldName), CultureInfo.InvariantCulture), Convert.ToString(value, CultureInfo.InvariantCulture)));
        public TreeListNode FindNodeByKeyID(object key) => FindNodeByFieldValue(KeyFieldName, key);
        public void ExpandAll() => tree.ExpandAll();
        public void CollapseAll() => tree.CollapseAll();
        /// <summary>
        /// BestFitColumns does nothing in this stub, unlike DevExpress, where it resizes the
        /// columns to fit their contents.
        /// </summary>
        public void BestFitColumns() { }
        public void RefreshDataSource() => Build();
        /// <summary>
        /// BeginInit and EndInit are empty here, whereas in DevExpress they defer the control's
        /// initialization until EndInit.
        /// </summary>
        public void BeginInit() { }
        public void EndInit() { }

        /// <summary>Writes every node as a row (visible columns), in tree order.</summary>
        public void ExportToXls(string filePath)
        {
            var cols = Columns.Where(c => c.Visible).OrderBy(c => c.VisibleIndex).ToList();
            var rows = new List<object[]>();
            void Walk(TreeNodeCollection nodes)
            {
                foreach (TreeNode tn in nodes)
                {
                    var n = (TreeListNode)tn.Tag;
                    rows.Add(cols.Select(c => { var v = GetValue(n.Row, c.FieldName); return v is DBNull ? null : v; }).ToArray());
                    Walk(tn.Nodes);
                }
            }
            Walk(tree.Nodes);
            DevExpress.XtraExport.GridExporter.Write(filePath, cols.Select(c => c.Caption).ToList(), rows, false);
        }
    }
}

namespace DevExpress.XtraTreeList.Nodes
{
    public class TreeListNode
    {
        readonly TreeList owner;
        internal TreeListNode(TreeList owner, object row) { this.owner = owner; Row = row; View = new TreeNode { Tag = this }; }
        internal object Row { get; }
        internal TreeNode View { get; }
        public TreeListNode ParentNode { get; internal set; }
        public int Level => View.Level;
        public bool Expanded { get => View.IsExpanded; set { if (value) View.Expand(); else View.Collapse(); } }
        public object this[object column] => GetValue(column);
        public object GetValue(object column) =>
            owner.GetValue(Row, column is DevExpress.XtraTreeList.Columns.TreeListColumn c ? c.FieldName : Convert.ToString(column));
    }
}

namespace DevExpress.XtraTreeList.Columns
{
    public enum FixedStyle { None, Left, Right }

    public class TreeListOptionsColumn { public bool AllowEdit { get; set; } = true; public bool AllowMove { get; set; } = true; }

    public class TreeListColumn : Component
    {
        bool visible;
        int visibleIndex = -1;
        public string Name { get; set; } = "";
        public string FieldName { get; set; } = "";
        public string Caption { get; set; } = "";
        public int Width { get; set; } = 75;
        public bool Visible { get => visible; set { visible = value; if (!value) visibleIndex = -1; } }
        public int VisibleIndex { get => visibleIndex; set { visibleIndex = value; visible = value >= 0; } }
        public FixedStyle Fixed { get; set; }
        public TreeListOptionsColumn OptionsColumn { get; } = new TreeListOptionsColumn();
        public bool AllNodesSummary { get; set; }
        public DevExpress.XtraTreeList.SummaryItemType SummaryFooter { get; set; }
        public string SummaryFooterStrFormat { get; set; } = "";
    }
}

namespace DevExpress.XtraTreeList.StyleFormatConditions
{
    public class StyleFormatCondition
    {
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public bool ApplyToRow { get; set; }
        public DevExpress.XtraTreeList.Columns.TreeListColumn Column { get; set; }
        public DevExpress.XtraGrid.FormatConditionEnum Condition { get; set; }
        public object Value1 { get; set; }
        public object Value2 { get; set; }
    }
}

namespace DevExpress.XtraTreeList.Blending
{
    /// <summary>Translucent styles of a tree list: kept, not drawn.</summary>
    public class XtraTreeListBlending : Component
    {
        public DevExpress.XtraGrid.Blending.AlphaStyleCollection AlphaStyles { get; } = new DevExpress.XtraGrid.Blending.AlphaStyleCollection();
        public TreeList TreeListControl { get; set; }
        public bool Enabled { get; set; } = true;
    }
}
