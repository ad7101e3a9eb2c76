// Stand-in for DevExpress.XtraBars.Alerter.AlertControl: Show opens a small window with the caption and text at the
// bottom right of the screen that closes itself after a few seconds (or on a click). Appearance settings are kept.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.LookAndFeel;

namespace DevExpress.XtraBars.Alerter
{
    public class AlertControl : Component
    {
        public AlertControl() { }
        public AlertControl(IContainer container) { container?.Add(this); }

        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public AppearanceObject AppearanceCaption { get; } = new AppearanceObject();
        public AppearanceObject AppearanceText { get; } = new AppearanceObject();
        public AppearanceObject AppearanceHotTrackedText { get; } = new AppearanceObject();
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
        /// <summary>How long a window stays, in milliseconds.</summary>
        public int AutoFormDelay { get; set; } = 7000;
        public bool AllowHtmlText { get; set; }
        public bool ShowPinButton { get; set; } = true;
        public bool ShowCloseButton { get; set; } = true;

        public event AlertClickEventHandler AlertClick;

        public void Show(Form owner, string caption, string text) => Show(owner, caption, text, "", null);
        public void Show(Form owner, string caption, string text, Image image) => Show(owner, caption, text, "", image);
        public void Show(Form owner, string caption, string text, string hotTrackedText) => Show(owner, caption, text, hotTrackedText, null);

        public void Show(Form owner, string caption, string text, string hotTrackedText, Image image)
        {
            var info = new AlertInfo(caption, text, hotTrackedText, image);
            try
            {
                var f = new AlertForm(this, info);
                f.Show();
            }
            catch (Exception ex) when (ex is InvalidOperationException || ex is TypeInitializationException || ex is ArgumentException)
            {
                // No screen to show it on: the text still goes where a user running from a console sees it.
                Console.Error.WriteLine($"{caption}: {text}");
            }
        }

        public void Show(Form owner, AlertInfo info) => Show(owner, info.Caption, info.Text, info.HotTrackedText, info.Image);

        internal void RaiseAlertClick(AlertInfo info) => AlertClick?.Invoke(this, new AlertClickEventArgs(info));

        sealed class AlertForm : Form
        {
            readonly Timer timer = new Timer();

            public AlertForm(AlertControl owner, AlertInfo info)
            {
                FormBorderStyle = FormBorderStyle.FixedToolWindow;
                ShowInTaskbar = false;
                TopMost = true;
                StartPosition = FormStartPosition.Manual;
                Text = info.Caption ?? "";
                Size = new Size(320, 120);
                var area = Screen.PrimaryScreen.WorkingArea;
                Location = new Point(area.Right - Width - 8, area.Bottom - Height - 8);
                var pic = new PictureBox { Image = info.Image, Dock = DockStyle.Left, Width = info.Image != null ? 56 : 0, SizeMode = PictureBoxSizeMode.CenterImage };
                var label = new Label { Text = info.Text ?? "", Dock = DockStyle.Fill, Padding = new Padding(6), TextAlign = ContentAlignment.MiddleLeft };
                owner.AppearanceText.ApplyTo(label);
                Controls.Add(label);
                Controls.Add(pic);
                label.Click += (s, e) => { owner.RaiseAlertClick(info); Close(); };
                timer.Interval = Math.Max(1000, owner.AutoFormDelay);
                timer.Tick += (s, e) => Close();
                timer.Start();
            }

            protected override bool ShowWithoutActivation => true;
            protected override void Dispose(bool disposing) { if (disposing) timer.Dispose(); base.Dispose(disposing); }
        }
    }

    public class AlertInfo
    {
        public AlertInfo(string caption, string text) : this(caption, text, "", null) { }
        public AlertInfo(string caption, string text, string hotTrackedText, Image image) { Caption = caption; Text = text; HotTrackedText = hotTrackedText; Image = image; }
        public string Caption { get; set; }
        public string Text { get; set; }
        public string HotTrackedText { get; set; }
        public Image Image { get; set; }
        public object Tag { get; set; }
    }

    public class AlertClickEventArgs : EventArgs
    {
        public AlertClickEventArgs(AlertInfo info) { Info = info; }
        public AlertInfo Info { get; }
    }

    public delegate void AlertClickEventHandler(object sender, AlertClickEventArgs e);
}
