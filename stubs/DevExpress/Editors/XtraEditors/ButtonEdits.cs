// Stand-in for DevExpress.XtraEditors ButtonEdit and the popup editors built on it: LookUpEdit (rows of
// Properties.DataSource by DisplayMember, EditValue = ValueMember), ComboBoxEdit, DateEdit, SpinEdit, TimeEdit,
// PopupContainerEdit, CheckedComboBoxEdit, ColorEdit and HyperLinkEdit. Each shows its extra buttons as plain
// buttons raising ButtonClick; the drop-down itself is the inner WinForms control's own, except DateEdit's month
// calendar and PopupContainerEdit's control, shown in a ToolStripDropDown.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Globalization;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Repository;

namespace DevExpress.XtraEditors
{
    public class ButtonEdit : TextEdit
    {
        readonly FlowLayoutPanel strip = new FlowLayoutPanel { Dock = DockStyle.Right, AutoSize = true, WrapContents = false, Margin = Padding.Empty, Padding = Padding.Empty, Visible = false };

        public ButtonEdit()
        {
            Controls.Add(strip);
            Controls.SetChildIndex(strip, 1);
            Properties.Buttons.Changed += (s, e) => BuildButtons();
        }

        protected override void OnPropertiesAttached()
        {
            Properties.Buttons.Changed += (s, e) => BuildButtons();
            BuildButtons();
        }

        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemButtonEdit();
        public new RepositoryItemButtonEdit Properties => (RepositoryItemButtonEdit)base.Properties;

        public event ButtonPressedEventHandler ButtonClick;

        /// <summary>Buttons the inner control already stands for (a drop-down list's arrow) get no plain button.</summary>
        protected virtual bool ShowsButton(EditorButton b) => true;

        void BuildButtons()
        {
            strip.Controls.Clear();
            foreach (var eb in Properties.Buttons)
            {
                if (!eb.Visible || !ShowsButton(eb) || eb.IsDefaultButton && !(GetType() == typeof(ButtonEdit) || this is PopupContainerEdit || this is ColorEdit || this is DateEdit)) continue;
                var bt = new SimpleButton { Text = eb.DisplayText, Image = eb.Image, Enabled = eb.Enabled, Tag = eb, Margin = Padding.Empty,
                    Width = eb.Width > 0 ? eb.Width : 22, Height = Math.Max(18, Height - 2), TabStop = false, FlatStyle = FlatStyle.System };
                bt.Click += (s, e) => PerformClick((EditorButton)((Control)s).Tag);
                strip.Controls.Add(bt);
            }
            strip.Visible = strip.Controls.Count > 0;
        }

        public void PerformClick(EditorButton button)
        {
            if (button == null) return;
            var e = new ButtonPressedEventArgs(button);
            ButtonClick?.Invoke(this, e);
            Properties.RaiseButtonClick(this, e);
            OnButtonClick(button);
        }

        protected virtual void OnButtonClick(EditorButton button) { }

        protected override void ApplyProperties()
        {
            base.ApplyProperties();
            if (Box != null)
            {
                Box.Visible = Properties.TextEditStyle != TextEditStyles.HideTextEditor;
                if (Properties.TextEditStyle == TextEditStyles.DisableTextEditor) Box.ReadOnly = true;
            }
        }
    }

    public abstract class PopupBaseEdit : ButtonEdit
    {
        public new RepositoryItemPopupBase Properties => (RepositoryItemPopupBase)base.Properties;
        protected override bool ShowsButton(EditorButton b) =>
            !(b.Kind == ButtonPredefines.Combo || b.Kind == ButtonPredefines.DropDown || b.Kind == ButtonPredefines.Down && IsListInner);
        bool IsListInner => Inner is ComboBox || Inner is DateTimePicker;

        public event CancelEventHandler QueryPopUp;
        public event EventHandler Popup;

        public bool IsPopupOpen { get; protected set; }

        /// <summary>Raises QueryPopUp; false when a handler cancels.</summary>
        protected bool RaiseQueryPopUp()
        {
            var e = new CancelEventArgs();
            QueryPopUp?.Invoke(this, e);
            Properties.RaiseQueryPopUp(this, e);
            return !e.Cancel;
        }

        protected void RaisePopup() { IsPopupOpen = true; Popup?.Invoke(this, EventArgs.Empty); Properties.RaisePopup(this); }

        int closedAt = int.MinValue;
        /// <summary>
        /// Closing a popup here only clears IsPopupOpen and records the time, and it raises no
        /// event, unlike DevExpress, whose popup editors raise CloseUp and Closed when the
        /// drop-down shuts.
        /// </summary>
        protected void RaiseClosed() { IsPopupOpen = false; closedAt = Environment.TickCount; }
        protected override bool PopupJustClosed => IsPopupOpen || unchecked(Environment.TickCount - closedAt) < 300;

        public virtual void ShowPopup()
        {
            if (Inner is ComboBox c && RaiseQueryPopUp()) c.DroppedDown = true;
        }

        public virtual void ClosePopup()
        {
            if (Inner is ComboBox c) c.DroppedDown = false;
        }

        /// <summary>Wires a ComboBox inner control's drop-down to the popup events.</summary>
        protected void WireCombo(ComboBox c)
        {
            c.DropDown += (s, e) => { BeforeDropDown(); RaisePopup(); };
            c.DropDownClosed += (s, e) => RaiseClosed();
        }

        protected virtual void BeforeDropDown() { }

        /// <summary>The arrow, or the first button shown (ActionButtonIndex 0: a finder's glyph button, a date box's button of another kind), opens
        /// the popup or closes it.</summary>
        protected void TogglePopupOn(EditorButton button)
        {
            if (button.Kind == ButtonPredefines.Combo || button.Kind == ButtonPredefines.DropDown || button == Properties.Buttons.FirstOrDefault(b => b.Visible && ShowsButton(b)))
            { if (IsPopupOpen) ClosePopup(); else ShowPopup(); }
        }

        /// <summary>Mono's ToolStripDropDown.Close keeps the keyboard on the closed drop-down; its Dismiss, as a click outside, hands it back.</summary>
        static readonly System.Reflection.MethodInfo dismiss = typeof(ToolStrip).GetMethod("Dismiss",
            System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic, null, new[] { typeof(ToolStripDropDownCloseReason) }, null);

        protected static void CloseDrop(ToolStripDropDown drop)
        {
            if (dismiss != null) dismiss.Invoke(drop, new object[] { ToolStripDropDownCloseReason.CloseCalled });
            else drop.Close(ToolStripDropDownCloseReason.CloseCalled);
        }
    }

    public class ComboBoxEdit : PopupBaseEdit
    {
        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemComboBox();
        public new RepositoryItemComboBox Properties => (RepositoryItemComboBox)base.Properties;
        protected ComboBox Combo => (ComboBox)Inner;

        protected override Control CreateInnerControl()
        {
            var c = new ComboBox { DropDownStyle = ComboBoxStyle.DropDown, IntegralHeight = false };
            c.SelectedIndexChanged += (s, e) =>
            {
                if (Updating) return;
                Syncing = true;
                try { ChangeEditValue(c.SelectedIndex >= 0 ? Properties.Items[c.SelectedIndex] : null); } finally { Syncing = false; }
                SelectedIndexChanged?.Invoke(this, EventArgs.Empty);
                SelectedValueChanged?.Invoke(this, EventArgs.Empty);
                Properties.RaiseSelectedIndexChanged(this);
            };
            c.TextChanged += (s, e) =>
            {
                if (Updating || c.SelectedIndex >= 0 && c.Text == Convert.ToString(Properties.Items[c.SelectedIndex])) return;
                Syncing = true;
                try { ChangeEditValue(c.Text); } finally { Syncing = false; }
            };
            WireCombo(c);
            return c;
        }

        public event EventHandler SelectedIndexChanged, SelectedValueChanged;

        protected override void ApplyProperties()
        {
            base.ApplyProperties();
            var c = Combo;
            Updating = true;
            try
            {
                c.DropDownStyle = Properties.TextEditStyle == TextEditStyles.Standard ? ComboBoxStyle.DropDown : ComboBoxStyle.DropDownList;
                c.Items.Clear();
                foreach (var i in Properties.Items) c.Items.Add(i ?? "");
                // The inner combo stays enabled and ReadOnly reaches no inner control here,
                // because Box is null for a ComboBox. A read-only ComboBoxEdit therefore still
                // drops its list, and a pick still changes EditValue. DevExpress differs: there a
                // read-only editor takes no value from the user.
                c.Enabled = !Properties.ReadOnly || true;
            }
            finally { Updating = false; }
        }

        protected override void ShowValue(object value)
        {
            var c = Combo;
            int idx = IndexOf(value);
            if (c.SelectedIndex != idx) c.SelectedIndex = idx;
            if (idx < 0 && c.DropDownStyle == ComboBoxStyle.DropDown) c.Text = value == null || value is DBNull ? "" : Convert.ToString(value);
        }

        int IndexOf(object value)
        {
            if (value == null || value is DBNull) return -1;
            for (int i = 0; i < Properties.Items.Count; i++)
                if (Equals(Properties.Items[i], value) || Convert.ToString(Properties.Items[i]) == Convert.ToString(value)) return i;
            return -1;
        }

        public int SelectedIndex
        {
            get => IndexOf(EditValue);
            set => EditValue = value >= 0 && value < Properties.Items.Count ? Properties.Items[value] : null;
        }

    }

    public class LookUpEditBase : PopupBaseEdit
    {
        List<object> rows = new List<object>();

        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemLookUpEdit();
        public new RepositoryItemLookUpEditBase Properties => (RepositoryItemLookUpEditBase)base.Properties;
        protected ComboBox Combo => (ComboBox)Inner;

        /// <summary>
        /// The drop-down here is a plain ComboBox list with one text per row, taken from
        /// DisplayMember. DevExpress differs: its LookUpEdit drops a list with columns and column
        /// headers.
        /// </summary>
        protected override Control CreateInnerControl()
        {
            var c = new ComboBox { DropDownStyle = ComboBoxStyle.DropDownList, IntegralHeight = false };
            c.SelectedIndexChanged += (s, e) =>
            {
                if (Updating) return;
                int i = c.SelectedIndex;
                object v = i >= 0 && i < rows.Count ? RepositoryItemLookUpEditBase.GetField(rows[i], Properties.ValueMember) : null;
                Syncing = true;
                try { ChangeEditValue(v); }
                finally { Syncing = false; }
                // a handler of the change that put another value (Toma de Inventario clears its zone) shows it
                if (!RepositoryItemLookUpEditBase.SameKey(EditValue, v)) UpdateDisplay();
            };
            c.KeyDown += (s, e) =>
            {
                if (e.KeyCode == Keys.Delete && !Properties.ReadOnly && Properties.AllowNullInput) { EditValue = null; e.Handled = true; }
            };
            WireCombo(c);
            return c;
        }

        protected override void BeforeDropDown() => LoadRows();

        /// <summary>Reads the rows of DataSource again into the list.</summary>
        protected void LoadRows()
        {
            var list = Properties.GetRows();
            var fresh = new List<object>(list.Count);
            foreach (var r in list) fresh.Add(r);
            var c = Combo;
            Updating = true;
            try
            {
                rows = fresh;
                c.BeginUpdate();
                c.Items.Clear();
                foreach (var r in rows) c.Items.Add(Convert.ToString(RepositoryItemLookUpEditBase.GetField(r, Properties.DisplayMember)) ?? "");
                c.EndUpdate();
                // the list is as wide as its longest text, though the editor is narrower (a grid's cell)
                c.DropDownWidth = Math.Max(c.Width, c.Items.Cast<string>().Select(t => TextRenderer.MeasureText(t, c.Font).Width).DefaultIfEmpty(0).Max() + SystemInformation.VerticalScrollBarWidth + 8);
                int idx = IndexOfValue(EditValue);
                c.SelectedIndex = idx;
            }
            finally { Updating = false; }
        }

        int IndexOfValue(object value)
        {
            for (int i = 0; i < rows.Count; i++)
                if (RepositoryItemLookUpEditBase.SameKey(RepositoryItemLookUpEditBase.GetField(rows[i], Properties.ValueMember), value)) return i;
            return -1;
        }

        protected override void ApplyProperties()
        {
            base.ApplyProperties();
            // As in ComboBoxEdit, the list stays enabled when ReadOnly is set, so a pick still
            // changes EditValue here. Only the Delete key checks ReadOnly. DevExpress differs: a
            // read-only lookup takes no value from the user.
            Combo.Enabled = true;
            LoadRows();
        }

        protected override void ShowValue(object value)
        {
            // the data source's rows as they are now: the screen may have cleared or filled it since they were read
            if (!Properties.GetRows().Cast<object>().SequenceEqual(rows)) { LoadRows(); return; }
            int idx = IndexOfValue(value);
            if (idx < 0 && value != null && !(value is DBNull)) { LoadRows(); return; }
            if (Combo.SelectedIndex != idx) Combo.SelectedIndex = idx;
        }

        protected override object ParseText(string text) =>
            string.IsNullOrEmpty(text) ? null : Properties.GetKeyValueByDisplayText(text);

        public int ItemIndex
        {
            get => Properties.GetIndexByKeyValue(EditValue);
            set => EditValue = Properties.GetDataSourceValue(Properties.ValueMember, value);
        }

        /// <summary>The value of a field of the row EditValue points at.</summary>
        public object GetColumnValue(string fieldName) =>
            RepositoryItemLookUpEditBase.GetField(Properties.GetDataSourceRowByKeyValue(EditValue), fieldName);

        public object GetSelectedDataRow() => Properties.GetDataSourceRowByKeyValue(EditValue);
    }

    public class LookUpEdit : LookUpEditBase
    {
        protected override Size DefaultEditSize => new Size(100, 20);
        public new RepositoryItemLookUpEdit Properties => (RepositoryItemLookUpEdit)base.Properties;
    }

    /// <summary>A date typed as text (taken on Enter or on leaving) or picked in a month calendar under the editor.</summary>
    public class DateEdit : PopupBaseEdit
    {
        ToolStripDropDown drop;

        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemDateEdit();
        public new RepositoryItemDateEdit Properties => (RepositoryItemDateEdit)base.Properties;

        protected override Control CreateInnerControl()
        {
            var b = new TextBox();
            b.KeyDown += (s, e) =>
            {
                if (e.KeyCode == Keys.Enter) Commit();
                else if (e.KeyCode == Keys.Down && e.Alt || e.KeyCode == Keys.F4) { ShowPopup(); e.Handled = true; }
            };
            return b;
        }

        protected override bool ShowsButton(EditorButton b) => true;

        protected override void OnButtonClick(EditorButton button) => TogglePopupOn(button);

        protected override void InnerLostFocus() { if (!IsPopupOpen) Commit(); }

        /// <summary>The typed text becomes EditValue (an empty text clears it); text that is no date shows the value again, and the
        /// text shown for the value leaves it as it is (with its time).</summary>
        void Commit()
        {
            if (Box == null || Properties.ReadOnly) { UpdateDisplay(); return; }
            if (Box.Text.Trim().Length == 0) { if (EditValue != null && !(EditValue is DBNull)) EditValue = null; return; }
            if (Box.Text == Shown(EditValue)) return;
            if (ParseText(Box.Text) is DateTime d) Push(d); else UpdateDisplay();
        }

        void Push(DateTime value)
        {
            ChangeEditValue(WithTime ? value : value.Date);
        }

        bool WithTime => FormatString.IndexOfAny(new[] { 'H', 'h', 'm', 's', 'T', 'G', 'g', 'F', 'f' }) >= 0 && FormatString != "d";

        string FormatString
        {
            get
            {
                string f = Properties.Mask.UseMaskAsDisplayFormat && !string.IsNullOrEmpty(Properties.Mask.EditMask)
                    ? Properties.Mask.EditMask : Properties.DisplayFormat.FormatString;
                return string.IsNullOrEmpty(f) ? "d" : f;
            }
        }

        protected override void ShowValue(object value)
        {
            if (Box == null) return;
            string t = Shown(value);
            if (Box.Text != t) Box.Text = t;
        }

        string Shown(object value)
        {
            string t = "";
            // A value equal to the null date (DateTime.MinValue unless set) shows empty, as an unset date does.
            if (value != null && !(value is DBNull) && !(value is DateTime n && n == Properties.NullDate))
                try { t = Convert.ToDateTime(value, CultureInfo.CurrentCulture).ToString(FormatString, CultureInfo.CurrentCulture); }
                catch (FormatException) { t = Convert.ToString(value, CultureInfo.CurrentCulture); }
            return t;
        }

        protected override object ParseText(string text)
        {
            if (string.IsNullOrWhiteSpace(text)) return null;
            return DateTime.TryParseExact(text.Trim(), FormatString, CultureInfo.CurrentCulture, DateTimeStyles.None, out DateTime d)
                || DateTime.TryParse(text, CultureInfo.CurrentCulture, DateTimeStyles.None, out d) ? (object)d : null;
        }

        public DateTime DateTime
        {
            get => EditValue is DateTime d ? d : EditValue == null || EditValue is DBNull ? DateTime.MinValue : Convert.ToDateTime(EditValue);
            set => EditValue = value;
        }

        public override void ShowPopup()
        {
            if (IsPopupOpen || Properties.ReadOnly || !RaiseQueryPopUp() || IsPopupOpen) return;
            var month = new MonthGrid(EditValue is DateTime d && d != Properties.NullDate ? d : DateTime.Today) { Font = Font };
            month.Picked += (s, e) => { Push(month.Value.Add(WithTime && EditValue is DateTime t ? t.TimeOfDay : TimeSpan.Zero)); ClosePopup(); };
            drop = new ToolStripDropDown { Padding = Padding.Empty };
            drop.Items.Add(new ToolStripControlHost(month) { AutoSize = false, Size = month.Size, Margin = Padding.Empty, Padding = Padding.Empty });
            drop.Closed += (s, e) =>
            {
                var dd = drop; drop = null;
                if (dd != null) BeginInvoke((Action)dd.Dispose);
                RaiseClosed();
                Box?.Focus();
            };
            RaisePopup();
            drop.Show(this, new Point(0, Height));
        }

        public override void ClosePopup() { if (drop != null) CloseDrop(drop); }
    }

    /// <summary>One month of days to click (the drop-down of DateEdit): arrows change the month.</summary>
    sealed class MonthGrid : Control
    {
        const int Cw = 30, Ch = 20, Top = 2 * Ch;
        DateTime month;
        internal DateTime Value { get; private set; }
        internal event EventHandler Picked;

        internal MonthGrid(DateTime value)
        {
            Value = value.Date;
            month = new DateTime(value.Year, value.Month, 1);
            Size = new Size(7 * Cw + 1, Top + 6 * Ch + 1);
            BackColor = SystemColors.Window;
            SetStyle(ControlStyles.OptimizedDoubleBuffer | ControlStyles.AllPaintingInWmPaint | ControlStyles.UserPaint, true);
        }

        DayOfWeek First => CultureInfo.CurrentCulture.DateTimeFormat.FirstDayOfWeek;
        DateTime Start => month.AddDays(-(((int)month.DayOfWeek - (int)First + 7) % 7));

        protected override void OnPaint(PaintEventArgs e)
        {
            var g = e.Graphics;
            var fmt = CultureInfo.CurrentCulture.DateTimeFormat;
            var center = new StringFormat { Alignment = StringAlignment.Center, LineAlignment = StringAlignment.Center };
            g.FillRectangle(SystemBrushes.ActiveCaption, 0, 0, Width, Ch);
            g.DrawString("<", Font, SystemBrushes.ActiveCaptionText, new Rectangle(0, 0, Cw, Ch), center);
            g.DrawString(">", Font, SystemBrushes.ActiveCaptionText, new Rectangle(6 * Cw, 0, Cw, Ch), center);
            g.DrawString(month.ToString("MMMM yyyy", fmt), Font, SystemBrushes.ActiveCaptionText, new Rectangle(Cw, 0, 5 * Cw, Ch), center);
            for (int i = 0; i < 7; i++)
                g.DrawString(fmt.AbbreviatedDayNames[((int)First + i) % 7], Font, SystemBrushes.GrayText, new Rectangle(i * Cw, Ch, Cw, Ch), center);
            for (int i = 0; i < 42; i++)
            {
                var day = Start.AddDays(i);
                var r = new Rectangle(i % 7 * Cw, Top + i / 7 * Ch, Cw, Ch);
                if (day == Value) g.FillRectangle(SystemBrushes.Highlight, r);
                if (day == DateTime.Today) g.DrawRectangle(Pens.Red, r.X, r.Y, r.Width - 1, r.Height - 1);
                g.DrawString(day.Day.ToString(CultureInfo.CurrentCulture), Font,
                    day == Value ? SystemBrushes.HighlightText : day.Month == month.Month ? SystemBrushes.WindowText : SystemBrushes.GrayText, r, center);
            }
        }

        protected override void OnMouseDown(MouseEventArgs e)
        {
            base.OnMouseDown(e);
            if (e.Y < Ch)
            {
                if (e.X < Cw) month = month.AddMonths(-1);
                else if (e.X >= 6 * Cw) month = month.AddMonths(1);
                Invalidate();
            }
            else if (e.Y >= Top)
            {
                Value = Start.AddDays((e.Y - Top) / Ch * 7 + Math.Min(6, e.X / Cw));
                Picked?.Invoke(this, EventArgs.Empty);
            }
        }
    }

    public class SpinEdit : ButtonEdit
    {
        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemSpinEdit();
        public new RepositoryItemSpinEdit Properties => (RepositoryItemSpinEdit)base.Properties;
        NumericUpDown Spin => (NumericUpDown)Inner;

        public SpinEdit() { base.EditValue = 0m; }

        /// <summary>The first button is the spin button (whatever its kind), drawn by the inner up/down box.</summary>
        protected override bool ShowsButton(EditorButton b) => b.Index > 0 &&
            !(b.Kind == ButtonPredefines.Combo || b.Kind == ButtonPredefines.Up || b.Kind == ButtonPredefines.Down || b.Kind == ButtonPredefines.DropDown);

        protected override Control CreateInnerControl()
        {
            var n = new SpinBox { Minimum = -1000000000000m, Maximum = 1000000000000m, DecimalPlaces = 0, TextAlign = HorizontalAlignment.Right };
            n.ValueChanged += (s, e) => { if (!Updating) { Fit(n.Value); Push(n.Value); } };
            n.TextChanged += (s, e) =>
            {
                if (Updating) return;
                if (decimal.TryParse(n.Text, NumberStyles.Number, CultureInfo.CurrentCulture, out decimal d)) Push(d);
            };
            return n;
        }

        void Push(decimal d)
        {
            Syncing = true;
            try { ChangeEditValue(Math.Max(Spin.Minimum, Math.Min(Spin.Maximum, d))); } finally { Syncing = false; }
        }

        // No mask or display format names the decimals (IsFloatValue's empty mask): a value shows the decimals it holds.
        bool ownDecimals;

        void Fit(decimal d)
        {
            int places = Math.Min(10, (decimal.GetBits(d)[3] >> 16) & 0xFF);
            if (!ownDecimals || Spin.DecimalPlaces == places) return;
            bool was = Updating;
            Updating = true;
            try { Spin.DecimalPlaces = places; } finally { Updating = was; }
        }

        /// <summary>Mono lays the text box under the up/down buttons, hiding right-aligned digits: it ends where they begin.</summary>
        class SpinBox : NumericUpDown
        {
            protected override void OnLayout(LayoutEventArgs e)
            {
                base.OnLayout(e);
                if (Controls.Count == 2 && Controls[0].Left > 0 && Controls[1].Right > Controls[0].Left) Controls[1].Width = Controls[0].Left - Controls[1].Left;
            }
        }

        protected override void ApplyProperties()
        {
            base.ApplyProperties();
            var n = Spin;
            var p = Properties;
            Updating = true;
            try
            {
                // When MinValue equals MaxValue, this stub clamps the value to plus or minus
                // 1,000,000,000,000, in Push and ShowValue. DevExpress differs: equal MinValue and
                // MaxValue mean the value is not limited at all.
                bool limited = p.MinValue != p.MaxValue;
                n.Minimum = limited ? p.MinValue : -1000000000000m;
                n.Maximum = limited && p.MaxValue >= p.MinValue ? p.MaxValue : 1000000000000m;
                n.Increment = p.Increment;
                int dp = p.Mask.DecimalPlaces;
                if (dp < 0 && p.DisplayFormat.FormatType == FormatType.Numeric && p.DisplayFormat.FormatString.Length > 1
                    && int.TryParse(p.DisplayFormat.FormatString.Substring(1), out int f)) dp = f;
                ownDecimals = dp < 0;
                n.DecimalPlaces = dp >= 0 ? Math.Min(dp, 10) : 0;
                n.ThousandsSeparator = (p.Mask.EditMask ?? "").StartsWith("n", StringComparison.OrdinalIgnoreCase);
                n.ReadOnly = p.ReadOnly;
                if (p.Appearance.Options.UseTextOptions) n.TextAlign = p.Appearance.TextOptions.ToHorizontalAlignment();
                n.InterceptArrowKeys = !p.ReadOnly;
            }
            finally { Updating = false; }
        }

        protected override void ShowValue(object value)
        {
            var n = Spin;
            decimal d = 0;
            if (value != null && !(value is DBNull)) try { d = Convert.ToDecimal(value, CultureInfo.CurrentCulture); } catch (Exception) { }
            d = Math.Max(n.Minimum, Math.Min(n.Maximum, d));
            Fit(d);
            if (n.Value != d) n.Value = d;
            n.Text = d.ToString((n.ThousandsSeparator ? "N" : "F") + n.DecimalPlaces, CultureInfo.CurrentCulture);
        }

        protected override object ParseText(string text) =>
            decimal.TryParse(text, NumberStyles.Number, CultureInfo.CurrentCulture, out decimal d) ? d : 0m;

        public decimal Value
        {
            get { try { return EditValue == null || EditValue is DBNull ? 0m : Convert.ToDecimal(EditValue); } catch (Exception) { return 0m; } }
            set => EditValue = value;
        }
    }

    public class TimeEdit : ButtonEdit
    {
        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemTimeEdit();
        public new RepositoryItemTimeEdit Properties => (RepositoryItemTimeEdit)base.Properties;
        DateTimePicker Picker => (DateTimePicker)Inner;
        protected override bool ShowsButton(EditorButton b) => false;

        protected override Control CreateInnerControl()
        {
            var p = new DateTimePicker { Format = DateTimePickerFormat.Time, ShowUpDown = true };
            p.ValueChanged += (s, e) =>
            {
                if (Updating) return;
                Syncing = true;
                try { ChangeEditValue(p.Value); } finally { Syncing = false; }
            };
            return p;
        }

        protected override void ShowValue(object value)
        {
            if (value == null || value is DBNull) return;
            try
            {
                DateTime d = value is TimeSpan ts ? DateTime.Today.Add(ts) : Convert.ToDateTime(value);
                if (d < Picker.MinDate) d = Picker.MinDate;
                Picker.Value = d;
            }
            catch (Exception) { }
        }

        public DateTime Time { get => EditValue is DateTime d ? d : Picker.Value; set => EditValue = value; }
    }

    public class ColorEdit : ButtonEdit
    {
        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemColorEdit();
        public new RepositoryItemColorEdit Properties => (RepositoryItemColorEdit)base.Properties;
        protected override bool ShowsButton(EditorButton b) => true;

        public ColorEdit()
        {
            if (Properties.Buttons.Count == 0) Properties.Buttons.Add(new EditorButton(ButtonPredefines.Ellipsis));
            if (Box != null) Box.ReadOnly = true;
        }

        protected override void OnButtonClick(EditorButton button)
        {
            if (Properties.ReadOnly) return;
            // The button opens the WinForms ColorDialog here. DevExpress differs: its ColorEdit
            // drops a colour popup with tabs under the editor.
            using (var d = new ColorDialog { Color = Color })
                if (d.ShowDialog(FindForm()) == DialogResult.OK) Color = d.Color;
        }

        protected override void ShowValue(object value)
        {
            if (Box == null) return;
            var c = Color;
            Box.BackColor = c.IsEmpty ? SystemColors.Window : Color.FromArgb(255, c); // a text box takes no transparent back colour
            Box.Text = c.IsEmpty ? "" : c.IsNamedColor ? c.Name : $"{c.R}, {c.G}, {c.B}";
        }

        /// <summary>With StoreColorAsInteger the value is the colour's ARGB integer, also for a Color the designer gave.</summary>
        public override object EditValue
        {
            get { var v = base.EditValue; return Properties.StoreColorAsInteger && v is Color c ? (object)c.ToArgb() : v; }
            set => base.EditValue = value;
        }

        public Color Color
        {
            get
            {
                var v = base.EditValue;
                if (v is Color c) return c;
                if (v == null || v is DBNull) return Color.Empty;
                try { return Color.FromArgb(Convert.ToInt32(v)); } catch (Exception) { return Color.Empty; }
            }
            set => EditValue = Properties.StoreColorAsInteger ? (object)value.ToArgb() : value;
        }
    }

    /// <summary>Shows Properties.PopupControl under the editor.</summary>
    public class PopupContainerEdit : PopupBaseEdit
    {
        ToolStripDropDown drop;
        Control shown;

        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemPopupContainerEdit();
        public new RepositoryItemPopupContainerEdit Properties => (RepositoryItemPopupContainerEdit)base.Properties;

        public PopupContainerEdit()
        {
            if (Box != null) { Box.ReadOnly = true; Box.Click += (s, e) => { if (Properties.TextEditStyle != TextEditStyles.Standard) ShowPopup(); }; } // a click in a text the user types into only places the caret
            if (Properties.Buttons.Count == 0) Properties.Buttons.Add(ownButton = new EditorButton(ButtonPredefines.Combo));
        }

        readonly EditorButton ownButton;

        /// <summary>The arrow added here gives way to the buttons a designer adds (one arrow, not two).</summary>
        protected override bool ShowsButton(EditorButton b) => b != ownButton || Properties.Buttons.Count == 1;

        protected override void OnButtonClick(EditorButton button) => TogglePopupOn(button);

        protected virtual Control PopupContent => Properties.PopupControl;

        public override void ShowPopup()
        {
            var content = PopupContent;
            if (content == null || IsPopupOpen || !RaiseQueryPopUp() || IsPopupOpen) return; // a QueryPopUp handler may have shown it already
            shown = content;
            content.Visible = true;
            content.Location = Point.Empty; // Mono's host keeps the control where its form had it (a blank band above it)
            drop = new ToolStripDropDown { AutoClose = Properties.CloseOnOuterMouseClick, Padding = Padding.Empty };
            var host = new ToolStripControlHost(content) { AutoSize = false, Size = content.Size, Margin = Padding.Empty, Padding = Padding.Empty };
            GC.SuppressFinalize(host); // the content outlives the host: a finalized host would dispose it (and Mono fails doing so)
            drop.Items.Add(host);
            // a handler's exception goes, once the drop-down is gone, where one raised by a window message goes, not out of Mono's message loop
            drop.Closed += (s, e) => { try { AfterClose(); } catch (Exception ex) { BeginInvoke((Action)(() => Application.OnThreadException(ex))); } };
            RaisePopup();
            drop.Show(this, new Point(0, Height));
        }

        void AfterClose()
        {
            var content = shown; // not PopupContent again: a checked combo would reload its list before reading the checks
            if (drop != null) { var d = drop; drop = null; d.Items.Clear(); BeginInvoke((Action)d.Dispose); } // not inside its own Closed event
            if (content != null) content.Visible = false;
            OnPopupClosed();
            RaiseClosed();
        }

        protected virtual void OnPopupClosed() { }

        public override void ClosePopup() { if (drop != null) CloseDrop(drop); }

    }

    /// <summary>A text of checked values ("a, b") edited through a checked list.</summary>
    public class CheckedComboBoxEdit : PopupContainerEdit
    {
        readonly CheckedListBox list = new CheckedListBox { CheckOnClick = true, BorderStyle = BorderStyle.None };
        readonly Panel panel = new Panel { BorderStyle = BorderStyle.FixedSingle };

        public CheckedComboBoxEdit()
        {
            list.Dock = DockStyle.Fill;
            panel.Controls.Add(list);
            panel.Visible = false;
            base.EditValue = ""; // the text of its ticked items: none
        }

        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemCheckedComboBoxEdit();
        public new RepositoryItemCheckedComboBoxEdit Properties => (RepositoryItemCheckedComboBoxEdit)base.Properties;

        protected override Control PopupContent
        {
            get
            {
                Properties.LoadDataSourceItems();
                SetEditValue(EditValue);
                list.Items.Clear();
                foreach (var i in Properties.Items) list.Items.Add(i, i.CheckState == CheckState.Checked);
                int widest = Properties.Items.Select(i => TextRenderer.MeasureText(i.ToString(), list.Font).Width).DefaultIfEmpty(0).Max() + 24 + SystemInformation.VerticalScrollBarWidth;
                panel.Size = new Size(Math.Max(Width, Math.Max(150, widest)), Math.Min(300, 8 + list.ItemHeight * Math.Max(1, Properties.Items.Count) + 4));
                return panel;
            }
        }

        protected override void OnPopupClosed()
        {
            var items = Properties.Items.ToList(); // by position: Items[i] finds an item by its value
            for (int i = 0; i < list.Items.Count && i < items.Count; i++)
                items[i].CheckState = list.GetItemChecked(i) ? CheckState.Checked : CheckState.Unchecked;
            RefreshEditValue();
        }

        string Separator => Properties.SeparatorChar + " ";

        /// <summary>EditValue made again from the checked items.</summary>
        public new void RefreshEditValue()
        {
            var vals = Properties.Items.Where(i => i.CheckState == CheckState.Checked).Select(i => Convert.ToString(i.Value, CultureInfo.InvariantCulture));
            EditValue = string.Join(Separator, vals);
        }

        /// <summary>Checks the items whose values the text lists.</summary>
        public void SetEditValue(object value)
        {
            var parts = new HashSet<string>(Convert.ToString(value ?? "").Split(Properties.SeparatorChar).Select(p => p.Trim()).Where(p => p.Length > 0));
            foreach (var i in Properties.Items) i.CheckState = parts.Contains(Convert.ToString(i.Value, CultureInfo.InvariantCulture).Trim()) ? CheckState.Checked : CheckState.Unchecked;
            EditValue = value;
        }


        public override string GetDisplayText()
        {
            var parts = new HashSet<string>(Convert.ToString(EditValue ?? "").Split(Properties.SeparatorChar).Select(p => p.Trim()).Where(p => p.Length > 0));
            var names = Properties.Items.Where(i => parts.Contains(Convert.ToString(i.Value, CultureInfo.InvariantCulture).Trim())).Select(i => i.ToString()).ToList();
            return names.Count > 0 ? string.Join(Separator, names) : Convert.ToString(EditValue ?? "");
        }
    }
}
