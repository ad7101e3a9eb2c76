// Stand-in for DevExpress.XtraNavBar: a NavBarControl is a scrolling panel listing its groups (a header that folds
// the group) and each group's item links as link labels that raise the item's LinkClicked.
using System;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.LookAndFeel;

namespace DevExpress.XtraNavBar
{
    public class NavBarLinkEventArgs : EventArgs
    {
        public NavBarLinkEventArgs(NavBarItemLink link) { Link = link; }
        public NavBarItemLink Link { get; }
    }

    public delegate void NavBarLinkEventHandler(object sender, NavBarLinkEventArgs e);

    public class NavBarItem : Component
    {
        string caption = "";
        public NavBarItem() { }
        public NavBarItem(string caption) { this.caption = caption; }
        public string Caption { get => caption; set { caption = value ?? ""; Changed?.Invoke(this, EventArgs.Empty); } }
        public string Name { get; set; } = "";
        public object Tag { get; set; }
        public Image SmallImage { get; set; }
        /// <summary>
        /// Enabled and Visible are read only when the list is rebuilt, so setting them later leaves
        /// the shown link unchanged until a group or link change rebuilds it; DevExpress updates
        /// the link at once.
        /// </summary>
        public bool Enabled { get; set; } = true;
        public bool Visible { get; set; } = true;
        /// <summary>
        /// SmallImage and Hint are stored but never shown here: links carry only their caption,
        /// while DevExpress draws the small image beside the caption and shows the hint as a
        /// tooltip.
        /// </summary>
        public string Hint { get; set; }
        public event NavBarLinkEventHandler LinkClicked;
        internal event EventHandler Changed;
        internal void RaiseLinkClicked(NavBarItemLink link)
        {
            LinkClicked?.Invoke(this, new NavBarLinkEventArgs(link));
        }
    }

    public class NavBarItemLink
    {
        public NavBarItemLink(NavBarItem item) { Item = item; }
        public NavBarItem Item { get; }
        public string Caption => Item.Caption;
        public NavBarGroup Group { get; internal set; }
        public bool Visible { get; set; } = true;
        public void PerformClick() => Item.RaiseLinkClicked(this);
    }

    public class NavLinkCollection : Collection<NavBarItemLink>
    {
        readonly NavBarGroup group;
        internal NavLinkCollection(NavBarGroup group) { this.group = group; }
        public NavBarItemLink Add(NavBarItem item) { var l = new NavBarItemLink(item); Add(l); return l; }
        public void AddRange(NavBarItemLink[] links) { foreach (var l in links) Add(l); }
        protected override void InsertItem(int index, NavBarItemLink item) { item.Group = group; base.InsertItem(index, item); group.OnChanged(); }
        protected override void RemoveItem(int index) { base.RemoveItem(index); group.OnChanged(); }
        protected override void ClearItems() { base.ClearItems(); group.OnChanged(); }
    }

    public class NavBarGroup : Component
    {
        bool expanded;
        public NavBarGroup() { ItemLinks = new NavLinkCollection(this); }
        public NavBarGroup(string caption) : this() { Caption = caption; }
        public string Caption { get; set; } = "";
        public string Name { get; set; } = "";
        public bool Expanded { get => expanded; set { expanded = value; OnChanged(); } }
        public bool Visible { get; set; } = true;
        public NavBarGroupStyle GroupStyle { get; set; }
        public NavLinkCollection ItemLinks { get; }
        public object Tag { get; set; }
        internal NavBarControl NavBar;
        internal void OnChanged() => NavBar?.Rebuild();
    }

    public class NavGroupCollection : Collection<NavBarGroup>
    {
        readonly NavBarControl owner;
        internal NavGroupCollection(NavBarControl owner) { this.owner = owner; }
        public void AddRange(NavBarGroup[] groups) { foreach (var g in groups) Add(g); }
        public NavBarGroup Add(string caption) { var g = new NavBarGroup(caption); Add(g); return g; }
        protected override void InsertItem(int index, NavBarGroup item) { item.NavBar = owner; base.InsertItem(index, item); owner.Rebuild(); }
        protected override void RemoveItem(int index) { base.RemoveItem(index); owner.Rebuild(); }
        protected override void ClearItems() { base.ClearItems(); owner.Rebuild(); }
    }

    public class NavItemCollection : Collection<NavBarItem>
    {
        public void AddRange(NavBarItem[] items) { foreach (var i in items) Add(i); }
        public NavBarItem Add(string caption) { var i = new NavBarItem(caption); Add(i); return i; }
    }

    public class NavPaneOptions
    {
        public int ExpandedWidth { get; set; }
    }

    public class NavBarControl : Panel, ISupportInitialize
    {
        readonly FlowLayoutPanel list = new FlowLayoutPanel { Dock = DockStyle.Fill, FlowDirection = FlowDirection.TopDown, WrapContents = false, AutoScroll = true };
        bool initializing;
        Control clicking;   // the link label whose click is running

        public NavBarControl() { Groups = new NavGroupCollection(this); Controls.Add(list); list.Resize += (s, e) => Rebuild(); }

        public NavGroupCollection Groups { get; }
        public NavItemCollection Items { get; } = new NavItemCollection();
        /// <summary>
        /// ActiveGroup is a plain stored value here that changes nothing on screen and raises no
        /// event; only a header click sets it, while in DevExpress setting it selects that group in
        /// the control.
        /// </summary>
        public NavBarGroup ActiveGroup { get; set; }
        public NavPaneOptions OptionsNavPane { get; } = new NavPaneOptions();
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
        public object View { get; set; }
        public event NavBarLinkEventHandler LinkClicked;

        internal void Rebuild()
        {
            if (initializing || !IsHandleCreated) return;
            list.SuspendLayout();
            var old = new Control[list.Controls.Count];
            list.Controls.CopyTo(old, 0);
            list.Controls.Clear();
            foreach (var c in old) if (c != clicking) c.Dispose();
            int w = Math.Max(40, list.ClientSize.Width - 4);
            foreach (var g in Groups)
            {
                if (!g.Visible) continue;
                var head = new Button { Text = g.Caption, Width = w, Height = 24, TextAlign = ContentAlignment.MiddleLeft, Tag = g, FlatStyle = FlatStyle.Flat };
                head.Click += (s, e) => { var grp = (NavBarGroup)((Control)s).Tag; ActiveGroup = grp; grp.Expanded = !grp.Expanded; };
                list.Controls.Add(head);
                if (!g.Expanded && Groups.Count > 1) continue;
                foreach (var l in g.ItemLinks)
                {
                    if (!l.Visible || !l.Item.Visible) continue;
                    var ll = new LinkLabel { Text = l.Caption, Width = w - 12, Height = 20, Margin = new Padding(16, 1, 1, 1), Enabled = l.Item.Enabled, Tag = l };
                    ll.Click += (s, e) =>
                    {
                        var link = (NavBarItemLink)((Control)s).Tag;
                        clicking = (Control)s;
                        try { link.PerformClick(); LinkClicked?.Invoke(this, new NavBarLinkEventArgs(link)); }
                        finally
                        {
                            clicking = null;   // removed by a rebuild during its click: disposed once its own mouse-up is done
                            if (((Control)s).Parent == null) BeginInvoke((Action)((Control)s).Dispose);
                        }
                    };
                    list.Controls.Add(ll);
                }
            }
            list.ResumeLayout();
        }

        protected override void OnHandleCreated(EventArgs e) { base.OnHandleCreated(e); Rebuild(); }
        void ISupportInitialize.BeginInit() => initializing = true;
        void ISupportInitialize.EndInit() { initializing = false; Rebuild(); }
    }
}

namespace DevExpress.XtraNavBar.ViewInfo
{
    /// <summary>Names a paint style; the stand-in draws every style the same.</summary>
    public class SkinExplorerBarViewInfoRegistrator
    {
        public SkinExplorerBarViewInfoRegistrator() { }
        public SkinExplorerBarViewInfoRegistrator(string skinName) { }
    }
}
