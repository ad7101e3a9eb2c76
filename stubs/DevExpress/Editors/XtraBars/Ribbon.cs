// Stand-in for DevExpress.XtraBars.Ribbon: a RibbonControl is a strip with a tab per RibbonPage; each page shows
// its groups' item links as ToolStrip buttons (the same bar items, raising ItemClick and answering their
// ItemShortcut keys on the form, as bars do); its page header items (each after its caption) sit on a strip
// above the tabs. RibbonStatusBar is a strip too.
using System;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;

namespace DevExpress.XtraBars.Ribbon
{
    public class RibbonPageGroup : Component
    {
        public RibbonPageGroup() { }
        public RibbonPageGroup(string text) { Text = text; }
        public string Name { get; set; } = "";
        public string Text { get; set; } = "";
        public bool ShowCaptionButton { get; set; } = true;
        public bool Visible { get; set; } = true;
        public BarItemLinkCollection ItemLinks { get; } = new BarItemLinkCollection();
    }

    public class RibbonPageGroupCollection : Collection<RibbonPageGroup>
    {
        public void AddRange(RibbonPageGroup[] groups) { foreach (var g in groups) Add(g); }
    }

    public class RibbonPage : Component
    {
        public RibbonPage() { }
        public RibbonPage(string text) { Text = text; }
        public string Name { get; set; } = "";
        public string Text { get; set; } = "";
        public bool Visible { get; set; } = true;
        public ContentAlignment ImageAlign { get; set; }
        public RibbonPageGroupCollection Groups { get; } = new RibbonPageGroupCollection();
    }

    public class RibbonPageCollection : Collection<RibbonPage>
    {
        public void AddRange(RibbonPage[] pages) { foreach (var p in pages) Add(p); }
    }

    public class RibbonQuickAccessToolbar
    {
        public bool ShowCustomizeItem { get; set; } = true;
        public BarItemLinkCollection ItemLinks { get; } = new BarItemLinkCollection();
    }

    public class RibbonControl : Control, ISupportInitialize
    {
        readonly TabControl tabs = new TabControl { Dock = DockStyle.Fill };
        readonly ToolStrip header = new ToolStrip { Dock = DockStyle.Top, GripStyle = ToolStripGripStyle.Hidden };
        readonly BarManager manager = new BarManager();

        public RibbonControl() { Dock = DockStyle.Top; Height = 110; Controls.Add(tabs); Controls.Add(header); manager.Form = this; }

        public RibbonPageCollection Pages { get; } = new RibbonPageCollection();
        public BarItems Items => manager.Items;
        public DevExpress.XtraEditors.Repository.RepositoryItemCollection RepositoryItems => manager.RepositoryItems;
        public BarAndDockingController Controller { get; set; }
        public int MaxItemId { get; set; }
        public BarButtonItem ExpandCollapseItem { get; } = new BarButtonItem();
        public string ApplicationButtonText { get; set; }
        public bool ShowCategoryInCaption { get; set; }
        public ShowPageHeadersMode ShowPageHeadersMode { get; set; }
        public DevExpress.Utils.DefaultBoolean ShowToolbarCustomizeItem { get; set; }
        /// <summary>
        /// Quick access toolbar links are kept but never shown in this stub, unlike the DevExpress
        /// ribbon, which draws them in its quick access toolbar.
        /// </summary>
        public RibbonQuickAccessToolbar Toolbar { get; } = new RibbonQuickAccessToolbar();
        public RibbonQuickAccessToolbarLocation ToolbarLocation { get; set; }
        public BarItemLinkCollection PageHeaderItemLinks { get; } = new BarItemLinkCollection();
        public DevExpress.Utils.VertAlignment ButtonGroupsVertAlign { get; set; }
        public DevExpress.Utils.VertAlignment ItemsVertAlign { get; set; }
        public RibbonMdiMergeStyle MdiMergeStyle { get; set; }
        public RibbonPageCategoryAlignment PageCategoryAlignment { get; set; }
        public RibbonControlStyle RibbonStyle { get; set; }
        public RibbonStatusBar StatusBar { get; set; }
        public bool TransparentEditors { get; set; }
        public DevExpress.Utils.DefaultBoolean ShowExpandCollapseButton { get; set; }
        public event ItemClickEventHandler ItemClick { add => manager.ItemClick += value; remove => manager.ItemClick -= value; }

        public RibbonPage SelectedPage
        {
            get => tabs.SelectedIndex >= 0 && tabs.SelectedIndex < Pages.Count ? Pages[tabs.SelectedIndex] : null;
            set { int i = Pages.IndexOf(value); if (i >= 0 && i < tabs.TabPages.Count) tabs.SelectedIndex = i; }
        }

        /// <summary>
        /// Tabs and strips are built here from the pages and links present when the control is
        /// created, so later changes to them are not shown, while the DevExpress ribbon updates its
        /// layout as they change.
        /// </summary>
        protected override void OnCreateControl()
        {
            base.OnCreateControl();
            header.Items.Clear();
            foreach (var l in PageHeaderItemLinks)
            {
                if (l.Item.Manager == null) manager.Items.Add(l.Item);
                header.Items.Add(new ToolStripLabel(l.Item.Caption));
                header.Items.Add(l.Item.CreateView(l, false));
            }
            header.Visible = header.Items.Count > 0;
            tabs.TabPages.Clear();
            // Every page gets a tab here, including one whose Visible is false, whereas the
            // DevExpress ribbon hides such a page.
            foreach (var p in Pages)
            {
                var tp = new TabPage(p.Text);
                var ts = new ToolStrip { Dock = DockStyle.Fill, GripStyle = ToolStripGripStyle.Hidden, ImageScalingSize = new Size(32, 32) };
                foreach (var g in p.Groups.Where(g => g.Visible))
                {
                    if (ts.Items.Count > 0) ts.Items.Add(new ToolStripSeparator());
                    foreach (var l in g.ItemLinks)
                    {
                        if (l.Item.Manager == null) manager.Items.Add(l.Item);
                        ts.Items.Add(l.Item.CreateView(l, false));
                    }
                }
                tp.Controls.Add(ts);
                tabs.TabPages.Add(tp);
            }
        }

        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }
    }

    public class RibbonStatusBar : Control
    {
        readonly ToolStrip strip = new ToolStrip { Dock = DockStyle.Fill, GripStyle = ToolStripGripStyle.Hidden };
        public RibbonStatusBar() { Dock = DockStyle.Bottom; Height = 24; Controls.Add(strip); }
        public RibbonControl Ribbon { get; set; }
        public BarItemLinkCollection ItemLinks { get; } = new BarItemLinkCollection();
        protected override void OnCreateControl()
        {
            base.OnCreateControl();
            strip.Items.Clear();
            foreach (var l in ItemLinks) strip.Items.Add(l.Item.CreateView(l, false));
        }
    }
}
