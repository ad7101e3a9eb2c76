// Stand-in for the DevExpress.XtraEditors containers, labels, buttons and forms: each is the nearest WinForms
// control (XtraForm is a Form, LabelControl a Label, SimpleButton a Button, GroupControl a GroupBox ...);
// appearance settings are put on the control, skins and styles are kept and ignored.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.LookAndFeel;
using DevExpress.XtraEditors.Controls;

namespace DevExpress.XtraEditors
{
    public class XtraForm : Form
    {
        public XtraForm() { Appearance.Changed += (s, e) => Appearance.ApplyTo(this); }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
        public bool IsInitializing => false;
        /// <summary>
        /// The border effect is only stored in this stub, so no shadow or glow is drawn around the
        /// form, unlike DevExpress's XtraForm, which draws the chosen effect.
        /// </summary>
        public FormBorderEffect FormBorderEffect { get; set; }
        public ImageLayout BackgroundImageLayoutStore { get => BackgroundImageLayout; set => BackgroundImageLayout = value; }
        public Image BackgroundImageStore { get => BackgroundImage; set => BackgroundImage = value; }

        // A dialog that closes gives the keyboard back to the control that had it, as Windows does (under Mono no
        // window manager does, and the form below keeps a focus that no key reaches: its bar shortcuts went dead).
        Control focusBefore;

        protected override void OnLoad(EventArgs e)
        {
            if (Modal) foreach (Form f in Application.OpenForms) if (f != this) focusBefore = focusBefore ?? FocusedIn(f);
            base.OnLoad(e);
        }

        /// <summary>A dialog's FormClosed comes at the end of its own message loop, and the base enables again the forms
        /// that its ShowDialog disabled: the control that had the keyboard can take it back then.</summary>
        protected override void OnFormClosed(FormClosedEventArgs e)
        {
            base.OnFormClosed(e);
            var c = focusBefore;
            focusBefore = null;
            if (c != null && !c.IsDisposed && c.IsHandleCreated && c.CanFocus) c.Focus();
        }

        static Control FocusedIn(Control c)
        {
            if (c.Focused) return c;
            foreach (Control k in c.Controls) { var f = FocusedIn(k); if (f != null) return f; }
            return null;
        }
    }

    public class XtraUserControl : UserControl
    {
        public XtraUserControl() { Appearance.Changed += (s, e) => Appearance.ApplyTo(this); }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
    }

    /// <summary>Message boxes: shown as WinForms message boxes.</summary>
    public static class XtraMessageBox
    {
        public static DialogResult Show(string text) => MessageBox.Show(text);
        public static DialogResult Show(string text, string caption) => MessageBox.Show(text, caption);
        public static DialogResult Show(string text, string caption, MessageBoxButtons buttons) => MessageBox.Show(text, caption, buttons);
        public static DialogResult Show(string text, string caption, MessageBoxButtons buttons, MessageBoxIcon icon) => MessageBox.Show(text, caption, buttons, icon);
        public static DialogResult Show(string text, string caption, MessageBoxButtons buttons, MessageBoxIcon icon, MessageBoxDefaultButton defaultButton)
            => MessageBox.Show(text, caption, buttons, icon, defaultButton);
        public static DialogResult Show(IWin32Window owner, string text) => MessageBox.Show(owner, text);
        public static DialogResult Show(IWin32Window owner, string text, string caption) => MessageBox.Show(owner, text, caption);
        public static DialogResult Show(IWin32Window owner, string text, string caption, MessageBoxButtons buttons) => MessageBox.Show(owner, text, caption, buttons);
        public static DialogResult Show(IWin32Window owner, string text, string caption, MessageBoxButtons buttons, MessageBoxIcon icon)
            => MessageBox.Show(owner, text, caption, buttons, icon);
        public static DialogResult Show(IWin32Window owner, string text, string caption, MessageBoxButtons buttons, MessageBoxIcon icon, MessageBoxDefaultButton defaultButton)
            => MessageBox.Show(owner, text, caption, buttons, icon, defaultButton);
    }

    public class LabelControl : Label
    {
        public LabelControl() { AutoSize = true; Appearance.Changed += (s, e) => ApplyAppearance(); }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
        LabelAutoSizeMode autoSizeMode;
        /// <summary>
        /// The Vertical mode turns AutoSize off here, so the label keeps its height and does not
        /// grow to fit wrapped text, unlike DevExpress, where Vertical wraps the text and resizes
        /// the label's height to fit it.
        /// </summary>
        public new LabelAutoSizeMode AutoSizeMode { get => autoSizeMode; set { autoSizeMode = value; AutoSize = value != LabelAutoSizeMode.None && value != LabelAutoSizeMode.Vertical; } }
        public ImageAlignToText ImageAlignToText { get; set; }
        public DefaultBoolean AllowHtmlTextInToolTip { get; set; }
        /// <summary>
        /// LineLocation, LineOrientation, LineColor and LineVisible are only stored in this stub,
        /// so no line is ever drawn beside the text, unlike DevExpress, whose LabelControl draws a
        /// line when LineVisible is set.
        /// </summary>
        public LineLocation LineLocation { get; set; }
        public LabelLineOrientation LineOrientation { get; set; }
        public ToolTipIconType ToolTipIconType { get; set; }
        public Color LineColor { get; set; }
        public bool LineVisible { get; set; }
        public new BorderStyles BorderStyle { get; set; }
        public string ToolTip { get; set; }
        public SuperToolTip SuperTip { get; set; }

        protected override void OnCreateControl() { base.OnCreateControl(); ApplyAppearance(); }

        void ApplyAppearance()
        {
            Appearance.ApplyTo(this);
            if (Appearance.Image != null) Image = Appearance.Image;
            var h = Appearance.TextOptions.HAlignment;
            TextAlign = h == HorzAlignment.Center ? ContentAlignment.MiddleCenter : h == HorzAlignment.Far ? ContentAlignment.MiddleRight : ContentAlignment.MiddleLeft;
        }
    }

    public class SimpleButton : Button
    {
        public SimpleButton() { Appearance.Changed += (s, e) => Appearance.ApplyTo(this); }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
        ImageLocation imageLocation;
        public ImageLocation ImageLocation { get => imageLocation; set { imageLocation = value; ApplyImageLocation(); } }
        public ImageAlignToText ImageToTextAlignment { get; set; }
        public BorderStyles ButtonStyle { get; set; }
        public DefaultBoolean AllowHtmlTextInToolTip { get; set; }
        public ToolTipIconType ToolTipIconType { get; set; }
        /// <summary>
        /// ToolTip, ToolTipTitle and SuperTip are only stored in this stub, so hovering the button
        /// shows nothing, unlike DevExpress, which shows these tips through its tool tip
        /// controller.
        /// </summary>
        public string ToolTip { get; set; }
        public string ToolTipTitle { get; set; }
        public SuperToolTip SuperTip { get; set; }
        public object StyleController { get; set; }
        public bool AllowFocus { get => TabStop; set => TabStop = value; }

        /// <summary>Mono's Button draws no caption whose line is taller than the room inside its border (8 px less than its
        /// height): such a caption is drawn here, so captions show at the designers' sizes.</summary>
        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            if (string.IsNullOrEmpty(Text) || TextRenderer.MeasureText(Text, Font).Height <= ClientSize.Height - 8) return;
            TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, Enabled ? ForeColor : SystemColors.GrayText,
                TextFormatFlags.HorizontalCenter | TextFormatFlags.VerticalCenter | TextFormatFlags.SingleLine | TextFormatFlags.NoPadding);
        }

        void ApplyImageLocation()
        {
            switch (imageLocation)
            {
                case ImageLocation.MiddleLeft: ImageAlign = ContentAlignment.MiddleLeft; TextImageRelation = TextImageRelation.ImageBeforeText; break;
                case ImageLocation.MiddleRight: ImageAlign = ContentAlignment.MiddleRight; TextImageRelation = TextImageRelation.TextBeforeImage; break;
                case ImageLocation.TopCenter: case ImageLocation.MiddleTop: ImageAlign = ContentAlignment.TopCenter; TextImageRelation = TextImageRelation.ImageAboveText; break;
                case ImageLocation.BottomCenter: ImageAlign = ContentAlignment.BottomCenter; TextImageRelation = TextImageRelation.TextAboveImage; break;
                default: ImageAlign = ContentAlignment.MiddleCenter; TextImageRelation = TextImageRelation.ImageBeforeText; break;
            }
        }
    }

    /// <summary>A push button that stays down; buttons sharing a GroupIndex work like radio buttons.</summary>
    public class CheckButton : CheckBox
    {
        public CheckButton() { base.Appearance = System.Windows.Forms.Appearance.Button; TextAlign = ContentAlignment.MiddleCenter; }
        public new AppearanceObject Appearance { get; } = new AppearanceObject();
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
        public int GroupIndex { get; set; } = -1;
        protected override void OnCheckedChanged(EventArgs e)
        {
            if (Checked && GroupIndex >= 0 && Parent != null)
                foreach (Control c in Parent.Controls)
                    if (c != this && c is CheckButton b && b.GroupIndex == GroupIndex) b.Checked = false;
            base.OnCheckedChanged(e);
        }
        protected override void OnClick(EventArgs e)
        {
            // a grouped button that is down stays down when clicked: one of its group is always down
            AutoCheck = !(Checked && GroupIndex >= 0);
            base.OnClick(e);
        }
    }

    public class PanelControl : Panel, ISupportInitialize
    {
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }
        public PanelControl() { Appearance.Changed += (s, e) => Appearance.ApplyTo(this); base.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle; }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
        BorderStyles borderStyle;
        public new BorderStyles BorderStyle
        {
            get => borderStyle;
            set { borderStyle = value; base.BorderStyle = value == BorderStyles.NoBorder ? System.Windows.Forms.BorderStyle.None : System.Windows.Forms.BorderStyle.FixedSingle; }
        }
        public ContentAlignment ContentImageAlignment { get; set; }
    }

    /// <summary>A panel with a frame and a caption bar on top (children keep the places the designer gave them).</summary>
    public class GroupControl : Panel, ISupportInitialize
    {
        const int CaptionHeight = 21;
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }
        bool showCaption = true;
        BorderStyles borderStyle;

        public GroupControl()
        {
            SetStyle(ControlStyles.ResizeRedraw | ControlStyles.OptimizedDoubleBuffer | ControlStyles.AllPaintingInWmPaint, true);
            Padding = new Padding(2, CaptionHeight, 2, 2);
            Appearance.Changed += (s, e) => Appearance.ApplyTo(this);
            AppearanceCaption.Changed += (s, e) => Invalidate();
        }

        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public AppearanceObject AppearanceCaption { get; } = new AppearanceObject();
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
        public bool ShowCaption { get => showCaption; set { showCaption = value; Padding = new Padding(2, value ? CaptionHeight : 2, 2, 2); Invalidate(); } }
        public override string Text { get => base.Text; set { base.Text = value; Invalidate(); } }
        public new BorderStyles BorderStyle { get => borderStyle; set { borderStyle = value; Invalidate(); } }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            var r = ClientRectangle;
            if (borderStyle != BorderStyles.NoBorder) ControlPaint.DrawBorder(e.Graphics, r, SystemColors.ControlDark, ButtonBorderStyle.Solid);
            if (!showCaption) return;
            var cap = new Rectangle(r.X + 1, r.Y + 1, r.Width - 2, CaptionHeight - 2);
            var back = AppearanceCaption.BackColor.IsEmpty ? SystemColors.ControlLight : AppearanceCaption.BackColor;
            using (var b = new SolidBrush(back)) e.Graphics.FillRectangle(b, cap);
            var font = AppearanceCaption.Options.UseFont && AppearanceCaption.Font != null ? AppearanceCaption.Font : Font;
            var fore = AppearanceCaption.ForeColor.IsEmpty ? ForeColor : AppearanceCaption.ForeColor;
            TextRenderer.DrawText(e.Graphics, Text, font, new Rectangle(cap.X + 4, cap.Y, cap.Width - 8, cap.Height), fore,
                TextFormatFlags.VerticalCenter | TextFormatFlags.Left | TextFormatFlags.EndEllipsis);
        }
        /// <summary>
        /// CaptionLocation and CaptionImageLocation are only stored in this stub, so the caption is
        /// always painted as a bar across the top, unlike DevExpress's GroupControl, which can put
        /// its caption on any side.
        /// </summary>
        public Locations CaptionLocation { get; set; }
        public GroupElementLocation CaptionImageLocation { get; set; }
        public ContentAlignment ContentImageAlignment { get; set; }
    }

    /// <summary>Holds the control a PopupContainerEdit drops down; hidden until then.</summary>
    /// <summary>The content of a PopupContainerEdit's drop-down: hidden on its form until the editor shows it.</summary>
    public class PopupContainerControl : Panel, ISupportInitialize
    {
        public PopupContainerControl() { Visible = false; }
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
        public new BorderStyles BorderStyle { get; set; }
        public ContentAlignment ContentImageAlignment { get; set; }
    }

    /// <summary>Two panels with a splitter; Horizontal puts them side by side.</summary>
    public class SplitContainerControl : SplitContainer, ISupportInitialize
    {
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }
        int position = -1;
        public SplitContainerControl()
        {
            Orientation = Orientation.Vertical;
            base.Panel1.Controls.Add(Panel1);
            base.Panel2.Controls.Add(Panel2);
        }
        /// <summary>The panels callers fill: each fills its side of the split.</summary>
        public new SplitGroupPanel Panel1 { get; } = new SplitGroupPanel();
        public new SplitGroupPanel Panel2 { get; } = new SplitGroupPanel();
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public bool Horizontal { get => Orientation == Orientation.Vertical; set { Orientation = value ? Orientation.Vertical : Orientation.Horizontal; ApplyPosition(); } }
        public int SplitterPosition { get => position >= 0 ? position : SplitterDistance; set { position = value; ApplyPosition(); } }
        SplitFixedPanel fixedPanel;
        public new SplitFixedPanel FixedPanel
        {
            get => fixedPanel;
            set { fixedPanel = value; base.FixedPanel = value == SplitFixedPanel.Panel1 ? System.Windows.Forms.FixedPanel.Panel1 : value == SplitFixedPanel.Panel2 ? System.Windows.Forms.FixedPanel.Panel2 : System.Windows.Forms.FixedPanel.None; }
        }
        SplitPanelVisibility visibility = SplitPanelVisibility.Both;
        public SplitPanelVisibility PanelVisibility
        {
            get => visibility;
            set { visibility = value; Panel2Collapsed = value == SplitPanelVisibility.Panel1; Panel1Collapsed = value == SplitPanelVisibility.Panel2; }
        }
        /// <summary>Collapsed collapses only the panel named here (none by default).</summary>
        public SplitCollapsePanel CollapsePanel { get => collapsePanel; set { collapsePanel = value; Collapsed = collapsed; } }
        SplitCollapsePanel collapsePanel;
        bool collapsed;
        public bool Collapsed
        {
            get => collapsed;
            set
            {
                collapsed = value;
                if (visibility != SplitPanelVisibility.Both) return;
                Panel1Collapsed = value && collapsePanel == SplitCollapsePanel.Panel1;
                Panel2Collapsed = value && collapsePanel == SplitCollapsePanel.Panel2;
            }
        }

        void ApplyPosition()
        {
            if (position < 0) return;
            int total = Orientation == Orientation.Vertical ? Width : Height;
            int p = fixedPanel == SplitFixedPanel.Panel2 ? total - position - SplitterWidth : position;
            try { if (p > Panel1MinSize && p < total - Panel2MinSize) SplitterDistance = p; } catch (Exception) { }
        }

        protected override void OnSizeChanged(EventArgs e) { base.OnSizeChanged(e); ApplyPosition(); }
    }

    /// <summary>One side of a SplitContainerControl: a group without a caption unless ShowCaption is set.</summary>
    public class SplitGroupPanel : GroupControl
    {
        public SplitGroupPanel() { Dock = DockStyle.Fill; ShowCaption = false; }
    }

    /// <summary>Shared appearance of editors: kept, and ignored.</summary>
    public class StyleController : Component, ISupportInitialize
    {
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }
        public StyleController() { }
        public StyleController(IContainer container) { container?.Add(this); }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public AppearanceObject AppearanceFocused { get; } = new AppearanceObject();
        public AppearanceObject AppearanceDisabled { get; } = new AppearanceObject();
        public AppearanceObject AppearanceReadOnly { get; } = new AppearanceObject();
        public AppearanceObject AppearanceDropDown { get; } = new AppearanceObject();
        public AppearanceObject AppearanceDropDownHeader { get; } = new AppearanceObject();
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
        public BorderStyles BorderStyle { get; set; }
        public BorderStyles ButtonsStyle { get; set; }
        public PopupBorderStyles PopupBorderStyle { get; set; }
    }

    /// <summary>Base of a grid's style format condition: a comparison and the appearance of matching rows.</summary>
    public class StyleFormatConditionBase
    {
        public StyleFormatConditionBase() { }
        public StyleFormatConditionBase(FormatCondition condition, object value1) { Condition = condition; Value1 = value1; }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public FormatCondition Condition { get; set; }
        public object Value1 { get; set; }
        public object Value2 { get; set; }
        public string Expression { get; set; } = "";
        public bool Enabled { get; set; } = true;
        public object Tag { get; set; }

        /// <summary>True when value meets Condition against Value1/Value2 (Expression conditions are not evaluated).</summary>
        public bool CheckValue(object value)
        {
            int Cmp(object a, object b)
            {
                if (a == null || a is DBNull) return b == null || b is DBNull ? 0 : -1;
                if (b == null || b is DBNull) return 1;
                try { return Convert.ToDecimal(a).CompareTo(Convert.ToDecimal(b)); }
                catch (Exception) { return string.Compare(Convert.ToString(a), Convert.ToString(b), StringComparison.CurrentCulture); }
            }
            switch (Condition)
            {
                case FormatCondition.Equal: return Cmp(value, Value1) == 0;
                case FormatCondition.NotEqual: return Cmp(value, Value1) != 0;
                case FormatCondition.Less: return Cmp(value, Value1) < 0;
                case FormatCondition.LessOrEqual: return Cmp(value, Value1) <= 0;
                case FormatCondition.Greater: return Cmp(value, Value1) > 0;
                case FormatCondition.GreaterOrEqual: return Cmp(value, Value1) >= 0;
                case FormatCondition.Between: return Cmp(value, Value1) >= 0 && Cmp(value, Value2) <= 0;
                case FormatCondition.NotBetween: return Cmp(value, Value1) < 0 || Cmp(value, Value2) > 0;
                default: return false;
            }
        }
    }

    public abstract class FormatConditionRuleBase
    {
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public string PredefinedName { get; set; } = "";
    }

    public class FormatConditionRuleValue : FormatConditionRuleBase
    {
        public FormatCondition Condition { get; set; }
        public object Value1 { get; set; }
        public object Value2 { get; set; }
        public string Expression { get; set; } = "";

        /// <summary>True when value meets Condition.</summary>
        public bool IsFit(object value) => new StyleFormatConditionBase(Condition, Value1) { Value2 = Value2 }.CheckValue(value);
    }

    public class FormatConditionRuleExpression : FormatConditionRuleBase
    {
        public string Expression { get; set; } = "";
    }
}

namespace DevExpress.XtraEditors.Container
{
    /// <summary>A control that edits its data through in-place editors (the grid): a bar item's click ends its edit first.</summary>
    public class EditorContainer : UserControl
    {
        /// <summary>Closes the open in-place editor and posts the row being edited.</summary>
        protected virtual void PostEdit() { }
        internal void PostEditBeforeClick() => PostEdit();

        /// <summary>Grows with its form's scaling, as in Windows. Mono moves it and then sizes it by the factor of the
        /// container control it lies in, which is none inside a split container: it kept its size, and its anchors then
        /// stretched it by what its neighbours should have grown.</summary>
        protected override void ScaleControl(SizeF factor, BoundsSpecified specified)
        {
            var c = Parent;
            while (c != null && !(c is ContainerControl)) c = c.Parent;
            if (specified == BoundsSpecified.Location && c is ContainerControl cc && cc.AutoScaleDimensions.IsEmpty) specified |= BoundsSpecified.Size;
            base.ScaleControl(factor, specified);
        }
    }
}
