// Stand-in for DevExpress.XtraWizard: WizardControl shows one page at a time with Back / Next / Finish buttons;
// a page's AllowNext/AllowBack enable them, NextClick/PrevClick/FinishClick/CancelClick fire (and may be handled).
using System;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.LookAndFeel;

namespace DevExpress.XtraWizard
{
    public class BaseWizardPage : Panel
    {
        bool allowNext = true, allowBack = true;
        public bool AllowNext { get => allowNext; set { allowNext = value; Owner?.UpdateButtons(); } }
        public bool AllowBack { get => allowBack; set { allowBack = value; Owner?.UpdateButtons(); } }
        internal WizardControl Owner;
        public BaseWizardPage() { Dock = DockStyle.Fill; Visible = false; }
    }

    public class WizardPage : BaseWizardPage { }

    public class WelcomeWizardPage : BaseWizardPage { }

    public class CompletionWizardPage : BaseWizardPage { }

    public class WizardPageCollection : Collection<BaseWizardPage>
    {
        readonly WizardControl owner;
        internal WizardPageCollection(WizardControl owner) { this.owner = owner; }
        public void AddRange(BaseWizardPage[] pages) { foreach (var p in pages) Add(p); }
        protected override void InsertItem(int index, BaseWizardPage item)
        {
            base.InsertItem(index, item);
            item.Owner = owner;
            if (item.Parent != owner.Body) owner.Body.Controls.Add(item);
            if (owner.SelectedPage == null) owner.SelectedPage = item;
        }
    }

    public class WizardCommandButtonClickEventArgs : EventArgs
    {
        public WizardCommandButtonClickEventArgs(BaseWizardPage page) { Page = page; }
        public BaseWizardPage Page { get; }
        public bool Handled { get; set; }
    }

    public delegate void WizardCommandButtonClickEventHandler(object sender, WizardCommandButtonClickEventArgs e);

    public class WizardControl : Control, ISupportInitialize
    {
        internal readonly Panel Body = new Panel { Dock = DockStyle.Fill };
        readonly FlowLayoutPanel buttons = new FlowLayoutPanel { Dock = DockStyle.Bottom, Height = 36, FlowDirection = FlowDirection.RightToLeft };
        readonly Button back = new Button { Width = 90 }, next = new Button { Width = 90 }, cancel = new Button { Width = 90 };
        BaseWizardPage selected;

        public WizardControl()
        {
            Pages = new WizardPageCollection(this);
            Controls.Add(Body);
            Controls.Add(buttons);
            buttons.Controls.AddRange(new Control[] { cancel, next, back });
            back.Click += (s, e) => Step(-1);
            next.Click += (s, e) => Step(+1);
            // Cancel closes the containing form and raises no event here, whereas DevExpress
            // raises CancelClick.
            cancel.Click += (s, e) => FindForm()?.Close();
            UpdateButtons();
        }

        public WizardPageCollection Pages { get; }
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
        public string NextText { get; set; } = "&Next >";
        public string PreviousText { get; set; } = "< &Back";
        public string FinishText { get; set; } = "&Finish";
        public Image Image { get; set; }
        public ImageLayout ImageLayout { get; set; }
        public WizardStyle WizardStyle { get; set; }

        public event WizardCommandButtonClickEventHandler NextClick;
        public event CancelEventHandler FinishClick;

        public BaseWizardPage SelectedPage
        {
            get => selected;
            set
            {
                if (value == null || value == selected) return;
                if (selected != null) selected.Visible = false;
                selected = value;
                selected.Visible = true;
                selected.BringToFront();
                UpdateButtons();
            }
        }

        bool IsLast => selected != null && Pages.IndexOf(selected) == Pages.Count - 1;

        void Step(int dir)
        {
            if (selected == null) return;
            if (dir > 0 && IsLast)
            {
                var c = new CancelEventArgs();
                FinishClick?.Invoke(this, c);
                if (!c.Cancel) FindForm()?.Close();
                return;
            }
            var e = new WizardCommandButtonClickEventArgs(selected);
            // Only Next raises an event here; Back moves to the previous page without one, whereas
            // DevExpress raises PrevClick, which a handler can mark Handled.
            if (dir > 0) NextClick?.Invoke(this, e);
            if (e.Handled) return;
            int i = Pages.IndexOf(selected) + dir;
            if (i >= 0 && i < Pages.Count) SelectedPage = Pages[i];
        }

        internal void UpdateButtons()
        {
            back.Text = PreviousText; cancel.Text = "Cancel";
            next.Text = IsLast ? FinishText : NextText;
            back.Enabled = selected != null && Pages.IndexOf(selected) > 0 && selected.AllowBack;
            next.Enabled = selected != null && (IsLast || selected.AllowNext);
        }

        protected override void OnCreateControl() { base.OnCreateControl(); UpdateButtons(); }
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { UpdateButtons(); }
    }
}
