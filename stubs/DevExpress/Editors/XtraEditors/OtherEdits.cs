// Stand-in for the DevExpress.XtraEditors editors that are not text boxes: CheckEdit (a CheckBox whose EditValue is
// ValueChecked/ValueUnchecked), RadioGroup (a radio button per item, EditValue = the item's Value), PictureEdit,
// ProgressBarControl and MarqueeProgressBarControl.
using System;
using System.Collections.Generic;
using System.Drawing;
using System.IO;
using System.Linq;
using System.Windows.Forms;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Repository;

namespace DevExpress.XtraEditors
{
    public class CheckEdit : BaseEdit
    {
        public CheckEdit() { base.EditValue = false; }
        protected override Size DefaultEditSize => new Size(75, 19);
        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemCheckEdit();
        public new RepositoryItemCheckEdit Properties => (RepositoryItemCheckEdit)base.Properties;
        CheckBox Box => (CheckBox)Inner;

        protected override Control CreateInnerControl()
        {
            var c = new CheckBox { Text = "", AutoCheck = true };
            c.CheckStateChanged += (s, e) =>
            {
                if (Updating) return;
                if (Properties.ReadOnly) { UpdateDisplay(); return; }
                Syncing = true;
                try { ChangeEditValue(Properties.GetValueByState(c.CheckState)); } finally { Syncing = false; }
            };
            return c;
        }

        protected override void OnEditValueChanged(EventArgs e)
        {
            base.OnEditValueChanged(e);
            CheckedChanged?.Invoke(this, EventArgs.Empty);
            Properties.RaiseCheckedChanged(this);
        }

        public event EventHandler CheckedChanged;

        protected override void ApplyProperties()
        {
            base.ApplyProperties();
            Box.Text = Properties.Caption;
        }

        protected override void ShowValue(object value)
        {
            var st = Properties.GetCheckState(value);
            if (Box.CheckState != st) Box.CheckState = st;
        }

        public bool Checked { get => Properties.GetCheckState(EditValue) == CheckState.Checked; set => EditValue = value ? Properties.ValueChecked : Properties.ValueUnchecked; }
        public CheckState CheckState { get => Properties.GetCheckState(EditValue); set => EditValue = Properties.GetValueByState(value); }
        public override string Text { get => Properties.Caption; set => Properties.Caption = value; }
    }

    public class RadioGroup : BaseEdit
    {
        readonly List<RadioButton> buttons = new List<RadioButton>();

        protected override Size DefaultEditSize => new Size(100, 96);
        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemRadioGroup();
        public new RepositoryItemRadioGroup Properties => (RepositoryItemRadioGroup)base.Properties;
        Panel Box => (Panel)Inner;

        protected override Control CreateInnerControl()
        {
            var p = new Panel { BorderStyle = BorderStyle.Fixed3D };
            p.Resize += (s, e) => LayoutButtons();
            return p;
        }

        protected override void ApplyProperties()
        {
            base.ApplyProperties();
            Box.BorderStyle = Properties.BorderStyle == BorderStyles.NoBorder ? BorderStyle.None : BorderStyle.Fixed3D;
            Box.SuspendLayout();
            foreach (var b in buttons) b.Dispose();
            buttons.Clear();
            for (int i = 0; i < Properties.Items.Count; i++)
            {
                var it = Properties.Items[i];
                var rb = new RadioButton { Text = it.Description, Enabled = it.Enabled && !Properties.ReadOnly, Tag = i, AutoSize = false };
                rb.CheckedChanged += (s, e) =>
                {
                    var r = (RadioButton)s;
                    if (Updating || !r.Checked) return;
                    SelectedIndex = (int)r.Tag;
                };
                buttons.Add(rb);
                Box.Controls.Add(rb);
            }
            LayoutButtons();
            Box.ResumeLayout();
        }

        void LayoutButtons()
        {
            int n = buttons.Count;
            if (n == 0) return;
            var area = Box.ClientSize;
            // Columns 0 takes as many rows of items as the height holds and puts the items side by side in them.
            int itemH = Math.Max(20, buttons[0].Font.Height + 4), fit = Math.Max(1, area.Height / itemH);
            int cols = Properties.Columns > 0 ? Math.Min(Properties.Columns, n) : (n + fit - 1) / fit;
            int rows = (n + cols - 1) / cols;
            int h = Math.Max(17, area.Height / rows);
            // Each column is as wide as its longest caption and shares what is left: Mono's glyph takes more room than
            // the one drawn by the editor it stands in for, and equal columns clipped the longer captions.
            var need = new int[cols];
            for (int i = 0; i < n; i++)
                need[i % cols] = Math.Max(need[i % cols], TextRenderer.MeasureText(buttons[i].Text, buttons[i].Font).Width + 20);
            int share = (int)Math.Floor((area.Width - need.Sum()) / (double)cols), x = 1;
            var left = new int[cols];
            for (int j = 0; j < cols; j++) { left[j] = x; x += Math.Max(20, need[j] + share); }
            for (int i = 0; i < n; i++)
                buttons[i].SetBounds(left[i % cols], (i / cols) * h + Math.Max(0, (h - itemH) / 2), Math.Max(20, need[i % cols] + share) - 1, Math.Min(h, itemH));
        }

        /// <summary>The arrow keys pick the next or previous item, as in the editor it stands in for: Mono moves the focus only
        /// among tab stops, which in a group of radio buttons is the checked one alone, and the choice stayed.</summary>
        protected override bool ProcessDialogKey(Keys keyData)
        {
            int step = keyData == Keys.Right || keyData == Keys.Down ? 1 : keyData == Keys.Left || keyData == Keys.Up ? -1 : 0;
            if (step == 0) return base.ProcessDialogKey(keyData);
            for (int i = SelectedIndex + step; i >= 0 && i < buttons.Count; i += step)
                if (buttons[i].Enabled) { buttons[i].Focus(); SelectedIndex = i; break; }
            return true;
        }

        protected override void ShowValue(object value)
        {
            int idx = SelectedIndex;
            for (int i = 0; i < buttons.Count; i++) buttons[i].Checked = i == idx;
        }

        protected override void OnEditValueChanged(EventArgs e)
        {
            base.OnEditValueChanged(e);
            SelectedIndexChanged?.Invoke(this, EventArgs.Empty);
            Properties.RaiseSelectedIndexChanged(this);
        }

        public event EventHandler SelectedIndexChanged;

        // The item picked last: items of one value (the designers' Nothing) are told apart by it, as the EditValue can't.
        int picked = -1;

        public int SelectedIndex
        {
            get => picked >= 0 && picked < Properties.Items.Count && Properties.Items.HasValue(picked, EditValue) ? picked : Properties.Items.GetItemIndexByValue(EditValue);
            set
            {
                int old = SelectedIndex;
                object was = EditValue;
                picked = Math.Min(value, Properties.Items.Count - 1);
                if (!ChangeEditValue(picked >= 0 ? Properties.Items[picked].Value : null)) picked = old;
                else if (Equals(was, EditValue) && SelectedIndex != old && !IsInitializing)
                {
                    UpdateDisplay();
                    SelectedIndexChanged?.Invoke(this, EventArgs.Empty);
                    Properties.RaiseSelectedIndexChanged(this);
                }
            }
        }
    }

    public class PictureEdit : BaseEdit
    {
        protected override Size DefaultEditSize => new Size(100, 96);
        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemPictureEdit();
        public new RepositoryItemPictureEdit Properties => (RepositoryItemPictureEdit)base.Properties;
        PictureBox Box => (PictureBox)Inner;

        protected override Control CreateInnerControl() => new PictureBox { BorderStyle = BorderStyle.Fixed3D, SizeMode = PictureBoxSizeMode.Zoom };

        protected override void ApplyProperties()
        {
            base.ApplyProperties();
            // Any size mode other than Stretch and Zoom, Squeeze included, shows the image centred
            // at its own size and clips what does not fit, while in DevExpress Squeeze shrinks an
            // image that is larger than the box.
            Box.SizeMode = Properties.SizeMode == PictureSizeMode.Stretch ? PictureBoxSizeMode.StretchImage
                : Properties.SizeMode == PictureSizeMode.Zoom ? PictureBoxSizeMode.Zoom : PictureBoxSizeMode.CenterImage;
        }

        protected override void ShowValue(object value) => Box.Image = ToImage(value);

        static Image ToImage(object value)
        {
            if (value is Image i) return i;
            if (value is byte[] b && b.Length > 0)
                try { return Image.FromStream(new MemoryStream(b)); } catch (ArgumentException) { }
            return null;
        }

        public Image Image { get => ToImage(EditValue); set => EditValue = value; }

        /// <summary>Lets the user pick an image file and takes it as EditValue.</summary>
        public void LoadImage()
        {
            using (var d = new OpenFileDialog { Filter = "Images|*.bmp;*.jpg;*.jpeg;*.png;*.gif|All|*.*" })
                if (d.ShowDialog(FindForm()) == DialogResult.OK) EditValue = Image.FromStream(new MemoryStream(File.ReadAllBytes(d.FileName)));
        }
    }

    public class ProgressBarControl : BaseEdit
    {
        public ProgressBarControl() { base.EditValue = 0; }
        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemProgressBar();
        public new RepositoryItemProgressBar Properties => (RepositoryItemProgressBar)base.Properties;
        protected ProgressBar Bar => (ProgressBar)Inner;
        protected override Size DefaultEditSize => new Size(100, 18);

        protected override Control CreateInnerControl() => new ProgressBar();

        protected override void ApplyProperties()
        {
            base.ApplyProperties();
            Bar.Minimum = Math.Min(Properties.Minimum, Properties.Maximum);
            Bar.Maximum = Properties.Maximum;
            Bar.Step = Properties.Step;
        }

        protected override void ShowValue(object value)
        {
            int v = 0;
            try { v = value == null || value is DBNull ? 0 : Convert.ToInt32(value); } catch (Exception) { }
            Bar.Value = Math.Max(Bar.Minimum, Math.Min(Bar.Maximum, v));
        }

        public int Position { get => Bar.Value; set => EditValue = Math.Max(Properties.Minimum, Math.Min(Properties.Maximum, value)); }
    }

    public class MarqueeProgressBarControl : BaseEdit
    {
        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemMarqueeProgressBar();
        public new RepositoryItemMarqueeProgressBar Properties => (RepositoryItemMarqueeProgressBar)base.Properties;
        protected override Size DefaultEditSize => new Size(100, 18);
        protected override Control CreateInnerControl() => new ProgressBar { Style = ProgressBarStyle.Marquee, MarqueeAnimationSpeed = 100 };
        protected override void ApplyProperties()
        {
            base.ApplyProperties();
            ((ProgressBar)Inner).MarqueeAnimationSpeed = Properties.Stopped ? 0 : Math.Max(1, Properties.MarqueeAnimationSpeed);
        }
        protected override void ShowValue(object value) { }
        public override string Text { get => base.Inner?.Tag as string ?? ""; set { if (Inner != null) Inner.Tag = value; } }
    }
}
