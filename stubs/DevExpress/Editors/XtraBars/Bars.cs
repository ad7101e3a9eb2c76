// Stand-in for DevExpress.XtraBars bar menus: BarManager, Bar, BarDockControl and the bar items. Each bar is shown
// as a WinForms ToolStrip in the BarDockControl of its side; items are ToolStrip buttons, labels, drop-downs and
// hosted editors that raise ItemClick, honour Visibility/Enabled and answer their ItemShortcut keys on the form.
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.LookAndFeel;
using DevExpress.XtraEditors;
using DevExpress.XtraEditors.Repository;

namespace DevExpress.XtraBars
{
    public class BarShortcut
    {
        public BarShortcut() : this(Keys.None) { }
        public BarShortcut(Keys key) { Key = key; }
        public Keys Key { get; }
        public bool IsExist => Key != Keys.None;
        public static readonly BarShortcut Empty = new BarShortcut();
        public override string ToString() => Key == Keys.None ? "" : new KeysConverter().ConvertToString(Key);
    }

    public class ItemClickEventArgs : EventArgs
    {
        public ItemClickEventArgs(BarItem item, BarItemLink link) { Item = item; Link = link; }
        public BarItem Item { get; }
        public BarItemLink Link { get; }
    }

    public delegate void ItemClickEventHandler(object sender, ItemClickEventArgs e);

    public class BarItemAppearance
    {
        public AppearanceObject Normal { get; } = new AppearanceObject();
        public AppearanceObject Pressed { get; } = new AppearanceObject();
        public AppearanceObject Disabled { get; } = new AppearanceObject();
    }

    /// <summary>One place an item shows in a bar or menu.</summary>
    public class BarItemLink
    {
        internal ToolStripItem View;
        public BarItemLink(BarItem item, bool beginGroup = false) { Item = item; BeginGroup = beginGroup; }
        public BarItem Item { get; }
        public bool BeginGroup { get; set; }
        public bool Visible { get; set; } = true;
        public int Width { get; set; }
        public BarItemPaintStyle PaintStyle { get; set; }
        public BarLinkUserDefines UserDefine { get; set; }
        public string Caption => Item?.Caption;
        public bool Enabled => Item?.Enabled ?? false;
        public object Data { get; set; }
        public void Focus() => View?.Select();
    }

    public class BarItemLinkCollection : Collection<BarItemLink>
    {
        public event EventHandler Changed;
        public BarItemLink Add(BarItem item) => Add(item, false);
        public BarItemLink Add(BarItem item, bool beginGroup)
        {
            var l = new BarItemLink(item, beginGroup);
            Add(l);
            return l;
        }
        /// <summary>
        /// The keyTip and dropDownKeyTip arguments are dropped in this stub, while DevExpress keeps
        /// both on the link it adds.
        /// </summary>
        public BarItemLink Add(BarItem item, bool beginGroup, string keyTip, string dropDownKeyTip, bool visible)
        {
            var l = Add(item, beginGroup);
            l.Visible = visible;
            return l;
        }
        public void AddRange(BarItem[] items) { foreach (var i in items) Add(i); }
        public void Remove(BarItem item) { foreach (var l in this.Where(l => l.Item == item).ToList()) Remove(l); }
        protected override void InsertItem(int index, BarItemLink item) { base.InsertItem(index, item); Changed?.Invoke(this, EventArgs.Empty); }
        protected override void RemoveItem(int index) { base.RemoveItem(index); Changed?.Invoke(this, EventArgs.Empty); }
        protected override void ClearItems() { base.ClearItems(); Changed?.Invoke(this, EventArgs.Empty); }
    }

    /// <summary>A designer-written link of a bar: which item, and its per-link settings.</summary>
    public class LinkPersistInfo
    {
        public LinkPersistInfo() { }
        public LinkPersistInfo(BarItem item) : this(item, false) { }
        public LinkPersistInfo(BarItem item, bool beginGroup) { Item = item; BeginGroup = beginGroup; }
        public LinkPersistInfo(BarLinkUserDefines userDefine, bool beginGroup, BarItem item, bool visible)
        { UserDefine = userDefine; BeginGroup = beginGroup; Item = item; Visible = visible; }
        public LinkPersistInfo(BarLinkUserDefines userDefine, BarItem item, BarItemPaintStyle paintStyle)
        { UserDefine = userDefine; Item = item; PaintStyle = paintStyle; }
        /// <summary>
        /// Here keyTip2 and dropDownKeyTip are ignored and mostRecentlyUsed is only stored, whereas
        /// DevExpress keeps the key tips and uses the recently-used flag for its menus.
        /// </summary>
        public LinkPersistInfo(BarLinkUserDefines userDefine, BarItem item, string keyTip, bool beginGroup, bool visible, bool mostRecentlyUsed,
            int width, Image glyph = null, BarItemPaintStyle paintStyle = BarItemPaintStyle.Standard, string keyTip2 = "", string dropDownKeyTip = "")
        {
            UserDefine = userDefine; Item = item; KeyTip = keyTip; BeginGroup = beginGroup; Visible = visible;
            MostRecentlyUsed = mostRecentlyUsed; Width = width; Glyph = glyph; PaintStyle = paintStyle;
        }

        public BarItem Item { get; set; }
        public bool BeginGroup { get; set; }
        public BarLinkUserDefines UserDefine { get; set; }
        public BarItemPaintStyle PaintStyle { get; set; }
        public string KeyTip { get; set; } = "";
        public bool Visible { get; set; } = true;
        public bool MostRecentlyUsed { get; set; } = true;
        public int Width { get; set; }
        public Image Glyph { get; set; }
    }

    public class LinksInfo : Collection<LinkPersistInfo>
    {
        public void AddRange(LinkPersistInfo[] links) { foreach (var l in links) Add(l); }
    }

    public class BarManagerCategory
    {
        public BarManagerCategory() { }
        public BarManagerCategory(string name) : this(name, Guid.NewGuid()) { }
        public BarManagerCategory(string name, Guid guid) { Name = name; Guid = guid; }
        public string Name { get; set; }
        public Guid Guid { get; set; }
        public bool Visible { get; set; } = true;
    }

    public class BarManagerCategoryCollection : Collection<BarManagerCategory>
    {
        public void AddRange(BarManagerCategory[] items) { foreach (var i in items) Add(i); }
    }

    public abstract class BarItem : Component
    {
        readonly List<BarItemLink> links = new List<BarItemLink>();
        string caption = "";
        bool enabled = true;
        BarItemVisibility visibility;
        Image glyph, largeGlyph;

        public string Caption { get => caption; set { caption = value ?? ""; Refresh(); } }
        public int Id { get; set; }
        public string Name { get; set; } = "";
        public object Tag { get; set; }
        public bool Enabled { get => enabled; set { enabled = value; Refresh(); } }
        public BarItemVisibility Visibility { get => visibility; set { visibility = value; Refresh(); } }
        public Image Glyph { get => glyph; set { glyph = value; Refresh(); } }
        public Image LargeGlyph { get => largeGlyph; set { largeGlyph = value; Refresh(); } }
        public Image GlyphDisabled { get; set; }
        public Image LargeGlyphDisabled { get; set; }
        /// <summary>
        /// Stored only: this stub never takes a glyph from the manager's Images by this index, as
        /// DevExpress does, so an item shows only what Glyph or LargeGlyph holds.
        /// </summary>
        public int ImageIndex { get; set; } = -1;
        public BarShortcut ItemShortcut { get; set; } = BarShortcut.Empty;
        public BarItemLinkAlignment Alignment { get; set; }
        public BarItemCaptionAlignment CaptionAlignment { get; set; }
        public BarItemAppearance ItemAppearance { get; } = new BarItemAppearance();
        public BarItemAppearance ItemInMenuAppearance { get; } = new BarItemAppearance();
        public AppearanceObject Appearance => ItemAppearance.Normal;
        public AppearanceObject AppearanceDisabled => ItemAppearance.Disabled;
        public BarItemEventFireMode ItemClickFireMode { get; set; }
        public BarMenuMerge MergeType { get; set; }
        public BarItemPaintStyle PaintStyle { get; set; }
        public DevExpress.XtraEditors.Controls.BorderStyles Border { get; set; }
        public SuperToolTip SuperTip { get; set; }
        public string Hint { get; set; } = "";
        public int LargeWidth { get; set; }
        public BarManagerCategory Category { get; set; }
        public string Description { get; set; }
        public DevExpress.XtraBars.Ribbon.RibbonItemStyles RibbonStyle { get; set; }
        public BarManager Manager { get; internal set; }

        /// <summary>The links of this item in bars and menus.</summary>
        public IList<BarItemLink> Links => links;

        public event ItemClickEventHandler ItemClick;

        /// <summary>Shown in the running program (Always or OnlyInRuntime).</summary>
        public bool IsVisible => visibility == BarItemVisibility.Always || visibility == BarItemVisibility.OnlyInRuntime;

        public void PerformClick() => PerformClick(links.FirstOrDefault());

        public virtual void PerformClick(BarItemLink link)
        {
            if (!enabled) return;
            Manager?.PostEdits(Manager.Form);
            var e = new ItemClickEventArgs(this, link);
            OnClick(e);
            ItemClick?.Invoke(this, e);
            Manager?.RaiseItemClick(e);
        }

        protected virtual void OnClick(ItemClickEventArgs e) { }

        internal ToolStripItem CreateView(BarItemLink link, bool inMenu)
        {
            links.Add(link);
            var v = CreateToolStripItem(link, inMenu);
            link.View = v;
            v.Tag = link;
            Update(v, link);
            return v;
        }

        protected virtual ToolStripItem CreateToolStripItem(BarItemLink link, bool inMenu)
        {
            ToolStripItem v = inMenu ? (ToolStripItem)new ToolStripMenuItem() : new ToolStripButton();
            v.Click += (s, e) => PerformClick(link);
            return v;
        }

        /// <summary>Puts Caption, glyph, Enabled and Visibility on a shown link.</summary>
        protected virtual void Update(ToolStripItem v, BarItemLink link)
        {
            v.Text = caption;
            v.Enabled = enabled;
            v.Visible = IsVisible && link.Visible;
            v.Image = ViewImage(v);
            v.ImageScaling = ToolStripItemImageScaling.None;
            v.Alignment = Alignment == BarItemLinkAlignment.Right || Alignment == BarItemLinkAlignment.Far ? ToolStripItemAlignment.Right : ToolStripItemAlignment.Left;
            v.ToolTipText = SuperTip?.ToString() ?? Hint;
            var a = ItemAppearance.Normal;
            if (a.Options.UseFont && a.Font != null) v.Font = a.Font;
            if (a.Options.UseForeColor && !a.ForeColor.IsEmpty) v.ForeColor = a.ForeColor;
            if (!(v is ToolStripMenuItem) && v.Image != null && !string.IsNullOrEmpty(caption))
            {
                v.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText;
                v.TextImageRelation = CaptionAlignment == BarItemCaptionAlignment.Right ? TextImageRelation.ImageBeforeText
                    : CaptionAlignment == BarItemCaptionAlignment.Left ? TextImageRelation.TextBeforeImage
                    : CaptionAlignment == BarItemCaptionAlignment.Top ? TextImageRelation.TextAboveImage
                    : CaptionAlignment == BarItemCaptionAlignment.Bottom || this is BarLargeButtonItem ? TextImageRelation.ImageAboveText
                    : TextImageRelation.ImageBeforeText;
            }
            if (v is ToolStripMenuItem m && ItemShortcut.IsExist) m.ShortcutKeyDisplayString = ItemShortcut.ToString();
        }

        protected virtual Image ViewImage(ToolStripItem v) => glyph ?? largeGlyph;

        protected void Refresh()
        {
            foreach (var l in links) if (l.View != null) Update(l.View, l);
        }
    }

    public class BarBaseButtonItem : BarItem
    {
        bool down;
        public BarButtonStyle ButtonStyle { get; set; }
        public int GroupIndex { get; set; }
        public bool ActAsDropDown { get; set; }
        public object DropDownControl { get; set; }
        public bool Down { get => down; set { if (down == value) return; down = value; Refresh(); } }

        /// <summary>
        /// This stub only flips Down; it does not release the other Check-style buttons that share
        /// this GroupIndex, which DevExpress does.
        /// </summary>
        protected override void OnClick(ItemClickEventArgs e)
        {
            if (ButtonStyle == BarButtonStyle.Check) Down = !Down;
        }

        protected override void Update(ToolStripItem v, BarItemLink link)
        {
            base.Update(v, link);
            if (v is ToolStripButton b) b.Checked = down;
        }
    }

    public class BarButtonItem : BarBaseButtonItem
    {
        public BarButtonItem() { }
        public BarButtonItem(BarManager manager, string caption) { Caption = caption; manager?.Items.Add(this); }
    }

    public class BarLargeButtonItem : BarButtonItem
    {
        public BarLargeButtonItem() { }
        public BarLargeButtonItem(BarManager manager, string caption) : base(manager, caption) { }
        protected override Image ViewImage(ToolStripItem v) => v is ToolStripMenuItem ? (Glyph ?? LargeGlyph) : (LargeGlyph ?? Glyph);
    }

    public class BarCheckItem : BarBaseButtonItem
    {
        bool isChecked;
        public BarCheckItem() { }
        public BarCheckItem(BarManager manager, bool check) { isChecked = check; manager?.Items.Add(this); }
        public bool Checked
        {
            get => isChecked;
            set { if (isChecked == value) return; isChecked = value; Refresh(); CheckedChanged?.Invoke(this, new ItemClickEventArgs(this, Links.FirstOrDefault())); }
        }
        public bool BindableChecked { get => Checked; set => Checked = value; }
        public event ItemClickEventHandler CheckedChanged;

        protected override void OnClick(ItemClickEventArgs e)
        {
            if (GroupIndex > 0 && Checked) return;
            Checked = !Checked;
            if (Checked && GroupIndex > 0 && Manager != null)
                foreach (var o in Manager.Items.OfType<BarCheckItem>()) if (o != this && o.GroupIndex == GroupIndex) o.Checked = false;
        }

        protected override void Update(ToolStripItem v, BarItemLink link)
        {
            base.Update(v, link);
            if (v is ToolStripButton b) b.Checked = isChecked;
            if (v is ToolStripMenuItem m) m.Checked = isChecked;
        }
    }

    public class BarStaticItem : BarItem
    {
        public StringAlignment TextAlignment { get; set; } = StringAlignment.Near;
        /// <summary>
        /// Stored only: Spring does not stretch the label over the bar's free space as it does in
        /// DevExpress; only a fixed Width on the item or its link changes the size.
        /// </summary>
        public BarStaticItemSize AutoSize { get; set; }
        public int Width { get; set; }

        protected override ToolStripItem CreateToolStripItem(BarItemLink link, bool inMenu)
        {
            var l = new ToolStripLabel();
            l.Click += (s, e) => PerformClick(link);
            return l;
        }

        protected override void Update(ToolStripItem v, BarItemLink link)
        {
            base.Update(v, link);
            v.DisplayStyle = v.Image != null ? ToolStripItemDisplayStyle.ImageAndText : ToolStripItemDisplayStyle.Text;
            v.TextImageRelation = TextImageRelation.ImageBeforeText;
            v.TextAlign = TextAlignment == StringAlignment.Center ? ContentAlignment.MiddleCenter : TextAlignment == StringAlignment.Far ? ContentAlignment.MiddleRight : ContentAlignment.MiddleLeft;
            if (Width > 0 || link.Width > 0) { v.AutoSize = false; v.Width = link.Width > 0 ? link.Width : Width; }
        }
    }

    /// <summary>
    /// This stub shows the header as a plain static label, without the separate header look
    /// DevExpress gives it in menus.
    /// </summary>
    public class BarHeaderItem : BarStaticItem { }

    /// <summary>An editor in a bar: Edit's kind of editor, sharing Edit's settings; EditValue is the editor's.</summary>
    public class BarEditItem : BarItem
    {
        object editValue;
        RepositoryItem edit;
        readonly List<BaseEdit> editors = new List<BaseEdit>();

        public RepositoryItem Edit { get => edit; set { edit = value; } }
        public int Width { get; set; } = 100;
        public EditorShowMode EditorShowMode { get; set; }
        public bool VisibleWhenVertical { get; set; }
        public event EventHandler EditValueChanged;

        public object EditValue
        {
            get => editValue;
            set
            {
                if (Equals(editValue, value)) return;
                editValue = value;
                foreach (var e in editors) e.EditValue = value;
                EditValueChanged?.Invoke(this, EventArgs.Empty);
            }
        }

        protected override ToolStripItem CreateToolStripItem(BarItemLink link, bool inMenu)
        {
            var ed = edit?.CreateBoundEditor() ?? new TextEdit();
            ed.EditValue = editValue;
            ed.EditValueChanged += (s, e) => EditValue = ((BaseEdit)s).EditValue;
            editors.Add(ed);
            ed.Width = link.Width > 0 ? link.Width : Width;
            var host = new ToolStripControlHost(ed) { AutoSize = false, Width = ed.Width, Height = 22 };
            GC.SuppressFinalize(host); // a host the bar dropped must not, when finalized, take its editor out of a live tool strip (Mono fails doing so)
            return host;
        }

        protected override void Update(ToolStripItem v, BarItemLink link)
        {
            base.Update(v, link);
            v.Text = "";
        }
    }

    /// <summary>A drop-down menu of the items its links name.</summary>
    public class BarCustomContainerItem : BarItem
    {
        public LinksInfo LinksPersistInfo { get; } = new LinksInfo();
        public BarItemLinkCollection ItemLinks { get; } = new BarItemLinkCollection();
        public bool ShowMenuCaption { get; set; }
        public string MenuCaption { get; set; }
        public event EventHandler Popup;

        internal IEnumerable<BarItemLink> AllLinks() =>
            LinksPersistInfo.Where(p => p.Item != null).Select(p => new BarItemLink(p.Item, p.BeginGroup) { Visible = p.Visible, Width = p.Width })
                .Concat(ItemLinks);

        protected override ToolStripItem CreateToolStripItem(BarItemLink link, bool inMenu)
        {
            ToolStripDropDownItem d = inMenu ? (ToolStripDropDownItem)new ToolStripMenuItem() : new ToolStripDropDownButton();
            d.DropDownOpening += (s, e) =>
            {
                d.DropDownItems.Clear();
                foreach (var l in AllLinks())
                {
                    if (l.BeginGroup && d.DropDownItems.Count > 0) d.DropDownItems.Add(new ToolStripSeparator());
                    d.DropDownItems.Add(l.Item.CreateView(l, true));
                }
                Popup?.Invoke(this, EventArgs.Empty);
            };
            d.DropDownItems.Add(new ToolStripMenuItem(" "));
            return d;
        }
    }

    public class BarSubItem : BarCustomContainerItem
    {
        public BarSubItem() { }
        public BarSubItem(BarManager manager, string caption) { Caption = caption; manager?.Items.Add(this); }
    }

    public class BarLinkContainerItem : BarCustomContainerItem { }

    public class BarDockingMenuItem : BarLinkContainerItem { }

    public class BarItems : Collection<BarItem>
    {
        readonly BarManager manager;
        internal BarItems(BarManager manager) { this.manager = manager; }
        public void AddRange(BarItem[] items) { foreach (var i in items) Add(i); }
        public BarItem this[string name] { get { foreach (var i in this) if (i.Name == name) return i; return null; } }
        protected override void InsertItem(int index, BarItem item) { base.InsertItem(index, item); item.Manager = manager; }
    }

    public class BarOptions
    {
        public bool AllowQuickCustomization { get; set; } = true;
        public bool AllowRename { get; set; }
        public BarAutoPopupMode AutoPopupMode { get; set; }
        public BarState BarState { get; set; }
        public bool DisableClose { get; set; }
        public bool DisableCustomization { get; set; }
        public bool DrawBorder { get; set; } = true;
        public bool DrawDragBorder { get; set; } = true;
        public bool MultiLine { get; set; }
        public bool RotateWhenVertical { get; set; } = true;
        public bool UseWholeRow { get; set; }
        public bool Hidden { get; set; }
    }

    public class BarAppearances
    {
        public AppearanceObject Normal { get; } = new AppearanceObject();
        public AppearanceObject Disabled { get; } = new AppearanceObject();
    }

    public class Bar
    {
        bool visible = true;
        internal ToolStrip View;

        public Bar() { }
        public Bar(BarManager manager) : this(manager, "") { }
        public Bar(BarManager manager, string name) { BarName = name; Text = name; manager?.Bars.Add(this); }

        public string BarName { get; set; } = "";
        public string Text { get; set; } = "";
        /// <summary>
        /// DockCol is ignored in this stub, so bars that share a DockRow each take a row of their
        /// own instead of sitting side by side as in DevExpress.
        /// </summary>
        public int DockCol { get; set; }
        public int DockRow { get; set; }
        public BarDockStyle DockStyle { get; set; }
        public BarCanDockStyle CanDockStyle { get; set; }
        /// <summary>
        /// No bar in this stub can be dragged, floated or redocked, so FloatLocation and
        /// CanDockStyle are kept but never used.
        /// </summary>
        public Point FloatLocation { get; set; }
        public BarOptions OptionsBar { get; } = new BarOptions();
        public AppearanceObject Appearance => BarAppearance.Normal;
        public BarAppearances BarAppearance { get; } = new BarAppearances();
        public LinksInfo LinksPersistInfo { get; } = new LinksInfo();
        public BarItemLinkCollection ItemLinks { get; } = new BarItemLinkCollection();
        public BarManager Manager { get; internal set; }
        public object StandaloneBarDockControl { get; set; }
        public bool Visible { get => visible; set { visible = value; if (View != null) View.Visible = value; } }


        /// <summary>The links to show: the designer's LinksPersistInfo, then links added in code.</summary>
        internal IEnumerable<BarItemLink> AllLinks() =>
            LinksPersistInfo.Where(p => p.Item != null)
                .Select(p => new BarItemLink(p.Item, p.BeginGroup) { Visible = p.Visible, Width = p.Width, PaintStyle = p.PaintStyle, UserDefine = p.UserDefine })
                .Concat(ItemLinks);

        internal ToolStrip BuildView()
        {
            var ts = new ToolStrip { GripStyle = ToolStripGripStyle.Hidden, Dock = System.Windows.Forms.DockStyle.Top, Stretch = true, CanOverflow = true,
                ImageScalingSize = new Size(32, 32), Visible = visible, Text = Text };
            var a = BarAppearance.Normal;
            if (a.Options.UseFont && a.Font != null) ts.Font = a.Font;
            if (!a.BackColor.IsEmpty) ts.BackColor = a.BackColor;
            foreach (var l in AllLinks())
            {
                if (l.BeginGroup && ts.Items.Count > 0)
                    ts.Items.Add(new ToolStripSeparator { Alignment = l.Item.Alignment == BarItemLinkAlignment.Right ? ToolStripItemAlignment.Right : ToolStripItemAlignment.Left });
                ts.Items.Add(l.Item.CreateView(l, false));
            }
            View = ts;
            return ts;
        }
    }

    public class Bars : Collection<Bar>
    {
        readonly BarManager manager;
        internal Bars(BarManager manager) { this.manager = manager; }
        public void AddRange(Bar[] bars) { foreach (var b in bars) Add(b); }
        public Bar this[string name] { get { foreach (var b in this) if (b.BarName == name) return b; return null; } }
        protected override void InsertItem(int index, Bar item) { base.InsertItem(index, item); item.Manager = manager; }
    }

    public class BarDockControls : Collection<BarDockControl>
    {
        readonly BarManager manager;
        internal BarDockControls(BarManager manager) { this.manager = manager; }
        protected override void InsertItem(int index, BarDockControl item)
        {
            base.InsertItem(index, item);
            item.Manager = manager;
            // Designers add the top, bottom, left and right dock controls in that order, some without setting Dock.
            if (item.Dock == DockStyle.None && index < 4) item.Dock = new[] { DockStyle.Top, DockStyle.Bottom, DockStyle.Left, DockStyle.Right }[index];
        }
    }

    /// <summary>The strip along one side of the form holding the bars docked there.</summary>
    public class BarDockControl : Panel
    {
        BarManager manager;
        public BarDockControl() { Size = Size.Empty; }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        internal bool Wrapping;
        public BarManager Manager { get => manager; set { manager = value; if (value != null && !value.DockControls.Contains(this)) value.DockControls.Add(this); } }

        protected override void OnCreateControl()
        {
            base.OnCreateControl();
            manager?.BuildDock(this);
        }

        internal BarDockStyle Side =>
            Dock == DockStyle.Top ? BarDockStyle.Top : Dock == DockStyle.Bottom ? BarDockStyle.Bottom
            : Dock == DockStyle.Left ? BarDockStyle.Left : Dock == DockStyle.Right ? BarDockStyle.Right : BarDockStyle.None;
    }

    public class BarManager : Component, ISupportInitialize
    {
        Control form;

        public BarManager() { Items = new BarItems(this); Bars = new Bars(this); DockControls = new BarDockControls(this); }
        public BarManager(IContainer container) : this() { container?.Add(this); }

        public BarItems Items { get; }
        public Bars Bars { get; }
        public BarDockControls DockControls { get; }
        public RepositoryItemCollection RepositoryItems { get; } = new RepositoryItemCollection();
        public BarManagerCategoryCollection Categories { get; } = new BarManagerCategoryCollection();
        public BarAndDockingController Controller { get; set; }
        public Bar StatusBar { get; set; }
        public Bar MainMenu { get; set; }
        public int MaxItemId { get; set; }
        /// <summary>
        /// Stored only: this stub does not merge a child form's bars into the MDI parent's menu.
        /// Each form keeps its own bars, and only shortcut keys reach the child's managers first.
        /// </summary>
        public BarMdiMenuMergeStyle MdiMenuMergeStyle { get; set; }
        public DevExpress.XtraBars.Docking.DockManager DockManager { get; set; }
        public bool ShowFullMenusAfterDelay { get; set; }
        public bool AllowShowToolbarsPopup { get; set; } = true;
        public bool AllowQuickCustomization { get; set; } = true;
        public bool ShowCloseButton { get; set; }
        public object Images { get; set; }
        public UserLookAndFeel LookAndFeel => Controller?.LookAndFeel ?? UserLookAndFeel.Default;

        public event ItemClickEventHandler ItemClick;
        internal void RaiseItemClick(ItemClickEventArgs e) => ItemClick?.Invoke(this, e);

        /// <summary>The form (or control) whose keys trigger the items' shortcuts.</summary>
        public Control Form
        {
            get => form;
            set
            {
                form = value;
                if (form != null) ShortcutFilter.Register(this);
            }
        }

        /// <summary>As in the bars it stands in for, the form's grids close their editor and post the row being edited
        /// before a clicked item's handler runs (the bar takes no focus, so no grid is left).</summary>
        internal void PostEdits(Control c)
        {
            if (c is DevExpress.XtraEditors.Container.EditorContainer e) e.PostEditBeforeClick();
            if (c != null) foreach (Control k in c.Controls) PostEdits(k);
        }

        /// <summary>Runs the item whose shortcut is this key; true when one did.</summary>
        internal bool ProcessShortcut(Keys keyData)
        {
            foreach (var item in Items)
            {
                if (!item.ItemShortcut.IsExist || item.ItemShortcut.Key != keyData || !item.Enabled || !item.IsVisible) continue;
                // Mono runs message filters outside the window procedure, which hands a handler's exception to
                // Application.ThreadException (as a click's does); unhandled here it ended the program.
                try { item.PerformClick(); } catch (Exception ex) { Application.OnThreadException(ex); }
                return true;
            }
            return false;
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing) ShortcutFilter.Unregister(this);
            base.Dispose(disposing);
        }

        /// <summary>Sees each key pressed in the program before the focused control and hands it to the bar
        /// managers of the form holding the focus (its active MDI child first, its MDI parent last).</summary>
        sealed class ShortcutFilter : IMessageFilter
        {
            static ShortcutFilter instance;
            readonly List<WeakReference<BarManager>> managers = new List<WeakReference<BarManager>>();

            internal static void Register(BarManager m)
            {
                if (instance == null) { instance = new ShortcutFilter(); Application.AddMessageFilter(instance); }
                instance.managers.Add(new WeakReference<BarManager>(m));
            }

            internal static void Unregister(BarManager m) => instance?.managers.RemoveAll(w => !w.TryGetTarget(out var x) || x == m);

            public bool PreFilterMessage(ref Message m)
            {
                const int WM_KEYDOWN = 0x100, WM_SYSKEYDOWN = 0x104;
                if (m.Msg != WM_KEYDOWN && m.Msg != WM_SYSKEYDOWN) return false;
                if (m.HWnd == IntPtr.Zero) return GiveKeyboardBack(m);
                var focused = Control.FromChildHandle(m.HWnd);
                if (focused is ComboBox cb && cb.DroppedDown) return false; // keys of an open list stay with it
                var target = focused?.FindForm() ?? System.Windows.Forms.Form.ActiveForm;
                if (target == null) return false;
                Keys key = (Keys)(int)(long)m.WParam | Control.ModifierKeys;
                var live = new List<BarManager>();
                managers.RemoveAll(w => !w.TryGetTarget(out var x));
                foreach (var w in managers) if (w.TryGetTarget(out var x) && x.form != null && !x.form.IsDisposed) live.Add(x);
                foreach (var f in new[] { target.ActiveMdiChild, target, target.MdiParent })
                {
                    if (f == null) continue;
                    foreach (var bm in live)
                        if ((bm.form == f || bm.form.FindForm() == f) && bm.form.Visible && bm.ProcessShortcut(key)) return true;
                }
                return false;
            }

            /// <summary>Under Mono a plain MessageBox that closes leaves the keyboard with no window (no window manager hands it
            /// back, as an XtraForm dialog does itself) and its keys came here for none: the form in front takes it back, on the
            /// control that had it there, and the key goes to that control.</summary>
            static bool GiveKeyboardBack(Message m)
            {
                var front = Application.OpenForms.Cast<Form>().LastOrDefault(f => f.TopLevel && f.Visible && f.Enabled && !(f is Alerter.AlertControl.AlertForm));
                Control c = front?.ActiveMdiChild ?? front;
                while (c is ContainerControl cc && cc.ActiveControl != null) c = cc.ActiveControl;
                if (c == null || PostMessage == null) return false;
                c.Focus();
                PostMessage.Invoke(null, new object[] { c.Handle, Enum.ToObject(PostMessage.GetParameters()[1].ParameterType, m.Msg), m.WParam, m.LParam });
                return true;
            }

            static readonly System.Reflection.MethodInfo PostMessage = typeof(Form).Assembly.GetType("System.Windows.Forms.XplatUI")?
                .GetMethods(System.Reflection.BindingFlags.Static | System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Public)
                .FirstOrDefault(x => x.Name == "PostMessage" && x.GetParameters().Length == 4);
        }

        /// <summary>The status bar lies at the bottom of the form whatever side its DockStyle names.</summary>
        BarDockStyle SideOf(Bar b) => b == StatusBar && b.DockStyle != BarDockStyle.Standalone ? BarDockStyle.Bottom : b.DockStyle;

        /// <summary>Shows in a dock control the bars docked on its side (Standalone bars go on top).</summary>
        internal void BuildDock(BarDockControl dock)
        {
            var side = dock.Side;
            var bars = Bars.Where(b => b.View == null && (SideOf(b) == side || side == BarDockStyle.Top && (b.DockStyle == BarDockStyle.Standalone || SideOf(b) == BarDockStyle.None)))
                .OrderByDescending(b => b.DockRow).ToList();
            if (bars.Count == 0) return;
            dock.SuspendLayout();
            int total = 0;
            foreach (var b in bars)
            {
                var ts = b.BuildView();
                ts.Dock = side == BarDockStyle.Bottom ? DockStyle.Bottom : side == BarDockStyle.Left ? DockStyle.Left : side == BarDockStyle.Right ? DockStyle.Right : DockStyle.Top;
                if (side == BarDockStyle.Left || side == BarDockStyle.Right) ts.LayoutStyle = ToolStripLayoutStyle.VerticalStackWithOverflow;
                dock.Controls.Add(ts);
                total += side == BarDockStyle.Left || side == BarDockStyle.Right ? ts.PreferredSize.Width : ts.PreferredSize.Height;
            }
            if (side == BarDockStyle.Left || side == BarDockStyle.Right) dock.Width = Math.Max(dock.Width, total);
            else
            {
                dock.Height = Math.Max(dock.Height, total);
                int oneRow = dock.Height;
                dock.Resize += (s, e) => Wrap(dock);
                foreach (var ts in dock.Controls.OfType<ToolStrip>()) ts.Layout += (s, e) => Wrap(dock); // items shown or hidden later
                Wrap(dock);
                if (dock.Height > oneRow) MakeRoom(dock, dock.Height - oneRow);
            }
            dock.ResumeLayout();
        }

        /// <summary>The form grows by the rows a bar wraps onto, and its placed controls keep clear of the bar.</summary>
        static void MakeRoom(BarDockControl dock, int rows)
        {
            if (!(dock.Parent is Form form)) return;
            bool placed = false;
            foreach (Control c in form.Controls)
            {
                if (c is BarDockControl || c.Dock != DockStyle.None) continue;
                placed = true;
                bool top = (c.Anchor & AnchorStyles.Top) != 0, bottom = (c.Anchor & AnchorStyles.Bottom) != 0;
                if (dock.Dock == DockStyle.Top ? !top : !bottom) continue; // the growth moves them, or they stay clear
                if (dock.Dock == DockStyle.Top) c.Top += rows;
                else if (!top) c.Top -= rows;
                if (top && bottom) c.Height -= rows;
            }
            if (placed) form.Height += rows;
        }

        /// <summary>A bar whose items don't fit the form's width shows them on more rows instead of in its overflow.</summary>
        static void Wrap(BarDockControl dock)
        {
            if (dock.Width <= 0 || dock.Wrapping) return;
            dock.Wrapping = true;
            try { WrapBars(dock); } finally { dock.Wrapping = false; }
        }

        static void WrapBars(BarDockControl dock)
        {
            int height = 0;
            foreach (var ts in dock.Controls.OfType<ToolStrip>())
            {
                int need = ts.Padding.Horizontal + ts.Items.Cast<ToolStripItem>().Where(i => i.Available).Sum(i => i.GetPreferredSize(Size.Empty).Width + i.Margin.Horizontal);
                var style = need > dock.Width ? ToolStripLayoutStyle.Flow : ToolStripLayoutStyle.HorizontalStackWithOverflow;
                if (ts.LayoutStyle != style) ts.LayoutStyle = style;
                if (ts.Visible) height += style == ToolStripLayoutStyle.Flow ? ts.GetPreferredSize(new Size(dock.Width, 0)).Height : ts.PreferredSize.Height;
            }
            if (height > 0 && dock.Height != height) dock.Height = height;
        }

        /// <summary>
        /// These are empty in this stub. In DevExpress, EndInit and ForceInitialize build the bars;
        /// here each BarDockControl builds its bars once its control is created.
        /// </summary>
        public void BeginInit() { }
        public void EndInit() { }
        public void BeginUpdate() { }
        public void EndUpdate() { }
        public void ForceInitialize() { }
    }

    /// <summary>A context menu of bar items.</summary>
    public class PopupMenu : Component, ISupportInitialize
    {
        ContextMenuStrip menu;
        public PopupMenu() { }
        public PopupMenu(IContainer container) { container?.Add(this); }
        public PopupMenu(BarManager manager) { Manager = manager; }
        public string Name { get; set; }
        public BarManager Manager { get; set; }
        public LinksInfo LinksPersistInfo { get; } = new LinksInfo();
        public BarItemLinkCollection ItemLinks { get; } = new BarItemLinkCollection();
        public bool ShowCaption { get; set; }
        public string MenuCaption { get; set; }
        public event EventHandler Popup;

        public void ShowPopup(Point screenPoint)
        {
            menu?.Dispose();
            menu = new ContextMenuStrip();
            var links = LinksPersistInfo.Where(p => p.Item != null).Select(p => new BarItemLink(p.Item, p.BeginGroup)).Concat(ItemLinks);
            foreach (var l in links)
            {
                if (l.BeginGroup && menu.Items.Count > 0) menu.Items.Add(new ToolStripSeparator());
                menu.Items.Add(l.Item.CreateView(l, true));
            }
            Popup?.Invoke(this, EventArgs.Empty);
            menu.Show(screenPoint);
        }

        /// <summary>
        /// The manager argument is ignored in this stub, unlike DevExpress, which shows the menu
        /// through that manager; the menu here uses its own Manager only for item clicks.
        /// </summary>
        public void ShowPopup(BarManager manager, Point screenPoint) => ShowPopup(screenPoint);
        public bool Visible => menu != null && menu.Visible;
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }
        protected override void Dispose(bool disposing) { if (disposing) menu?.Dispose(); base.Dispose(disposing); }
    }
}
