// Stand-in for the DevExpress report controls (DevExpress.XtraReports.UI): a control holds its text,
// bindings, summary and children; the renderer (ReportRenderer) turns them into lines of text.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Printing;
using System.Linq;
using DevExpress.XtraPrinting;

namespace DevExpress.XtraReports.UI
{
    public enum SummaryFunc { Avg, Count, Custom, DAvg, DCount, DStdDev, DStdDevP, DSum, DVar, DVarP, Max, Median, Min, Percentage, RecordNumber, Sum, StdDev, StdDevP, Var, VarP, RunningSum }
    public enum SummaryRunning { None, Group, Page, Report }
    public enum XRColumnSortOrder { None, Ascending, Descending }
    public enum PageBreak { None, BeforeBand, AfterBand, BeforeBandExceptFirstEntry, AfterBandExceptLastEntry }
    public enum GroupUnion { None, WholePage, WithFirstDetail }
    public enum GroupFooterUnion { None, WithLastDetail }
    public enum LineDirection { Horizontal, Vertical, Slant, BackSlant }
    [Flags] public enum VerticalAnchorStyles { None = 0, Top = 1, Bottom = 2, Both = 3 }
    [Flags] public enum HorizontalAnchorStyles { None = 0, Left = 1, Right = 2, Both = 3 }
    public enum PrintOnPages { AllPages, NotWithReportHeader, NotWithReportFooter, NotWithReportHeaderAndReportFooter }
    public enum ReportUnit { HundredthsOfAnInch, TenthsOfAMillimeter, Pixels }
    public enum ImageSizeMode { Normal, StretchImage, AutoSize, ZoomImage, CenterImage, Squeeze, Cover }

    /// <summary>Which style values a control keeps as its own rather than taking from its parent.</summary>
    public class StylePriority
    {
        public bool UseBackColor { get; set; } = true;
        public bool UseBorderColor { get; set; } = true;
        public bool UseBorders { get; set; } = true;
        public bool UseBorderWidth { get; set; } = true;
        public bool UseBorderDashStyle { get; set; } = true;
        public bool UseFont { get; set; } = true;
        public bool UseForeColor { get; set; } = true;
        public bool UsePadding { get; set; } = true;
        public bool UseTextAlignment { get; set; } = true;
    }

    /// <summary>Binds a property of a control (in practice "Text") to a data field or a parameter.</summary>
    public class XRBinding
    {
        public XRBinding(string propertyName, object dataSource, string dataMember) : this(propertyName, dataSource, dataMember, "") { }
        public XRBinding(string propertyName, object dataSource, string dataMember, string formatString)
        { PropertyName = propertyName; DataSource = dataSource; DataMember = dataMember ?? ""; FormatString = formatString ?? ""; }
        public XRBinding(Parameters.Parameter parameter, string propertyName, string formatString) : this(propertyName, parameter, "", formatString) { }
        public string PropertyName { get; set; }
        public object DataSource { get; set; }
        public string DataMember { get; set; }
        public string FormatString { get; set; }
    }

    public class XRBindingCollection : CollectionBase
    {
        public XRBinding this[int index] { get { return (XRBinding)List[index]; } }
        public XRBinding this[string propertyName] { get { return List.Cast<XRBinding>().FirstOrDefault(b => b.PropertyName == propertyName); } }
        public int Add(XRBinding binding) { var old = this[binding.PropertyName]; if (old != null) List.Remove(old); return List.Add(binding); }
        public XRBinding Add(string propertyName, object dataSource, string dataMember) { return Add(propertyName, dataSource, dataMember, ""); }
        public XRBinding Add(string propertyName, object dataSource, string dataMember, string formatString)
        { var b = new XRBinding(propertyName, dataSource, dataMember, formatString); Add(b); return b; }
        public void AddRange(XRBinding[] bindings) { foreach (var b in bindings) Add(b); }
    }

    /// <summary>Sets a property from an expression when the control prints: "[Field]", "[Parameters.Name]",
    /// a quoted string, or several of these joined with "+".</summary>
    public class ExpressionBinding
    {
        public ExpressionBinding(string propertyName, string expression) : this("BeforePrint", propertyName, expression) { }
        public ExpressionBinding(string eventName, string propertyName, string expression)
        { EventName = eventName; PropertyName = propertyName; Expression = expression; }
        public string EventName { get; set; }
        public string PropertyName { get; set; }
        public string Expression { get; set; }
    }

    public class ExpressionBindingCollection : List<ExpressionBinding>
    {
        public void AddRange(ExpressionBinding[] bindings) { base.AddRange(bindings); }
    }

    /// <summary>Totals the bound field of its control over the rows of a group, the page or the report.</summary>
    public class XRSummary
    {
        public XRSummary() { }
        public XRSummary(SummaryRunning running, SummaryFunc func, string formatString) { Running = running; Func = func; FormatString = formatString; }
        public SummaryFunc Func { get; set; } = SummaryFunc.Sum;
        public SummaryRunning Running { get; set; }
        public bool IgnoreNullValues { get; set; }
        public string FormatString { get; set; } = "";
        internal object Result { get; set; }
        /// <summary>The total of the scope the control is printing in (0 before any row).</summary>
        public object GetResult() { return Result ?? 0m; }
    }

    /// <summary>
    /// The renderer in this stub never checks Condition and never applies Formatting, so a rule
    /// changes nothing in the output; DevExpress applies a rule's Formatting to each control that
    /// lists the rule, wherever its Condition holds for the current row.
    /// </summary>
    public class FormattingRule : Component
    {
        public string Name { get; set; }
        public string Condition { get; set; } = "";
        public object DataSource { get; set; }
        public string DataMember { get; set; }
        public Formatting Formatting { get; } = new Formatting();
    }

    public class Formatting
    {
        public DevExpress.Utils.DefaultBoolean Visible { get; set; } = DevExpress.Utils.DefaultBoolean.Default;
        public Color ForeColor { get; set; }
        public Color BackColor { get; set; }
        public Font Font { get; set; }
    }

    public class XRControlCollection : CollectionBase
    {
        readonly XRControl owner;
        public XRControlCollection(XRControl owner) { this.owner = owner; }
        public XRControl this[int index] { get { return (XRControl)List[index]; } }
        public XRControl this[string name] { get { return List.Cast<XRControl>().FirstOrDefault(c => c.Name == name); } }
        public int Add(XRControl control) { return List.Add(control); }
        public void AddRange(XRControl[] controls) { foreach (var c in controls) Add(c); }
        public void Remove(XRControl control) { List.Remove(control); }
        public bool Contains(XRControl control) { return List.Contains(control); }
        protected override void OnInsertComplete(int index, object value) { ((XRControl)value).Parent = owner; }
        internal IEnumerable<XRControl> Items { get { return List.Cast<XRControl>(); } }
    }

    public class XRControl : Component
    {
        public XRControl() { Controls = new XRControlCollection(this); }

        public string Name { get; set; }
        public virtual string Text { get; set; } = "";
        public object Tag { get; set; }
        public bool Visible { get; set; } = true;
        public float Dpi { get; set; } = 100f;
        DevExpress.Utils.PointFloat location;
        public DevExpress.Utils.PointFloat LocationFloat
        {
            get { return location; }
            set { location = value; object boxed = value; if (boxed != null) { Left = value.X; Top = value.Y; } }
        }
        public SizeF SizeF { get; set; }
        public float WidthF { get { return SizeF.Width; } set { SizeF = new SizeF(value, SizeF.Height); } }
        public virtual float HeightF { get { return SizeF.Height; } set { SizeF = new SizeF(SizeF.Width, value); } }
        public Font Font { get; set; }
        public Color ForeColor { get; set; } = Color.Black;
        public Color BackColor { get; set; } = Color.Transparent;
        public Color BorderColor { get; set; } = Color.Black;
        public float BorderWidth { get; set; } = 1f;
        public BorderSide Borders { get; set; }
        public System.Drawing.Drawing2D.DashStyle BorderDashStyle { get; set; }
        public PaddingInfo Padding { get; set; }
        public TextAlignment TextAlignment { get; set; }
        public bool CanGrow { get; set; } = true;
        public bool CanShrink { get; set; }
        public bool WordWrap { get; set; } = true;
        public bool KeepTogether { get; set; }
        public VerticalAnchorStyles AnchorVertical { get; set; }
        public HorizontalAnchorStyles AnchorHorizontal { get; set; }
        public string StyleName { get; set; }
        public StylePriority StylePriority { get; } = new StylePriority();
        public XRBindingCollection DataBindings { get; } = new XRBindingCollection();
        public ExpressionBindingCollection ExpressionBindings { get; } = new ExpressionBindingCollection();
        public List<FormattingRule> FormattingRules { get; } = new List<FormattingRule>();
        public XRControlCollection Controls { get; }
        public XRControl Parent { get; internal set; }
        public XtraReport RootReport { get { var c = this; while (c.Parent != null) c = c.Parent; return c as XtraReport; } }
        public XtraReport Report { get { var c = Parent; while (c != null && !(c is XtraReport)) c = c.Parent; return this as XtraReport ?? c as XtraReport; } }

        public event PrintEventHandler BeforePrint;
        public event EventHandler AfterPrint;
        protected internal virtual void OnBeforePrint(PrintEventArgs e) { BeforePrint?.Invoke(this, e); }
        protected internal virtual void OnAfterPrint(EventArgs e) { AfterPrint?.Invoke(this, e); }

        internal float Top { get; private set; }
        internal float Left { get; private set; }
        public override string ToString() { return Name ?? GetType().Name; }
    }

    public class XRLabel : XRControl
    {
        /// <summary>
        /// This stub's XRLabel has no SummaryReset, SummaryRowChanged or SummaryGetResult events,
        /// which DevExpress raises to compute a Custom summary; here a Custom summary prints the
        /// label's design text instead.
        /// </summary>
        public XRSummary Summary { get; set; } = new XRSummary();
        public bool Multiline { get; set; }
        public bool AutoWidth { get; set; }
        public string TextFormatString { get; set; } = "";
        public string NullValueText { get; set; } = "";
        public float Angle { get; set; }
    }

    public class XRTableCell : XRLabel
    {
        public double Weight { get; set; } = 1;
        public int RowSpan { get; set; } = 1;
    }

    public class XRTableCellCollection : CollectionBase
    {
        readonly XRTableRow row;
        internal XRTableCellCollection(XRTableRow row) { this.row = row; }
        public XRTableCell this[int index] { get { return (XRTableCell)List[index]; } }
        public int Add(XRTableCell cell) { return List.Add(cell); }
        public void AddRange(XRTableCell[] cells) { foreach (var c in cells) Add(c); }
        protected override void OnInsertComplete(int index, object value) { ((XRTableCell)value).Parent = row; }
        internal IEnumerable<XRTableCell> Items { get { return List.Cast<XRTableCell>(); } }
    }

    public class XRTableRow : XRControl
    {
        public XRTableRow() { Cells = new XRTableCellCollection(this); }
        public XRTableCellCollection Cells { get; }
        public double Weight { get; set; } = 1;
    }

    public class XRTableRowCollection : CollectionBase
    {
        readonly XRTable table;
        internal XRTableRowCollection(XRTable table) { this.table = table; }
        public XRTableRow this[int index] { get { return (XRTableRow)List[index]; } }
        public int Add(XRTableRow row) { return List.Add(row); }
        public void AddRange(XRTableRow[] rows) { foreach (var r in rows) Add(r); }
        protected override void OnInsertComplete(int index, object value) { ((XRTableRow)value).Parent = table; }
        internal IEnumerable<XRTableRow> Items { get { return List.Cast<XRTableRow>(); } }
    }

    public class XRTable : XRControl, ISupportInitialize
    {
        public XRTable() { Rows = new XRTableRowCollection(this); }
        public XRTableRowCollection Rows { get; }
        public void BeginInit() { }
        public void EndInit() { }
        public void BeginInitInternal() { }
        public void EndInitInternal() { }
    }

    public class XRPageInfo : XRLabel
    {
        public PageInfo PageInfo { get; set; } = PageInfo.NumberOfTotal;
        public string Format { get; set; } = "";
        public int StartPageNumber { get; set; } = 1;
    }

    public class XRLine : XRControl
    {
        public LineDirection LineDirection { get; set; }
        public float LineWidth { get; set; } = 1;
        public System.Drawing.Drawing2D.DashStyle LineStyle { get; set; }
    }

    public class XRPictureBox : XRControl
    {
        public Image Image { get; set; }
        public string ImageUrl { get; set; }
        public ImageSizeMode Sizing { get; set; }
    }

    /// <summary>A barcode prints as its text.</summary>
    public class XRBarCode : XRControl
    {
        public bool ShowText { get; set; } = true;
        public bool AutoModule { get; set; }
        public float Module { get; set; } = 2f;
        public object Symbology { get; set; }
    }

    /// <summary>Rich text prints as its plain text (no window is needed to read it).</summary>
    public class XRRichText : XRControl
    {
        string rtf;
        public string Rtf { get { return rtf; } set { rtf = value; Text = PlainText(value); } }
        string html;
        /// <summary>HTML (a binding's "Html" sets it): its text, a line per br, p or div, without the tags.</summary>
        public string Html { get { return html; } set { html = value; Text = System.Net.WebUtility.HtmlDecode(System.Text.RegularExpressions.Regex.Replace(
            System.Text.RegularExpressions.Regex.Replace(value ?? "", @"<br\s*/?>|</(p|div)>", Environment.NewLine, System.Text.RegularExpressions.RegexOptions.IgnoreCase), "<[^>]*>", "")).TrimEnd(); } }

        static string PlainText(string rtf)
        {
            var sb = new System.Text.StringBuilder();
            var skip = new Stack<bool>();
            bool skipping = false;
            var m = System.Text.RegularExpressions.Regex.Matches(rtf ?? "", @"\\'([0-9a-fA-F]{2})|\\([a-z]+)(-?\d+)? ?|\\([^a-z])|([{}])|\r?\n|([^\\{}\r\n]+)");
            for (int i = 0; i < m.Count; i++)
            {
                var g = m[i].Groups;
                if (g[5].Success) { if (g[5].Value == "{") skip.Push(skipping); else if (skip.Count > 0) skipping = skip.Pop(); continue; }
                if (g[4].Success && g[4].Value == "*") { skipping = true; continue; }
                if (g[2].Success && (g[2].Value == "fonttbl" || g[2].Value == "colortbl" || g[2].Value == "stylesheet" || g[2].Value == "info")) { skipping = true; continue; }
                if (skipping) continue;
                if (g[1].Success) sb.Append((char)Convert.ToInt32(g[1].Value, 16));
                else if (g[2].Success && (g[2].Value == "par" || g[2].Value == "line")) sb.Append(Environment.NewLine);
                else if (g[2].Success && g[2].Value == "tab") sb.Append('\t');
                else if (g[4].Success && g[4].Value != "\r" && g[4].Value != "\n") sb.Append(g[4].Value);
                else if (g[6].Success) sb.Append(g[6].Value);
            }
            return sb.ToString().TrimEnd();
        }
    }

    /// <summary>Prints another report in place.</summary>
    public class XRSubreport : XRControl
    {
        public XtraReport ReportSource { get; set; }
        /// <summary>
        /// The renderer prints only ReportSource, so a subreport set by ReportSourceUrl alone
        /// prints nothing here, whereas DevExpress loads the report from that file.
        /// </summary>
        public string ReportSourceUrl { get; set; }
    }
}
