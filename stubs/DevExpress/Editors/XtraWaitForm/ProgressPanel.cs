// Stand-in for DevExpress.XtraWaitForm.ProgressPanel: a panel showing a caption, a description and a marquee bar.
using System.Drawing;
using System.Windows.Forms;
using DevExpress.Utils;

namespace DevExpress.XtraWaitForm
{
    public class ProgressPanel : Panel
    {
        readonly Label caption = new Label { Dock = DockStyle.Top, Height = 18, Text = "Please Wait" };
        readonly Label description = new Label { Dock = DockStyle.Top, Height = 18, Text = "Loading ..." };

        public ProgressPanel()
        {
            Controls.Add(new ProgressBar { Dock = DockStyle.Top, Style = ProgressBarStyle.Marquee, Height = 12 });
            Controls.Add(description);
            Controls.Add(caption);
            Size = new Size(246, 66);
        }

        /// <summary>
        /// Appearance settings are never applied to the labels here; DevExpress uses them for the
        /// caption and description text.
        /// </summary>
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public AppearanceObject AppearanceCaption { get; } = new AppearanceObject();
        public AppearanceObject AppearanceDescription { get; } = new AppearanceObject();
        public new DevExpress.XtraEditors.Controls.BorderStyles BorderStyle { get; set; }
        public string Caption { get => caption.Text; set => caption.Text = value; }
        public string Description { get => description.Text; set => description.Text = value; }
    }
}
