// Stand-in for DevExpress.XtraBars.Docking: DockManager puts its root panels on the form; a DockPanel is a Panel with
// a caption docked on its side (an auto-hidden one slides out of its strip when pointed at); options are kept.
using System;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.LookAndFeel;

namespace DevExpress.XtraBars.Docking
{
    /// <summary>
    /// None of these options is read in this stub, so a panel's buttons and docking targets stay as
    /// they are, whereas the DevExpress panel acts on them.
    /// </summary>
    public class DockPanelOptions
    {
        public bool AllowDockBottom { get; set; } = true;
        public bool AllowDockFill { get; set; } = true;
        public bool AllowDockLeft { get; set; } = true;
        public bool AllowDockRight { get; set; } = true;
        public bool AllowDockTop { get; set; } = true;
        public bool AllowFloating { get; set; } = true;
        public bool FloatOnDblClick { get; set; } = true;
        public bool ShowAutoHideButton { get; set; } = true;
        public bool ShowCloseButton { get; set; } = true;
        public bool ShowMaximizeButton { get; set; } = true;
    }

    public class DockingOptions
    {
        public bool CloseActiveTabOnly { get; set; } = true;
        public bool FloatOnDblClick { get; set; } = true;
        public bool ShowAutoHideButton { get; set; } = true;
        public bool ShowCloseButton { get; set; } = true;
        public bool ShowMaximizeButton { get; set; } = true;
    }

    public class DockManagerSerializationOptions
    {
        public bool RestoreDockPanelsText { get; set; } = true;
    }

    public class DockPanel : Panel
    {
        readonly Label caption = new Label { Dock = System.Windows.Forms.DockStyle.Top, Height = 20, TextAlign = ContentAlignment.MiddleLeft, BackColor = SystemColors.ActiveCaption, ForeColor = SystemColors.ActiveCaptionText };
        DockingStyle dock = DockingStyle.Left;
        DockVisibility visibility = DockVisibility.Visible;

        public DockPanel() { Controls.Add(caption); Width = 200; }
        public DockPanelOptions Options { get; } = new DockPanelOptions();
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public Guid ID { get; set; }
        public Size OriginalSize { get; set; }
        public DockingStyle SavedDock { get; set; }
        public int SavedIndex { get; set; }
        public TabsPosition TabsPosition { get; set; }
        public DefaultBoolean DockVertical { get; set; }
        public bool FloatVertical { get; set; }
        /// <summary>
        /// ActiveChild and Tabbed are only stored here and arrange nothing, whereas DevExpress
        /// shows the child panels of a tabbed panel as tabs.
        /// </summary>
        public DockPanel ActiveChild { get; set; }
        public bool Tabbed { get; set; }
        public int ImageIndex { get; set; } = -1;
        public DockManager DockManager { get; internal set; }
        public override string Text { get => base.Text; set { base.Text = value; caption.Text = value; } }

        public new DockingStyle Dock
        {
            get => dock;
            set
            {
                dock = value;
                // DockingStyle.Float maps to DockStyle.None, which leaves the panel on its parent
                // at its own bounds, whereas DevExpress moves a floating panel into a separate
                // float form.
                base.Dock = Parent is AutoHideContainer ? System.Windows.Forms.DockStyle.Fill : value == DockingStyle.Left ? System.Windows.Forms.DockStyle.Left : value == DockingStyle.Right ? System.Windows.Forms.DockStyle.Right
                    : value == DockingStyle.Top ? System.Windows.Forms.DockStyle.Top : value == DockingStyle.Bottom ? System.Windows.Forms.DockStyle.Bottom
                    : value == DockingStyle.Fill ? System.Windows.Forms.DockStyle.Fill : System.Windows.Forms.DockStyle.None;
            }
        }

        public DockVisibility Visibility
        {
            get => visibility;
            set
            {
                var was = visibility;
                visibility = value;
                if (Parent is AutoHideContainer c)
                {
                    if (value == DockVisibility.Hidden || was == DockVisibility.Hidden) c.Visible = value != DockVisibility.Hidden;
                    c.Slide(value == DockVisibility.Visible);
                }
                else Visible = value != DockVisibility.Hidden;
            }
        }


        protected override void OnControlAdded(ControlEventArgs e) { base.OnControlAdded(e); caption.SendToBack(); }
    }

    public class ControlContainer : Panel
    {
        public ControlContainer() { Dock = System.Windows.Forms.DockStyle.Fill; }
    }

    /// <summary>Holds auto-hidden panels: a strip of the designer's size that shows their captions; pointing at it slides
    /// the panel out over the form's content at the panel's own size, and it slides back when the pointer and the focus
    /// have left it. A panel made Visible stays out.</summary>
    public class AutoHideContainer : Panel
    {
        readonly Timer timer = new Timer { Interval = 300 };
        Size collapsed;
        bool open;

        public AutoHideContainer()
        {
            timer.Tick += (s, e) => { if (!ClientRectangle.Contains(PointToClient(Cursor.Position)) && !ContainsFocus) Slide(false); };
        }

        DockPanel Panel => Controls.OfType<DockPanel>().FirstOrDefault();

        protected override void OnControlAdded(ControlEventArgs e)
        {
            base.OnControlAdded(e);
            if (e.Control is DockPanel p) { p.Dock = p.Dock; p.Visible = open; }
        }

        protected override void OnMouseEnter(EventArgs e) { base.OnMouseEnter(e); Slide(true); }

        internal void Slide(bool show)
        {
            var p = Panel;
            if (p == null) return;
            timer.Enabled = show && p.Visibility == DockVisibility.AutoHide;
            if (show == open) return;
            open = show;
            if (show)
            {
                collapsed = Size;
                var s = p.OriginalSize.IsEmpty ? p.Size : p.OriginalSize;
                if (Dock == System.Windows.Forms.DockStyle.Left || Dock == System.Windows.Forms.DockStyle.Right) Width = Math.Max(Width, s.Width);
                else Height = Math.Max(Height, s.Height);
                BringToFront();
            }
            else Size = collapsed;
            p.Visible = show;
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            if (Dock == System.Windows.Forms.DockStyle.Left || Dock == System.Windows.Forms.DockStyle.Right)
            {
                e.Graphics.TranslateTransform(Width - 3, 6);
                e.Graphics.RotateTransform(90);
            }
            e.Graphics.DrawString(Panel?.Text, Font, SystemBrushes.ControlText, 0, 0);
        }

        protected override void Dispose(bool disposing) { if (disposing) timer.Dispose(); base.Dispose(disposing); }
    }

    public class DockPanelCollection : Collection<DockPanel>
    {
        public void AddRange(DockPanel[] panels) { foreach (var p in panels) Add(p); }
    }

    public class AutoHideContainerCollection : Collection<AutoHideContainer>
    {
        public void AddRange(AutoHideContainer[] items) { foreach (var p in items) Add(p); }
    }

    public class DockManager : Component, ISupportInitialize
    {
        ContainerControl form;

        public DockManager() { }
        public DockManager(IContainer container) { container?.Add(this); }

        public DockPanelCollection RootPanels { get; } = new DockPanelCollection();
        public AutoHideContainerCollection AutoHideContainers { get; } = new AutoHideContainerCollection();
        public System.Collections.Specialized.StringCollection TopZIndexControls { get; } = new System.Collections.Specialized.StringCollection();
        public BarAndDockingController Controller { get; set; }
        public object MenuManager { get; set; }
        public DockingOptions DockingOptions { get; } = new DockingOptions();
        public Helpers.DockMode DockMode { get; set; }
        public DockManagerSerializationOptions SerializationOptions { get; } = new DockManagerSerializationOptions();
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();

        public ContainerControl Form
        {
            get => form;
            set
            {
                form = value;
                if (form is Form f) f.Load += (s, e) => AttachPanels();
                else if (form != null) form.HandleCreated += (s, e) => AttachPanels();
            }
        }

        /// <summary>Puts the root panels on the form, inside the bar dock controls.</summary>
        void AttachPanels()
        {
            if (form == null) return;
            foreach (var p in RootPanels)
            {
                p.DockManager = this;
                if (p.Parent == null) form.Controls.Add(p);
            }
            var outer = new System.Collections.Generic.List<Control>();
            foreach (Control c in form.Controls)
                if (TopZIndexControls.Contains(c.GetType().FullName) || c is DevExpress.XtraBars.BarDockControl) outer.Add(c);
            outer.Sort((a, b) => form.Controls.GetChildIndex(a).CompareTo(form.Controls.GetChildIndex(b)));
            foreach (var c in outer) c.SendToBack();
        }

        void ISupportInitialize.BeginInit() { }

        void ISupportInitialize.EndInit() { }
    }
}
