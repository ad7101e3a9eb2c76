// Stand-in for DevExpress.XtraEditors.Repository: the settings ("Properties") of each editor. An editor
// reads them when it shows its value; a grid column holding one makes an editor of its kind (CreateEditor).
using System;
using System.Collections;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.LookAndFeel;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Mask;

namespace DevExpress.XtraEditors.Repository
{
    public class RepositoryItem : Component, ISupportInitialize
    {
        bool readOnly;

        public string Name { get; set; } = "";
        public object Tag { get; set; }
        public bool AutoHeight { get; set; } = true;
        public bool ReadOnly { get => readOnly; set { readOnly = value; OnPropertiesChanged(); } }
        public bool UseParentBackground { get; set; }
        public string NullText { get; set; } = "";
        public AccessibleRole AccessibleRole { get; set; }
        public BorderStyles BorderStyle { get; set; }
        public EditValueChangedFiringMode EditValueChangedFiringMode { get; set; }
        public ExportMode ExportMode { get; set; }
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public AppearanceObject AppearanceDisabled { get; } = new AppearanceObject();
        public AppearanceObject AppearanceFocused { get; } = new AppearanceObject();
        public AppearanceObject AppearanceReadOnly { get; } = new AppearanceObject();
        public FormatInfo DisplayFormat { get; } = new FormatInfo();
        public FormatInfo EditFormat { get; } = new FormatInfo();

        /// <summary>The editor these settings belong to (Nothing for an item of a grid's repository).</summary>
        public BaseEdit OwnerEdit { get; internal set; }

        public event EventHandler EditValueChanged;
        public event ChangingEventHandler EditValueChanging;
        public event EventHandler Enter, Leave, Click, DoubleClick;
        public event KeyPressEventHandler KeyPress;
        public event KeyEventHandler KeyDown, KeyUp;

        internal void RaiseEditValueChanged(object sender) => EditValueChanged?.Invoke(sender, EventArgs.Empty);
        internal void RaiseEditValueChanging(object sender, ChangingEventArgs e) => EditValueChanging?.Invoke(sender, e);
        internal void RaiseEnter(object sender) => Enter?.Invoke(sender, EventArgs.Empty);
        internal void RaiseLeave(object sender) => Leave?.Invoke(sender, EventArgs.Empty);
        internal void RaiseClick(object sender) => Click?.Invoke(sender, EventArgs.Empty);
        internal void RaiseDoubleClick(object sender) => DoubleClick?.Invoke(sender, EventArgs.Empty);
        internal void RaiseKeyPress(object sender, KeyPressEventArgs e) => KeyPress?.Invoke(sender, e);
        internal void RaiseKeyDown(object sender, KeyEventArgs e) => KeyDown?.Invoke(sender, e);
        internal void RaiseKeyUp(object sender, KeyEventArgs e) => KeyUp?.Invoke(sender, e);

        /// <summary>Tells the owning editor to show itself again after a setting changed.</summary>
        protected void OnPropertiesChanged() => OwnerEdit?.OnPropertiesChanged();

        /// <summary>The text shown for a value (DisplayFormat applied).</summary>
        public virtual string GetDisplayText(object editValue) => FormatValue(editValue);

        protected virtual string FormatValue(object editValue) => DisplayFormat.GetDisplayText(editValue);


        /// <summary>A new editor of this item's kind, sharing these settings' values.</summary>
        public virtual BaseEdit CreateEditor() => new TextEdit();

        /// <summary>A new editor of this item's kind that uses these very settings.</summary>
        public BaseEdit CreateBoundEditor()
        {
            var e = CreateEditor();
            e.AttachProperties(this);
            return e;
        }

        /// <summary>
        /// Copies only ReadOnly, NullText, AutoHeight and the two format settings, and the
        /// overrides in the subclasses add nothing; DevExpress's Assign copies the item's whole set
        /// of settings and its event handlers.
        /// </summary>
        public virtual void Assign(RepositoryItem item)
        {
            if (item == null) return;
            ReadOnly = item.ReadOnly; NullText = item.NullText; AutoHeight = item.AutoHeight;
            DisplayFormat.FormatType = item.DisplayFormat.FormatType; DisplayFormat.FormatString = item.DisplayFormat.FormatString;
            EditFormat.FormatType = item.EditFormat.FormatType; EditFormat.FormatString = item.EditFormat.FormatString;
        }

        int loading;
        public void BeginInit() => loading++;
        public void EndInit() => loading--;
        public bool IsLoading => loading > 0;
        /// <summary>
        /// Does nothing here, so each setting changed before EndUpdate still makes the owning
        /// editor show itself again at once; DevExpress holds those refreshes back until EndUpdate.
        /// </summary>
        public void BeginUpdate() { }
        public void EndUpdate() { OnPropertiesChanged(); }
    }

    public class RepositoryItemCollection : Collection<RepositoryItem>
    {
        public void AddRange(RepositoryItem[] items) { foreach (var i in items) Add(i); }
        public RepositoryItem this[string name]
        {
            get { foreach (var i in this) if (i.Name == name) return i; return null; }
        }
    }

    public class RepositoryItemTextEdit : RepositoryItem
    {
        int maxLength;
        public MaskProperties Mask { get; } = new MaskProperties();
        public CharacterCasing CharacterCasing { get; set; }
        public bool AllowNullInput { get; set; } = true;
        public int MaxLength { get => maxLength; set { maxLength = value; OnPropertiesChanged(); } }
        public char PasswordChar { get; set; }
        public bool NullValuePromptShowForEmptyValue { get; set; }
        public bool ValidateOnEnterKey { get; set; }
        public override BaseEdit CreateEditor() => new TextEdit();

        protected override string FormatValue(object editValue)
        {
            if (Mask.UseMaskAsDisplayFormat && DisplayFormat.FormatType == FormatType.None && !string.IsNullOrEmpty(Mask.EditMask)
                && editValue is IFormattable f && !(editValue is string))
            {
                try { return f.ToString(Mask.EditMask, null); } catch (FormatException) { }
            }
            return base.FormatValue(editValue);
        }
    }

    public class RepositoryItemMemoEdit : RepositoryItemTextEdit
    {
        public ScrollBars ScrollBars { get; set; } = ScrollBars.Vertical;
        public bool WordWrap { get; set; } = true;
        public override BaseEdit CreateEditor() => new MemoEdit();
    }

    public class RepositoryItemButtonEdit : RepositoryItemTextEdit
    {
        public RepositoryItemButtonEdit() { Buttons.Changed += (s, e) => OnPropertiesChanged(); }
        public EditorButtonCollection Buttons { get; } = new EditorButtonCollection();
        public TextEditStyles TextEditStyle { get; set; }
        public BorderStyles ButtonsStyle { get; set; }
        public event ButtonPressedEventHandler ButtonClick;
        internal void RaiseButtonClick(object sender, ButtonPressedEventArgs e) => ButtonClick?.Invoke(sender, e);
        public override BaseEdit CreateEditor() => new ButtonEdit();
    }

    /// <summary>
    /// Inherits CreateEditor, so a grid column holding this item gets a ButtonEdit, not the
    /// BreadCrumbEdit that DevExpress creates.
    /// </summary>
    public class RepositoryItemBreadCrumbEdit : RepositoryItemButtonEdit { }

    public class RepositoryItemPopupBase : RepositoryItemButtonEdit
    {
        public AppearanceObject AppearanceDropDown { get; } = new AppearanceObject();
        public AppearanceObject AppearanceDropDownHeader { get; } = new AppearanceObject();
        public ResizeMode PopupResizeMode { get; set; }
        public ShowDropDown ShowDropDown { get; set; }
        public bool ShowPopupShadow { get; set; } = true;
        public bool CloseOnLostFocus { get; set; } = true;
        public bool CloseOnOuterMouseClick { get; set; } = true;
        public KeyShortcut CloseUpKey { get; set; } = KeyShortcut.Empty;
        public Size PopupFormSize { get; set; }
        public Size PopupFormMinSize { get; set; }
        public bool PopupSizeable { get; set; } = true;
        public HighlightStyle HighlightedItemStyle { get; set; }
        public event CancelEventHandler QueryPopUp;
        public event EventHandler Popup;
        internal void RaiseQueryPopUp(object sender, CancelEventArgs e) => QueryPopUp?.Invoke(sender, e);
        internal void RaisePopup(object sender) => Popup?.Invoke(sender, EventArgs.Empty);
    }

    public class RepositoryItemPopupContainerEdit : RepositoryItemPopupBase
    {
        public PopupContainerControl PopupControl { get; set; }
        public bool ShowPopupCloseButton { get; set; } = true;
        public override BaseEdit CreateEditor() => new PopupContainerEdit();
    }

    public class RepositoryItemComboBox : RepositoryItemPopupBase
    {
        public RepositoryItemComboBox() { Items.Changed += (s, e) => OnPropertiesChanged(); }
        public ComboBoxItemCollection Items { get; } = new ComboBoxItemCollection();
        public bool Sorted { get; set; }
        public bool CaseSensitiveSearch { get; set; }
        public bool AutoComplete { get; set; } = true;
        public event EventHandler SelectedIndexChanged, SelectedValueChanged;
        internal void RaiseSelectedIndexChanged(object sender) { SelectedIndexChanged?.Invoke(sender, EventArgs.Empty); SelectedValueChanged?.Invoke(sender, EventArgs.Empty); }
        public override BaseEdit CreateEditor() => new ComboBoxEdit();
    }

    /// <summary>
    /// Inherits CreateEditor, so it makes a plain ComboBoxEdit with no font list, where DevExpress
    /// makes a FontEdit.
    /// </summary>
    public class RepositoryItemFontEdit : RepositoryItemComboBox { }

    public class RepositoryItemLookUpEditBase : RepositoryItemPopupBase
    {
        object dataSource;
        string displayMember = "", valueMember = "";

        public object DataSource { get => dataSource; set { dataSource = value; OnPropertiesChanged(); } }
        public string DisplayMember { get => displayMember; set { displayMember = value ?? ""; OnPropertiesChanged(); } }
        public string ValueMember { get => valueMember; set { valueMember = value ?? ""; OnPropertiesChanged(); } }
        public BestFitMode BestFitMode { get; set; }
        public int PopupWidth { get; set; }
        public bool CaseSensitiveSearch { get; set; }

        /// <summary>The rows of DataSource (a DataTable gives its DataRowViews).</summary>
        public IList GetRows()
        {
            if (dataSource == null) return new object[0];
            try { return ListBindingHelper.GetList(dataSource, null) as IList ?? new object[0]; }
            catch (ArgumentException) { return new object[0]; }
        }

        public static object GetField(object row, string member)
        {
            if (row == null) return null;
            if (string.IsNullOrEmpty(member)) return row;
            var p = TypeDescriptor.GetProperties(row).Find(member, true);
            return p?.GetValue(row);
        }

        internal static bool SameKey(object a, object b)
        {
            if (a == null || a is DBNull) return b == null || b is DBNull;
            if (b == null || b is DBNull) return false;
            if (a.Equals(b)) return true;
            try { if (a is IConvertible && b is IConvertible && !(a is string) && !(b is string)) return Convert.ToDecimal(a) == Convert.ToDecimal(b); }
            catch (Exception) { }
            return string.Equals(a.ToString(), b.ToString(), StringComparison.Ordinal);
        }

        /// <summary>The index of the row whose ValueMember equals keyValue, or -1.</summary>
        public int GetIndexByKeyValue(object keyValue)
        {
            var rows = GetRows();
            for (int i = 0; i < rows.Count; i++) if (SameKey(GetField(rows[i], valueMember), keyValue)) return i;
            return -1;
        }

        public object GetDataSourceRowByKeyValue(object keyValue)
        {
            int i = GetIndexByKeyValue(keyValue);
            return i < 0 ? null : GetRows()[i];
        }

        public object GetKeyValueByDisplayText(string displayText)
        {
            foreach (var r in GetRows()) if (Convert.ToString(GetField(r, displayMember)) == displayText) return GetField(r, valueMember);
            return null;
        }

        public object GetDataSourceValue(string fieldName, int rowIndex)
        {
            var rows = GetRows();
            return rowIndex < 0 || rowIndex >= rows.Count ? null : GetField(rows[rowIndex], fieldName);
        }

        protected override string FormatValue(object editValue)
        {
            if (editValue == null || editValue is DBNull) return NullText ?? "";
            var row = GetDataSourceRowByKeyValue(editValue);
            if (row == null) return dataSource == null ? Convert.ToString(editValue) : (NullText ?? "");
            return Convert.ToString(GetField(row, displayMember));
        }

    }

    public class RepositoryItemLookUpEdit : RepositoryItemLookUpEditBase
    {
        public LookUpColumnInfoCollection Columns { get; } = new LookUpColumnInfoCollection();
        public bool ShowHeader { get; set; } = true;
        public bool ShowFooter { get; set; } = true;
        public bool ShowLines { get; set; } = true;
        public SearchMode SearchMode { get; set; }
        public HeaderClickMode HeaderClickMode { get; set; }
        public int SortColumnIndex { get; set; }
        public override BaseEdit CreateEditor() => new LookUpEdit();
    }

    public class RepositoryItemCheckedComboBoxEdit : RepositoryItemPopupContainerEdit
    {
        object dataSource;
        public RepositoryItemCheckedComboBoxEdit() { }
        public CheckedListBoxItemCollection Items { get; } = new CheckedListBoxItemCollection();
        public object DataSource { get => dataSource; set { dataSource = value; OnPropertiesChanged(); } }
        public string DisplayMember { get; set; } = "";
        public string ValueMember { get; set; } = "";
        public char SeparatorChar { get; set; } = ',';
        public string SelectAllItemCaption { get; set; } = "(Select All)";
        public bool ShowButtons { get; set; } = true;
        public bool ForceUpdateEditValue { get; set; }

        /// <summary>Items of DataSource (when set) turned into checked-list items.</summary>
        internal void LoadDataSourceItems()
        {
            if (dataSource == null) return;
            var rows = ListBindingHelper.GetList(dataSource, null) as IList;
            if (rows == null) return;
            Items.Clear();
            foreach (var r in rows)
                Items.Add(new CheckedListBoxItem(RepositoryItemLookUpEditBase.GetField(r, ValueMember),
                    Convert.ToString(RepositoryItemLookUpEditBase.GetField(r, DisplayMember))));
        }

        public override BaseEdit CreateEditor() => new CheckedComboBoxEdit();
    }

    public class RepositoryItemDateEdit : RepositoryItemPopupBase
    {
        public RepositoryItemDateEdit()
        {
            DisplayFormat.FormatType = FormatType.DateTime; DisplayFormat.FormatString = "d";
            EditFormat.FormatType = FormatType.DateTime; EditFormat.FormatString = "d";
        }
        public RepositoryItemTimeEdit VistaTimeProperties { get; } = new RepositoryItemTimeEdit();
        public RepositoryItemTimeEdit CalendarTimeProperties { get; } = new RepositoryItemTimeEdit();
        public AppearanceObject AppearanceDropDownHeaderHighlight { get; } = new AppearanceObject();
        public AppearanceObject AppearanceDropDownHighlight { get; } = new AppearanceObject();
        public AppearanceObject AppearanceWeekNumber { get; } = new AppearanceObject();
        public DefaultBoolean VistaDisplayMode { get; set; }
        public DefaultBoolean VistaEditTime { get; set; }
        public DefaultBoolean CalendarTimeEditing { get; set; }
        public CalendarView CalendarView { get; set; }
        public WeekNumberRule WeekNumberRule { get; set; }
        public DateTime NullDate { get; set; } = DateTime.MinValue;
        public DateTime MinValue { get; set; } = DateTime.MinValue;
        public DateTime MaxValue { get; set; } = DateTime.MinValue;
        public override BaseEdit CreateEditor() => new DateEdit();
    }

    public class RepositoryItemBaseSpinEdit : RepositoryItemButtonEdit
    {
        public SpinStyles SpinStyle { get; set; }
    }

    public class RepositoryItemSpinEdit : RepositoryItemBaseSpinEdit
    {
        decimal minValue, maxValue, increment = 1;
        public decimal MinValue { get => minValue; set { minValue = value; OnPropertiesChanged(); } }
        public decimal MaxValue { get => maxValue; set { maxValue = value; OnPropertiesChanged(); } }
        public decimal Increment { get => increment; set { increment = value; OnPropertiesChanged(); } }
        public override BaseEdit CreateEditor() => new SpinEdit();
    }

    public class RepositoryItemTimeEdit : RepositoryItemBaseSpinEdit
    {
        public RepositoryItemTimeEdit() { Mask.EditMask = "T"; }
        public override BaseEdit CreateEditor() => new TimeEdit();

        /// <summary>A time shows as its mask lays it out ("hh:mm tt"), without the date it is stored on, unless a display format is set.</summary>
        protected override string FormatValue(object editValue)
        {
            if (editValue is TimeSpan ts) editValue = DateTime.Today.Add(ts);
            if (DisplayFormat.FormatType == FormatType.None && editValue is DateTime d)
                try { return d.ToString(string.IsNullOrEmpty(Mask.EditMask) ? "T" : Mask.EditMask); } catch (FormatException) { }
            return base.FormatValue(editValue);
        }
    }

    public class RepositoryItemCalcEdit : RepositoryItemPopupBase
    {
        public int Precision { get; set; } = 6;
        /// <summary>
        /// Makes a plain TextEdit with no calculator popup, where DevExpress makes a CalcEdit.
        /// </summary>
        public override BaseEdit CreateEditor() => new TextEdit();
    }

    public class RepositoryItemColorEdit : RepositoryItemPopupBase
    {
        public HorzAlignment ColorAlignment { get; set; }
        public bool StoreColorAsInteger { get; set; }
        public ColorText ColorText { get; set; }
        public override BaseEdit CreateEditor() => new ColorEdit();
    }

    /// <summary>
    /// Keeps the base CreateEditor, so it makes a TextEdit rather than the ImageEdit DevExpress
    /// creates.
    /// </summary>
    public class RepositoryItemImageEdit : RepositoryItemPopupBase { }

    public class RepositoryItemCheckEdit : RepositoryItem
    {
        string caption = "";
        public RepositoryItemCheckEdit() { }
        public string Caption { get => caption; set { caption = value ?? ""; OnPropertiesChanged(); } }
        public CheckStyles CheckStyle { get; set; }
        public object ValueChecked { get; set; } = true;
        public object ValueUnchecked { get; set; } = false;
        public object ValueGrayed { get; set; }
        public StyleIndeterminate NullStyle { get; set; }
        public bool AutoWidth { get; set; }
        public string DisplayValueChecked { get; set; }
        public string DisplayValueUnchecked { get; set; }
        public HorzAlignment GlyphAlignment { get; set; }
        public event EventHandler CheckedChanged;
        internal void RaiseCheckedChanged(object sender) => CheckedChanged?.Invoke(sender, EventArgs.Empty);

        /// <summary>The check state a value stands for.</summary>
        public CheckState GetCheckState(object value)
        {
            if (RepositoryItemLookUpEditBase.SameKey(value, ValueChecked)) return CheckState.Checked;
            if (RepositoryItemLookUpEditBase.SameKey(value, ValueUnchecked)) return CheckState.Unchecked;
            if (value is bool b) return b ? CheckState.Checked : CheckState.Unchecked;
            if (value == null || value is DBNull) return NullStyle == StyleIndeterminate.Unchecked ? CheckState.Unchecked : CheckState.Indeterminate;
            if (!(ValueChecked is bool)) return CheckState.Unchecked;   // a value other than the column's own checked/unchecked ones
            try { return Convert.ToDecimal(value) != 0 ? CheckState.Checked : CheckState.Unchecked; } catch (Exception) { }
            return CheckState.Indeterminate;
        }

        public object GetValueByState(CheckState state) =>
            state == CheckState.Checked ? ValueChecked : state == CheckState.Unchecked ? ValueUnchecked : ValueGrayed;

        protected override string FormatValue(object editValue)
        {
            var st = GetCheckState(editValue);
            if (st == CheckState.Checked && DisplayValueChecked != null) return DisplayValueChecked;
            if (st == CheckState.Unchecked && DisplayValueUnchecked != null) return DisplayValueUnchecked;
            return st == CheckState.Checked ? "True" : st == CheckState.Unchecked ? "False" : "";
        }

        public override BaseEdit CreateEditor() => new CheckEdit();
    }

    public class RepositoryItemRadioGroup : RepositoryItem
    {
        public RepositoryItemRadioGroup() { Items.Changed += (s, e) => OnPropertiesChanged(); }
        public RadioGroupItemCollection Items { get; } = new RadioGroupItemCollection();
        public int Columns { get; set; }
        public HorzAlignment GlyphAlignment { get; set; }
        public event EventHandler SelectedIndexChanged;
        internal void RaiseSelectedIndexChanged(object sender) => SelectedIndexChanged?.Invoke(sender, EventArgs.Empty);
        protected override string FormatValue(object editValue)
        {
            int i = Items.GetItemIndexByValue(editValue);
            return i < 0 ? "" : Items[i].Description;
        }
        public override BaseEdit CreateEditor() => new RadioGroup();
    }

    public class RepositoryItemPictureEdit : RepositoryItem
    {
        public PictureSizeMode SizeMode { get; set; }
        public ContentAlignment PictureAlignment { get; set; } = ContentAlignment.MiddleCenter;
        public PictureStoreMode PictureStoreMode { get; set; }
        public CameraMenuItemVisibility ShowCameraMenuItem { get; set; }
        public Image InitialImage { get; set; }
        public int CustomHeight { get; set; }
        protected override string FormatValue(object editValue) => "";
        public override BaseEdit CreateEditor() => new PictureEdit();
    }

    public class RepositoryItemBaseProgressBar : RepositoryItem
    {
        public ProgressKind ProgressKind { get; set; }
        public ProgressViewStyle ProgressViewStyle { get; set; }
        public bool ShowTitle { get; set; }
    }

    public class RepositoryItemProgressBar : RepositoryItemBaseProgressBar
    {
        int minimum, maximum = 100, step = 10;
        public int Minimum { get => minimum; set { minimum = value; OnPropertiesChanged(); } }
        public int Maximum { get => maximum; set { maximum = value; OnPropertiesChanged(); } }
        public int Step { get => step; set { step = value; OnPropertiesChanged(); } }
        public override BaseEdit CreateEditor() => new ProgressBarControl();
    }

    public class RepositoryItemMarqueeProgressBar : RepositoryItemBaseProgressBar
    {
        public int MarqueeAnimationSpeed { get; set; } = 100;
        public bool Stopped { get; set; }
        public DevExpress.Utils.Drawing.ProgressAnimationMode ProgressAnimationMode { get; set; }
        public override BaseEdit CreateEditor() => new MarqueeProgressBarControl();
    }

    /// <summary>Rich text in a cell: kept and shown as its plain text.</summary>
    public class RepositoryItemRichTextEdit : RepositoryItem
    {
        public RichTextBehaviorOptions OptionsBehavior { get; } = new RichTextBehaviorOptions();
        public RichTextExportOptions OptionsExport { get; } = new RichTextExportOptions();
        public bool ShowCaretInReadOnly { get; set; }
        /// <summary>
        /// Makes a MemoEdit, where DevExpress makes a RichTextEdit, so formatting is not shown or
        /// edited.
        /// </summary>
        public override BaseEdit CreateEditor() => new MemoEdit();
    }

    public class RichTextBehaviorOptions
    {
        // Values of DevExpress.XtraRichEdit enumerations (that assembly builds on this one), kept as set.
        public object ShowPopupMenu { get; set; }
        public object FontSource { get; set; }
        public object ForeColorSource { get; set; }
        public object Copy { get; set; }
        public object Paste { get; set; }
        public object Cut { get; set; }
        public object Printing { get; set; }
        public object Drag { get; set; }
        public object Drop { get; set; }
    }

    public class RichTextExportOptions
    {
        public RichTextPlainTextExportOptions PlainText { get; } = new RichTextPlainTextExportOptions();
    }

    public class RichTextPlainTextExportOptions
    {
        /// <summary>A DevExpress.XtraRichEdit value, kept as set.</summary>
        public object ExportFinalParagraphMark { get; set; }
    }
}

namespace DevExpress.XtraEditors.Mask
{
    public class MaskProperties
    {
        public MaskType MaskType { get; set; }
        public string EditMask { get; set; } = "";
        public bool UseMaskAsDisplayFormat { get; set; }
        public AutoCompleteType AutoComplete { get; set; }
        public bool BeepOnError { get; set; }
        public bool ShowPlaceHolders { get; set; } = true;
        public char PlaceHolder { get; set; } = '_';
        public System.Globalization.CultureInfo Culture { get; set; }

        /// <summary>Decimal places an "n2"/"f3"/"#,##0.00" mask asks for (-1 when it says nothing).</summary>
        internal int DecimalPlaces
        {
            get
            {
                string m = EditMask ?? "";
                if (m.Length >= 1 && "nNfFcCpP".IndexOf(m[0]) >= 0)
                    return m.Length > 1 && int.TryParse(m.Substring(1), out int d) ? d : 2;
                int dot = m.IndexOf('.');
                if (dot >= 0) { int n = 0; for (int i = dot + 1; i < m.Length && (m[i] == '0' || m[i] == '#'); i++) n++; return n; }
                return MaskType == MaskType.Numeric && m.Length > 0 ? 0 : -1;
            }
        }
    }
}
