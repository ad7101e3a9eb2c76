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
        const int AutoFormDelay = 7000;
        public void Show(Form owner, string caption, string text, Image image) => Show(owner, caption, text, "", image);

        public void Show(Form owner, string caption, string text, string hotTrackedText = "", Image image = null)
        {
            try
            {
                // A tray reports from its background worker: the window opens on the owner's thread, which runs its timers.
                if (owner != null && owner.InvokeRequired)
                {
                    owner.BeginInvoke((Action)(() => Show(owner, caption, text, hotTrackedText, image)));
                    return;
                }
                new AlertForm(this, caption, text, hotTrackedText, image).Show();
            }
            catch (Exception ex) when (ex is InvalidOperationException || ex is TypeInitializationException || ex is ArgumentException)
            {
                // No screen to show it on: the text still goes where a user running from a console sees it.
                Console.Error.WriteLine($"{caption}: {text}");
            }
        }

        internal sealed class AlertForm : Form
        {
            readonly Timer timer = new Timer(), hover = new Timer();
            readonly string hotText;

            public AlertForm(AlertControl owner, string caption, string text, string hotTrackedText, Image image)
            {
                FormBorderStyle = FormBorderStyle.FixedToolWindow;
                ShowInTaskbar = false;
                TopMost = true;
                StartPosition = FormStartPosition.Manual;
                Text = caption ?? "";
                Size = new Size(320, 120);
                var area = Screen.PrimaryScreen.WorkingArea;
                Location = new Point(area.Right - Width - 8, area.Bottom - Height - 8);
                var pic = new PictureBox { Image = image, Dock = DockStyle.Left, Width = image != null ? 56 : 0, SizeMode = PictureBoxSizeMode.CenterImage };
                var label = new Label { Text = text ?? "", Dock = DockStyle.Fill, Padding = new Padding(6), TextAlign = ContentAlignment.MiddleLeft };
                owner.AppearanceText.ApplyTo(label);
                Controls.Add(label);
                Controls.Add(pic);
                label.Click += (s, e) => Close();
                hotText = hotTrackedText;
                if (!string.IsNullOrEmpty(hotText))
                {   // As in the control it stands in for, the hot-tracked text shows while the pointer is over the text.
                    // The pointer is watched rather than waited for: under Mono a window opened over a modal dialog gets no mouse events.
                    hover.Interval = 150;
                    hover.Tick += (s, e) =>
                    {
                        string t = label.RectangleToScreen(label.ClientRectangle).Contains(Cursor.Position) ? hotText : text ?? "";
                        if (label.Text != t) label.Text = t;
                    };
                    hover.Start();
                }
                timer.Interval = AutoFormDelay;
                timer.Tick += (s, e) => Close();
                timer.Start();
            }

            protected override bool ShowWithoutActivation => true;

            /// <summary>Mono gives the keyboard to every form it shows, whatever ShowWithoutActivation says, and the screen below lost it to
            /// the alert (a form that can't be focused while it is shown keeps it where it was).</summary>
            protected override void SetVisibleCore(bool value)
            {
                Enabled = !value;
                base.SetVisibleCore(value);
                Enabled = true;
            }
            protected override void Dispose(bool disposing) { if (disposing) { timer.Dispose(); hover.Dispose(); } base.Dispose(disposing); }
        }
    }
}
