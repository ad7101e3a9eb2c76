// Stand-in for DevExpress.XtraEditors.BaseEdit and TextEdit: a WinForms Control hosting a plain inner control.
// EditValue and the inner control stay in step both ways; EditValueChanging/EditValueChanged fire on every change,
// except while initializing (BeginInit..EndInit); key, click and focus events of the inner control are raised by the editor itself.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Globalization;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.LookAndFeel;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Mask;
using DevExpress.XtraEditors.Repository;

namespace DevExpress.XtraEditors
{
    public abstract class BaseControl : Control
    {
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
        public DefaultBoolean AllowHtmlTextInToolTip { get; set; }
        public ToolTipIconType ToolTipIconType { get; set; }
        public string ToolTip { get; set; }
        public string ToolTipTitle { get; set; }
        public SuperToolTip SuperTip { get; set; }
        public object StyleController { get; set; }
    }

    public abstract class BaseEdit : BaseControl, ISupportInitialize
    {
        int loading;
        void ISupportInitialize.BeginInit() => loading++;
        void ISupportInitialize.EndInit() => loading--;
        RepositoryItem properties;
        object editValue, oldEditValue;
        bool fromInner;
        /// <summary>True while the inner control pushes what the user typed into EditValue.</summary>
        protected bool Syncing;
        /// <summary>True while the editor writes EditValue into the inner control.</summary>
        protected bool Updating;

        protected BaseEdit()
        {
            SetStyle(ControlStyles.Selectable, false);
            properties = CreateRepositoryItem();
            properties.OwnerEdit = this;
            var inner = CreateInnerControl();
            if (inner != null) SetInner(inner);
            Size = DefaultEditSize;
        }

        protected virtual Size DefaultEditSize => new Size(100, 20);
        protected virtual RepositoryItem CreateRepositoryItem() => new RepositoryItemTextEdit();
        protected abstract Control CreateInnerControl();

        /// <summary>The plain WinForms control doing the editing.</summary>
        public Control Inner { get; private set; }

        protected void SetInner(Control c)
        {
            Inner = c;
            c.Dock = DockStyle.Fill;
            Controls.Add(c);
            c.KeyDown += (s, e) =>
            {
                OnKeyDown(e);
                properties.RaiseKeyDown(this, e);
                if (!e.Handled && e.KeyCode == Keys.Enter && EnterMoveNextControl && !(c is TextBox t && t.Multiline) && !PopupJustClosed)
                {
                    Parent?.SelectNextControl(this, true, true, true, true);
                    e.Handled = true; e.SuppressKeyPress = true;
                }
            };
            c.KeyUp += (s, e) => { OnKeyUp(e); properties.RaiseKeyUp(this, e); };
            c.KeyPress += (s, e) => { OnKeyPress(e); properties.RaiseKeyPress(this, e); if (!e.Handled) FilterKeyPress(e); };
            c.PreviewKeyDown += (s, e) => OnPreviewKeyDown(e);
            c.Click += (s, e) => { OnClick(e); properties.RaiseClick(this); };
            c.DoubleClick += (s, e) => { OnDoubleClick(e); properties.RaiseDoubleClick(this); };
            c.MouseDoubleClick += (s, e) => OnMouseDoubleClick(e);
            c.MouseDown += (s, e) => OnMouseDown(e);
            c.MouseUp += (s, e) => OnMouseUp(e);
            c.GotFocus += (s, e) => { fromInner = true; OnGotFocus(e); fromInner = false; properties.RaiseEnter(this); };
            c.LostFocus += (s, e) => { fromInner = true; OnLostFocus(e); fromInner = false; properties.RaiseLeave(this); InnerLostFocus(); };
        }

        protected override void OnGotFocus(EventArgs e)
        {
            if (fromInner) base.OnGotFocus(e);
            else Inner?.Focus();
        }

        protected override void OnLostFocus(EventArgs e) { if (fromInner) base.OnLostFocus(e); }

        /// <summary>True right after a drop-down list closed: the Enter that picked an item does not move on.</summary>
        protected virtual bool PopupJustClosed => false;

        /// <summary>Lets an editor refuse keys its mask does not take.</summary>
        protected virtual void FilterKeyPress(KeyPressEventArgs e) { }
        protected virtual void InnerLostFocus() { }

        public RepositoryItem Properties => properties;

        /// <summary>Makes this editor use the given settings (a bar's or a grid column's repository item).</summary>
        public void AttachProperties(RepositoryItem item)
        {
            if (item == null || item == properties || !CreateRepositoryItem().GetType().IsInstanceOfType(item)) return;
            properties = item;
            item.OwnerEdit = this;
            OnPropertiesAttached();
            OnPropertiesChanged();
        }

        protected virtual void OnPropertiesAttached() { }

        [Bindable(true)]
        public virtual object EditValue
        {
            get => editValue;
            set => ChangeEditValue(value);
        }

        public object OldEditValue => oldEditValue;
        public bool EnterMoveNextControl { get; set; }
        public object MenuManager { get; set; }
        public bool AutoSizeInLayoutControl { get; set; }
        public virtual bool ReadOnly { get => properties.ReadOnly; set => properties.ReadOnly = value; }
        public string ErrorText { get; set; }
        /// <summary>True between BeginInit and EndInit (of the editor or its Properties): change events are held back.</summary>
        public bool IsInitializing => loading > 0 || properties.IsLoading;

        public event EventHandler EditValueChanged;
        public event ChangingEventHandler EditValueChanging;

        /// <summary>Sets EditValue, raising EditValueChanging (which may cancel) then EditValueChanged.</summary>
        protected bool ChangeEditValue(object value)
        {
            if (value is DBNull && editValue == null || Equals(editValue, value)) { if (!Syncing) UpdateDisplay(); return true; }
            var ch = new ChangingEventArgs(editValue, value);
            if (!IsInitializing) OnEditValueChanging(ch);
            if (ch.Cancel) { UpdateDisplay(); return false; }
            oldEditValue = editValue;
            editValue = ch.NewValue;
            if (!Syncing) UpdateDisplay();
            if (!IsInitializing) OnEditValueChanged(EventArgs.Empty);
            return true;
        }

        protected virtual void OnEditValueChanging(ChangingEventArgs e)
        {
            EditValueChanging?.Invoke(this, e);
            properties.RaiseEditValueChanging(this, e);
        }

        protected virtual void OnEditValueChanged(EventArgs e)
        {
            EditValueChanged?.Invoke(this, e);
            properties.RaiseEditValueChanged(this);
        }

        /// <summary>Pushes EditValue into the inner control.</summary>
        protected void UpdateDisplay()
        {
            if (Inner == null) return;
            Updating = true;
            try { ShowValue(editValue); } finally { Updating = false; }
        }

        protected abstract void ShowValue(object value);

        /// <summary>Called by Properties when a setting changed.</summary>
        protected internal virtual void OnPropertiesChanged()
        {
            ApplyProperties();
            UpdateDisplay();
        }

        protected virtual void ApplyProperties()
        {
            if (Inner == null) return;
            properties.Appearance.ApplyTo(Inner);
        }

        protected override void OnCreateControl() { base.OnCreateControl(); OnPropertiesChanged(); }

        /// <summary>The text shown for the current value.</summary>
        public virtual string GetDisplayText()
        {
            return properties.GetDisplayText(editValue);
        }

        /// <summary>The value a text stands for (Text setter).</summary>
        protected virtual object ParseText(string text) => text;

        public override string Text
        {
            get => Inner == null ? base.Text : GetDisplayText();
            set { if (Inner == null) base.Text = value; else EditValue = ParseText(value); }
        }

        public string DisplayText => GetDisplayText();

        public virtual void Reset() => EditValue = null;
        /// <summary>Validates the editor (its Validating handlers may refuse the value); typed text is already in EditValue.</summary>
        public bool DoValidate() { var e = new CancelEventArgs(); OnValidating(e); return !e.Cancel; }
        public void RefreshEditValue() => UpdateDisplay();
        public void SelectAll() { if (Inner is TextBoxBase t) t.SelectAll(); }

        public override Color BackColor { get => base.BackColor; set { base.BackColor = value; if (Inner != null) Inner.BackColor = value; } }
        public override Color ForeColor { get => base.ForeColor; set { base.ForeColor = value; if (Inner != null) Inner.ForeColor = value; } }
        public override Font Font { get => base.Font; set { base.Font = value; if (Inner != null) Inner.Font = value; } }
    }

    public class TextEdit : BaseEdit
    {
        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemTextEdit();
        protected override Control CreateInnerControl()
        {
            var b = new TextBox();
            b.TextChanged += (s, e) => { if (!Updating) PushText(b.Text); };
            return b;
        }

        public new RepositoryItemTextEdit Properties => (RepositoryItemTextEdit)base.Properties;

        /// <summary>The text box when this editor types text (Nothing for lists, dates and numbers).</summary>
        protected TextBox Box => Inner as TextBox;

        protected void PushText(string text)
        {
            Syncing = true;
            try { ChangeEditValue(ParseText(text)); } finally { Syncing = false; }
        }

        protected override object ParseText(string text)
        {
            var mask = (base.Properties as RepositoryItemTextEdit)?.Mask;
            if (mask == null) return text;
            if (mask.MaskType == MaskType.Numeric)
            {
                // As in the editor it stands in for, the value keeps its type: one that was text (a designer's "") stays text.
                if (EditValue is string) return text;
                if (string.IsNullOrWhiteSpace(text)) return null;
                return decimal.TryParse(text, NumberStyles.Any, CultureInfo.CurrentCulture, out decimal d) ? (object)d : text;
            }
            if (mask.MaskType == MaskType.DateTime || mask.MaskType == MaskType.DateTimeAdvancingCaret)
            {
                if (string.IsNullOrWhiteSpace(text)) return null;
                return DateTime.TryParse(text, CultureInfo.CurrentCulture, DateTimeStyles.None, out DateTime t) ? (object)t : text;
            }
            return text;
        }

        protected override void ShowValue(object value)
        {
            if (Box == null) return;
            string t = value == null || value is DBNull ? "" : Box.Focused ? EditText(value) : GetDisplayText();
            if (Box.Text != t) Box.Text = t;
        }

        string EditText(object value)
        {
            var p = base.Properties;
            if (p.EditFormat.FormatType != FormatType.None) return p.EditFormat.GetDisplayText(value);
            if (value is decimal d && Properties.Mask.MaskType == MaskType.Numeric && Properties.Mask.DecimalPlaces >= 0)
                return d.ToString("F" + Properties.Mask.DecimalPlaces, CultureInfo.CurrentCulture);
            return Convert.ToString(value, CultureInfo.CurrentCulture);
        }

        protected override void InnerLostFocus() => UpdateDisplay();

        protected override void FilterKeyPress(KeyPressEventArgs e)
        {
            if (Box == null || char.IsControl(e.KeyChar)) return;
            if (Properties.Mask.MaskType == MaskType.Numeric)
            {
                var nf = CultureInfo.CurrentCulture.NumberFormat;
                string c = e.KeyChar.ToString();
                if (!char.IsDigit(e.KeyChar) && c != nf.NumberDecimalSeparator && c != nf.NegativeSign && c != nf.NumberGroupSeparator)
                    e.Handled = true;
            }
        }

        protected override void ApplyProperties()
        {
            base.ApplyProperties();
            if (Box == null) return;
            var p = Properties;
            Box.ReadOnly = p.ReadOnly;
            Box.MaxLength = p.MaxLength > 0 ? p.MaxLength : 32767;
            Box.CharacterCasing = p.CharacterCasing;
            if (p.PasswordChar != '\0') Box.PasswordChar = p.PasswordChar;
            Box.TextAlign = p.Appearance.TextOptions.ToHorizontalAlignment();
        }

        public override bool ReadOnly { get => base.ReadOnly; set { base.ReadOnly = value; if (Box != null) Box.ReadOnly = value; } }

        /// <summary>As in the editor it stands in for, a one-line editor of AutoHeight keeps its height when its anchors
        /// stretch or shrink it (the layout sets no bounds): a form made shorter than its design leaves it in sight.</summary>
        protected override void SetBoundsCore(int x, int y, int width, int height, BoundsSpecified specified)
        {
            if (specified == BoundsSpecified.None && !(this is MemoEdit) && base.Properties.AutoHeight) height = Height;
            base.SetBoundsCore(x, y, width, height, specified);
        }
    }

    public class MemoEdit : TextEdit
    {
        protected override Size DefaultEditSize => new Size(100, 96);
        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemMemoEdit();
        protected override Control CreateInnerControl()
        {
            var b = (TextBox)base.CreateInnerControl();
            b.Multiline = true; b.AcceptsReturn = true; b.ScrollBars = ScrollBars.Vertical; b.WordWrap = true;
            return b;
        }
        public new RepositoryItemMemoEdit Properties => (RepositoryItemMemoEdit)base.Properties;
        protected override void ApplyProperties()
        {
            base.ApplyProperties();
            if (Box == null) return;
            Box.ScrollBars = Properties.ScrollBars; Box.WordWrap = Properties.WordWrap;
        }
    }
}
