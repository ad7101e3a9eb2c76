// Stand-in for DevExpress.XtraTab: XtraTabControl is a TabControl and XtraTabPage a TabPage. A page with
// PageVisible = False is taken out of the shown tabs and put back in its place; appearance settings are kept.
using System;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.LookAndFeel;
using DevExpress.XtraEditors.Controls;

namespace DevExpress.XtraTab
{
    public class PageAppearance
    {
        public AppearanceObject Header { get; } = new AppearanceObject();
        public AppearanceObject HeaderActive { get; } = new AppearanceObject();
        public AppearanceObject HeaderDisabled { get; } = new AppearanceObject();
        public AppearanceObject HeaderHotTracked { get; } = new AppearanceObject();
        public AppearanceObject PageClient { get; } = new AppearanceObject();
    }

    public class XtraTabPage : TabPage
    {
        bool pageVisible = true, pageEnabled = true;

        public XtraTabPage() { }
        public XtraTabPage(string text) : base(text) { }

        public new PageAppearance Appearance { get; } = new PageAppearance();
        public new BorderStyles BorderStyle { get; set; }
        /// <summary>
        /// ShowCloseButton and Image are stored but never drawn here, so tab headers show only
        /// their text; DevExpress draws a close button and the image in the page header.
        /// </summary>
        public DefaultBoolean ShowCloseButton { get; set; }
        public ToolTipIconType TooltipIconType { get; set; }
        public string Tooltip { get => ToolTipText; set => ToolTipText = value; }
        public string TooltipTitle { get; set; }
        public Image Image { get; set; }
        public XtraTabControl TabControl { get; internal set; }

        public bool PageVisible
        {
            get => pageVisible;
            set { if (pageVisible == value) return; pageVisible = value; TabControl?.SyncPage(this); }
        }

        public bool PageEnabled
        {
            get => pageEnabled;
            set { pageEnabled = value; foreach (Control c in Controls) c.Enabled = value; }
        }
    }

    public class XtraTabPageCollection : Collection<XtraTabPage>
    {
        readonly XtraTabControl owner;
        internal XtraTabPageCollection(XtraTabControl owner) { this.owner = owner; }
        public void AddRange(XtraTabPage[] pages) { foreach (var p in pages) Add(p); }
        public XtraTabPage Add(string text) { var p = new XtraTabPage(text); Add(p); return p; }
        protected override void InsertItem(int index, XtraTabPage item) { base.InsertItem(index, item); item.TabControl = owner; owner.SyncPage(item); }
        protected override void RemoveItem(int index) { var p = this[index]; base.RemoveItem(index); owner.RemovePage(p); }
        protected override void ClearItems() { foreach (var p in this.ToList()) owner.RemovePage(p); base.ClearItems(); }
    }

    public class TabPageChangedEventArgs : EventArgs
    {
        public TabPageChangedEventArgs(XtraTabPage prevPage, XtraTabPage page) { PrevPage = prevPage; Page = page; }
        public XtraTabPage PrevPage { get; }
        public XtraTabPage Page { get; }
    }

    public delegate void TabPageChangedEventHandler(object sender, TabPageChangedEventArgs e);

    public class XtraTabControl : TabControl, ISupportInitialize
    {
        XtraTabPage current;
        DefaultBoolean showTabHeader = DefaultBoolean.Default;
        Size headerSize;

        public XtraTabControl() { TabPages = new XtraTabPageCollection(this); }

        public new XtraTabPageCollection TabPages { get; }
        public new AppearanceObject Appearance { get; } = new AppearanceObject();
        public PageAppearance AppearancePage { get; } = new PageAppearance();
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
        public DefaultBoolean HeaderAutoFill { get; set; }
        public TabButtons HeaderButtons { get; set; }
        public TabButtonShowMode HeaderButtonsShowMode { get; set; }
        public BorderStyles BorderStyle { get; set; }
        public BorderStyles BorderStylePage { get; set; }
        public ClosePageButtonShowMode ClosePageButtonShowMode { get; set; }
        public TabOrientation HeaderOrientation { get; set; }
        /// <summary>
        /// Reading MultiLine and ShowToolTips back gives only True or Default, so a stored False
        /// comes back as Default; in DevExpress they are plain DefaultBoolean properties that
        /// return what was set.
        /// </summary>
        public DefaultBoolean MultiLine { get => Multiline ? DefaultBoolean.True : DefaultBoolean.Default; set => Multiline = value == DefaultBoolean.True; }
        public TabPageImagePosition PageImagePosition { get; set; }
        public DefaultBoolean ShowHeaderFocus { get; set; }
        public new DefaultBoolean ShowToolTips { get => base.ShowToolTips ? DefaultBoolean.True : DefaultBoolean.Default; set => base.ShowToolTips = value != DefaultBoolean.False; }
        /// <summary>
        /// TabPageWidth is ignored here and header widths follow the text; DevExpress uses it as a
        /// fixed header width.
        /// </summary>
        public int TabPageWidth { get; set; }

        public TabHeaderLocation HeaderLocation
        {
            get => Alignment == TabAlignment.Bottom ? TabHeaderLocation.Bottom : Alignment == TabAlignment.Left ? TabHeaderLocation.Left : Alignment == TabAlignment.Right ? TabHeaderLocation.Right : TabHeaderLocation.Top;
            set => Alignment = value == TabHeaderLocation.Bottom ? TabAlignment.Bottom : value == TabHeaderLocation.Left ? TabAlignment.Left : value == TabHeaderLocation.Right ? TabAlignment.Right : TabAlignment.Top;
        }

        /// <summary>False hides the tab headers (pages are then changed from code).</summary>
        public DefaultBoolean ShowTabHeader
        {
            get => showTabHeader;
            set
            {
                showTabHeader = value;
                if (value == DefaultBoolean.False)
                {
                    headerSize = ItemSize;
                    base.Appearance = TabAppearance.FlatButtons; ItemSize = new Size(0, 1); SizeMode = TabSizeMode.Fixed;
                }
                else if (!headerSize.IsEmpty)
                {
                    base.Appearance = TabAppearance.Normal; ItemSize = headerSize; SizeMode = TabSizeMode.Normal;
                }
            }
        }

        public XtraTabPage SelectedTabPage
        {
            get => SelectedTab as XtraTabPage;
            set { if (value != null && value.PageVisible && base.TabPages.Contains(value)) SelectedTab = value; }
        }

        public int SelectedTabPageIndex
        {
            get => TabPages.IndexOf(SelectedTabPage);
            set { if (value >= 0 && value < TabPages.Count) SelectedTabPage = TabPages[value]; }
        }

        public event TabPageChangedEventHandler SelectedPageChanged;

        /// <summary>Shows or hides a page in the tabs according to PageVisible, keeping the collection's order.</summary>
        internal void SyncPage(XtraTabPage page)
        {
            bool shown = base.TabPages.Contains(page);
            if (page.PageVisible && !shown)
            {
                int pos = TabPages.TakeWhile(p => p != page).Count(p => p.PageVisible && base.TabPages.Contains(p));
                base.TabPages.Insert(Math.Min(pos, base.TabPages.Count), page);
            }
            else if (!page.PageVisible && shown) base.TabPages.Remove(page);
        }

        internal void RemovePage(XtraTabPage page) { if (base.TabPages.Contains(page)) base.TabPages.Remove(page); }

        protected override void OnSelecting(TabControlCancelEventArgs e)
        {
            if (e.TabPage is XtraTabPage p && !p.PageEnabled) e.Cancel = true;
            base.OnSelecting(e);
        }

        protected override void OnSelectedIndexChanged(EventArgs e)
        {
            base.OnSelectedIndexChanged(e);
            var prev = current;
            current = SelectedTabPage;
            if (prev != current) SelectedPageChanged?.Invoke(this, new TabPageChangedEventArgs(prev, current));
        }

        protected override void OnCreateControl() { base.OnCreateControl(); current = SelectedTabPage; }

        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }
    }
}
