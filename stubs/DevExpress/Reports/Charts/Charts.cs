// Stand-in for DevExpress.XtraCharts: a chart control holds its series and points (given in code or
// taken from its DataSource by argument/value/series data members) and draws them plainly: bars, lines
// or a pie, with a legend.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Globalization;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Utils;

namespace DevExpress.XtraCharts.Printing
{
    /// <summary>
    /// Chart data is collected in ActualSeries. Series that already hold points are kept as they
    /// are. Series with an argument member and no points, and the SeriesTemplate, are filled from
    /// DataSource rows; when SeriesDataMember is set, the template rows are split into one series
    /// per group. OnPaint stacks the titles at the top, draws the series, then draws a legend.
    /// Adding points or series invalidates the owning control so it repaints. The text exports read
    /// the same ActualSeries list.
    /// </summary>
    public enum PrintSizeMode { None, Stretch, Zoom }
}

namespace DevExpress.XtraCharts
{
    public enum ViewType { Bar, StackedBar, Point, Line, Spline, Area, Pie, Doughnut }
    public enum NumericFormat { General, Number, Percent, Currency, Scientific, FixedPoint }
    public enum PointView { Argument, Values, ArgumentAndValues, SeriesName, Undefined }
    public enum ScaleType { Auto, Qualitative, Numerical, DateTime }
    public enum ResolveOverlappingMode { Default, None, HideOverlapped, JustifyAroundPoint, JustifyAllAroundPoint }
    public enum PieExplodeMode { None, All, MinValue, MaxValue, UseFilters, UsePoints }
    public enum SeriesPointKey { Argument, Value_1, Value_2, Value_3, Value_4 }
    public enum DataFilterCondition { Equal, NotEqual, GreaterThan, GreaterThanOrEqual, LessThan, LessThanOrEqual }
    public enum LegendDirection { TopToBottom, BottomToTop, LeftToRight, RightToLeft }
    public enum LegendAlignmentHorizontal { Left, LeftOutside, Center, Right, RightOutside }
    public enum LegendAlignmentVertical { Top, TopOutside, Center, Bottom, BottomOutside }

    public class SeriesPoint
    {
        public SeriesPoint(object argument, params double[] values) { Argument = Convert.ToString(argument, CultureInfo.CurrentCulture); Values = values; }
        public SeriesPoint(object argument, params object[] values)
        {
            Argument = Convert.ToString(argument, CultureInfo.CurrentCulture);
            Values = values.Select(v => v == null || v == DBNull.Value ? 0d : Convert.ToDouble(v, CultureInfo.CurrentCulture)).ToArray();
        }
        public string Argument { get; set; }
        public double[] Values { get; set; }
        public double Value { get { return Values.Length > 0 ? Values[0] : 0; } }
    }

    public class SeriesPointCollection : List<SeriesPoint>
    {
        internal Control Owner;
        public new void Add(SeriesPoint point) { base.Add(point); Owner?.Invalidate(); }
        public void AddRange(SeriesPoint[] points) { base.AddRange(points); Owner?.Invalidate(); }
    }

    public class SeriesPointFilter
    {
        public SeriesPointFilter() { }
        public SeriesPointFilter(SeriesPointKey key, DataFilterCondition condition, object value) { Key = key; Condition = condition; Value = value; }
        public SeriesPointKey Key { get; set; }
        public DataFilterCondition Condition { get; set; }
        public object Value { get; set; }

        public bool Matches(SeriesPoint p)
        {
            int c;
            if (Key == SeriesPointKey.Argument) c = string.Compare(p.Argument, Convert.ToString(Value, CultureInfo.CurrentCulture), StringComparison.CurrentCulture);
            else
            {
                int i = (int)Key - 1;
                c = (i < p.Values.Length ? p.Values[i] : 0).CompareTo(Convert.ToDouble(Value, CultureInfo.CurrentCulture));
            }
            switch (Condition)
            {
                case DataFilterCondition.Equal: return c == 0;
                case DataFilterCondition.NotEqual: return c != 0;
                case DataFilterCondition.GreaterThan: return c > 0;
                case DataFilterCondition.GreaterThanOrEqual: return c >= 0;
                case DataFilterCondition.LessThan: return c < 0;
                default: return c <= 0;
            }
        }
    }

    public class NumericOptions
    {
        public NumericFormat Format { get; set; }
        public int Precision { get; set; } = 2;
        public string Apply(double v)
        {
            switch (Format)
            {
                case NumericFormat.Number: return v.ToString("N" + Precision, CultureInfo.CurrentCulture);
                case NumericFormat.Percent: return v.ToString("P" + Precision, CultureInfo.CurrentCulture);
                case NumericFormat.Currency: return v.ToString("C" + Precision, CultureInfo.CurrentCulture);
                case NumericFormat.FixedPoint: return v.ToString("F" + Precision, CultureInfo.CurrentCulture);
                // Scientific also lands here and prints general notation, whereas the library
                // writes it in exponent form.
                default: return v.ToString(CultureInfo.CurrentCulture);
            }
        }
    }

    public class PointOptions
    {
        public PointView PointView { get; set; } = PointView.Values;
        public NumericOptions ValueNumericOptions { get; } = new NumericOptions();
        public NumericOptions ArgumentNumericOptions { get; } = new NumericOptions();
    }

    public class TitleBase { public string Text { get; set; } = ""; public DefaultBoolean Visibility { get; set; } = DefaultBoolean.Default; public Font Font { get; set; } }
    public class ChartTitle : TitleBase { }
    public class SeriesTitle : TitleBase { }
    public class AxisTitle : TitleBase { }

    public class BorderOptions { public DefaultBoolean Visibility { get; set; } = DefaultBoolean.Default; public Color Color { get; set; } }

    public class SeriesLabelBase : ISupportInitialize
    {
        public bool LineVisible { get; set; }
        public DefaultBoolean LineVisibility { get; set; } = DefaultBoolean.Default;
        public ResolveOverlappingMode ResolveOverlappingMode { get; set; }
        /// <summary>"{V:N2}", "{A}: {VP:P0}" ...</summary>
        public string TextPattern { get; set; } = "";
        public Color BackColor { get; set; }
        public Color TextColor { get; set; }
        public BorderOptions Border { get; } = new BorderOptions();
        public void BeginInit() { }
        public void EndInit() { }

        internal string Text(SeriesPoint p, string seriesName, double total, PointOptions options)
        {
            if (string.IsNullOrEmpty(TextPattern))
            {
                // a pie's point (total given) shows its share of the whole as the percent, as its ValueAsPercent does
                double value = options.ValueNumericOptions.Format == NumericFormat.Percent && total > 0 ? p.Value / total : p.Value;
                var v = options.ValueNumericOptions.Format == NumericFormat.General ? p.Value.ToString("#,0.##", CultureInfo.CurrentCulture) : options.ValueNumericOptions.Apply(value);
                return options.PointView == PointView.ArgumentAndValues ? p.Argument + ": " + v : options.PointView == PointView.Argument ? p.Argument : v;
            }
            return System.Text.RegularExpressions.Regex.Replace(TextPattern, @"\{(A|V|VP|S)(?::([^}]*))?\}", m =>
            {
                var f = m.Groups[2].Success ? m.Groups[2].Value : null;
                switch (m.Groups[1].Value)
                {
                    case "A": return p.Argument;
                    case "S": return seriesName;
                    case "VP": return (total == 0 ? 0 : p.Value / total).ToString(f ?? "P0", CultureInfo.CurrentCulture);
                    default: return p.Value.ToString(f ?? "G", CultureInfo.CurrentCulture);
                }
            });
        }
    }

    public class SideBySideBarSeriesLabel : SeriesLabelBase { }
    public class PointSeriesLabel : SeriesLabelBase { }
    public class PieSeriesLabel : SeriesLabelBase { }

    public class AxisLabel { public int Angle { get; set; } public string TextPattern { get; set; } public DefaultBoolean EnableAntialiasing { get; set; } = DefaultBoolean.Default; }
    public class ScrollingRange { public bool SideMarginsEnabled { get; set; } }
    public class AxisRange { public bool SideMarginsEnabled { get; set; } public ScrollingRange ScrollingRange { get; } = new ScrollingRange(); }
    public class WholeRange { public bool AutoSideMargins { get; set; } }

    public class Axis2D
    {
        public AxisLabel Label { get; } = new AxisLabel();
        public AxisTitle Title { get; } = new AxisTitle();
        public AxisRange Range { get; } = new AxisRange();
        public WholeRange WholeRange { get; } = new WholeRange();
        public string VisibleInPanesSerializable { get; set; }
        public bool Reverse { get; set; }
    }
    public class AxisX : Axis2D { }
    public class AxisY : Axis2D { }

    public class Diagram : ISupportInitialize { public void BeginInit() { } public void EndInit() { } }

    public class XYDiagram : Diagram
    {
        public AxisX AxisX { get; } = new AxisX();
        public AxisY AxisY { get; } = new AxisY();
        public bool EnableAxisXScrolling { get; set; }
        public bool EnableAxisXZooming { get; set; }
        public bool EnableAxisYScrolling { get; set; }
        public bool EnableAxisYZooming { get; set; }
        public bool Rotated { get; set; }
    }

    public class SeriesViewBase : ISupportInitialize
    {
        public Color Color { get; set; } = Color.Empty;
        public void BeginInit() { }
        public void EndInit() { }
    }

    public class XYDiagramSeriesViewBase : SeriesViewBase
    {
        public AxisX AxisX { get; set; } = new AxisX();
        public AxisY AxisY { get; set; } = new AxisY();
    }
    public class BarSeriesView : XYDiagramSeriesViewBase { }
    public class SideBySideBarSeriesView : BarSeriesView { }
    public class PointSeriesView : XYDiagramSeriesViewBase { }
    public class LineSeriesView : PointSeriesView { }
    public class SplineSeriesView : LineSeriesView { }

    public class PieSeriesView : SeriesViewBase
    {
        public bool RuntimeExploding { get; set; }
        public PieExplodeMode ExplodeMode { get; set; }
        public int ExplodedDistancePercentage { get; set; } = 10;
        public double HeightToWidthRatio { get; set; } = 1;
        public List<SeriesPointFilter> ExplodedPointsFilters { get; } = new List<SeriesPointFilter>();
        public List<SeriesTitle> Titles { get; } = new List<SeriesTitle>();
    }

    public class Series : Component, ISupportInitialize
    {
        public Series() : this("", ViewType.Bar) { }
        public Series(string name, ViewType viewType)
        {
            Name = name;
            // Doughnut gets the same pie view as Pie, so it is drawn without a hole, and
            // StackedBar and Area fall back to side-by-side bars; the library gives each of these
            // types its own view.
            View = viewType == ViewType.Pie || viewType == ViewType.Doughnut ? new PieSeriesView()
                : viewType == ViewType.Spline ? new SplineSeriesView()
                : viewType == ViewType.Line ? new LineSeriesView()
                : viewType == ViewType.Point ? new PointSeriesView() : (SeriesViewBase)new SideBySideBarSeriesView();
            Label = View is PieSeriesView ? new PieSeriesLabel() : View is BarSeriesView ? new SideBySideBarSeriesLabel() : (SeriesLabelBase)new PointSeriesLabel();
        }
        public string Name { get; set; }
        public SeriesPointCollection Points { get; } = new SeriesPointCollection();
        public SeriesViewBase View { get; set; }
        public SeriesLabelBase Label { get; set; }
        public DefaultBoolean LabelsVisibility { get; set; } = DefaultBoolean.Default;
        public PointOptions PointOptions { get; } = new PointOptions();
        public PointOptions LegendPointOptions { get; } = new PointOptions();
        public string ArgumentDataMember { get; set; } = "";
        public ScaleType ArgumentScaleType { get; set; }
        public ScaleType ValueScaleType { get; set; }
        /// <summary>Value fields, separated by ';'.</summary>
        public string ValueDataMembersSerializable { get; set; } = "";
        public object DataSource { get; set; }
        public bool Visible { get; set; } = true;
        public void BeginInit() { }
        public void EndInit() { }
        public Series Clone(string name) { return new Series(name, ViewType.Bar) { View = View, Label = Label, LabelsVisibility = LabelsVisibility, ArgumentDataMember = ArgumentDataMember, ValueDataMembersSerializable = ValueDataMembersSerializable }; }
    }

    public class SeriesCollection : List<Series>
    {
        internal ChartControl Owner;
        public new void Add(Series s) { s.Points.Owner = Owner; base.Add(s); Owner?.Invalidate(); }
        public void AddRange(Series[] series) { foreach (var s in series) Add(s); }
        public new void Clear() { base.Clear(); Owner?.Invalidate(); }
        public Series this[string name] { get { return this.FirstOrDefault(s => s.Name == name); } }
    }

    public class Legend
    {
        public LegendDirection Direction { get; set; }
        public double MaxHorizontalPercentage { get; set; } = 100;
        public double MaxVerticalPercentage { get; set; } = 100;
        public LegendAlignmentHorizontal AlignmentHorizontal { get; set; } = LegendAlignmentHorizontal.RightOutside;
        public LegendAlignmentVertical AlignmentVertical { get; set; }
        public DefaultBoolean Visibility { get; set; } = DefaultBoolean.Default;
    }

    public class ChartOptionsPrint { public Printing.PrintSizeMode SizeMode { get; set; } }

    public class ChartControl : Control, ISupportInitialize, XtraPrinting.IPrintable
    {
        static readonly Color[] Palette = { Color.SteelBlue, Color.IndianRed, Color.SeaGreen, Color.Goldenrod, Color.MediumPurple, Color.Chocolate, Color.CadetBlue, Color.OliveDrab };

        public ChartControl() { Series = new SeriesCollection { Owner = this }; DoubleBuffered = true; BackColor = Color.White; }
        public SeriesCollection Series { get; }
        public Series[] SeriesSerializable { get { return Series.ToArray(); } set { Series.Clear(); Series.AddRange(value ?? new Series[0]); } }
        public Series SeriesTemplate { get; } = new Series();
        public string SeriesDataMember { get; set; } = "";
        public object DataSource { get; set; }
        public Diagram Diagram { get; set; } = new XYDiagram();
        public Legend Legend { get; } = new Legend();
        public List<ChartTitle> Titles { get; } = new List<ChartTitle>();
        public string AppearanceName { get; set; }
        public string AppearanceNameSerializable { get { return AppearanceName; } set { AppearanceName = value; } }
        public string PaletteName { get; set; }
        public ChartOptionsPrint OptionsPrint { get; } = new ChartOptionsPrint();
        public void BeginInit() { }
        public void EndInit() { Invalidate(); }
        public void RefreshData() { Invalidate(); }

        /// <summary>The series drawn: those given, or those built from the DataSource.</summary>
        public List<Series> ActualSeries()
        {
            var result = new List<Series>();
            var rows = DataSource == null ? null : ListBindingHelper.GetList(DataSource) as IEnumerable;
            foreach (var s in Series)
            {
                if (rows != null && s.Points.Count == 0 && s.ArgumentDataMember.Length > 0) result.Add(Bind(s, s, rows.Cast<object>()));
                else result.Add(s);
            }
            if (rows != null && SeriesTemplate.ArgumentDataMember.Length > 0)
            {
                if (string.IsNullOrEmpty(SeriesDataMember)) result.Add(Bind(SeriesTemplate, SeriesTemplate.Clone(""), rows.Cast<object>()));
                else
                    foreach (var g in rows.Cast<object>().GroupBy(r => Convert.ToString(Field(r, SeriesDataMember), CultureInfo.CurrentCulture)))
                        result.Add(Bind(SeriesTemplate, SeriesTemplate.Clone(g.Key), g));
            }
            return result;
        }

        static Series Bind(Series template, Series target, IEnumerable<object> rows)
        {
            var built = target == template ? template.Clone(template.Name) : target;
            var values = template.ValueDataMembersSerializable.Split(';').Where(v => v.Length > 0).ToArray();
            foreach (var r in rows)
                built.Points.Add(new SeriesPoint(Field(r, template.ArgumentDataMember), values.Select(v => Field(r, v)).ToArray()));
            return built;
        }

        static object Field(object row, string name)
        {
            if (row is System.Data.DataRowView drv) return drv.Row.Table.Columns.Contains(name) ? drv[name] : null;
            return TypeDescriptor.GetProperties(row).Find(name, true)?.GetValue(row);
        }

        public IEnumerable<string[]> GetPrintLines()
        {
            foreach (var t in Titles) yield return new[] { t.Text };
            foreach (var s in ActualSeries())
            {
                yield return new[] { s.Name };
                foreach (var p in s.Points) yield return new[] { p.Argument }.Concat(p.Values.Select(v => v.ToString("#,0.##", CultureInfo.CurrentCulture))).ToArray();
            }
        }

        /// <summary>
        /// Writes the titles, series names and point values as rows of text, whereas the library's
        /// export puts the chart picture into the sheet.
        /// </summary>
        public void ExportToXls(string path)
        {
            var doc = new XtraPrinting.TextDocument();
            doc.Lines.AddRange(GetPrintLines());
            doc.ExportToXls(path);
        }
        public void ExportToXlsx(string path)
        {
            var doc = new XtraPrinting.TextDocument();
            doc.Lines.AddRange(GetPrintLines());
            doc.ExportToXlsx(path);
        }
        public void ExportToImage(string path, System.Drawing.Imaging.ImageFormat format)
        {
            using (var bmp = new Bitmap(Math.Max(1, Width), Math.Max(1, Height))) { DrawToBitmap(bmp, new Rectangle(0, 0, bmp.Width, bmp.Height)); bmp.Save(path, format); }
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            var g = e.Graphics;
            g.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias;
            var series = ActualSeries().Where(s => s.Visible).ToList();
            var area = new RectangleF(40, 10, Math.Max(10, Width - 200), Math.Max(10, Height - 50));
            float y0 = 10;
            foreach (var t in Titles.Where(t => t.Visibility != DefaultBoolean.False))
            {
                g.DrawString(t.Text, Font, Brushes.Black, Width / 2f - g.MeasureString(t.Text, Font).Width / 2, y0);
                y0 += Font.Height + 2;
            }
            area.Y = y0; area.Height = Math.Max(10, Height - y0 - 30);
            if (series.Count == 0) return;
            // When any visible series is a pie, only the first such series is drawn and the others
            // are dropped; PaletteName and AppearanceName are never read, so colours come from the
            // fixed palette.
            var pie = series.FirstOrDefault(s => s.View is PieSeriesView);
            if (pie != null) DrawPie(g, pie, area); else DrawXY(g, series, area);
            // Legend: series names (points for a pie).
            var entries = pie != null ? pie.Points.Select(p => p.Argument).ToList() : series.Select(s => s.Name).ToList();
            if (Legend.Visibility == DefaultBoolean.False) return;
            // The legend is always a column near the right edge, whatever its alignment, direction
            // or maximum percentages say, unlike the library, which places it by those settings.
            for (int i = 0; i < entries.Count; i++)
            {
                float ly = y0 + i * (Font.Height + 2);
                using (var b = new SolidBrush(Palette[i % Palette.Length])) g.FillRectangle(b, Width - 150, ly + 2, 10, 10);
                g.DrawString(entries[i], Font, Brushes.Black, Width - 136, ly);
            }
        }

        void DrawPie(Graphics g, Series s, RectangleF area)
        {
            var total = s.Points.Sum(p => Math.Abs(p.Value));
            if (total <= 0) return;
            // HeightToWidthRatio is not read, so the pie is always a circle, unlike the library,
            // which stretches it by that ratio.
            float d = Math.Min(area.Width, area.Height), angle = -90;
            var rect = new RectangleF(area.X, area.Y, d, d);
            var view = (PieSeriesView)s.View;
            for (int i = 0; i < s.Points.Count; i++)
            {
                var p = s.Points[i];
                float sweep = (float)(360 * Math.Abs(p.Value) / total);
                var r = rect;
                // Only UseFilters explodes slices here; All, MinValue, MaxValue and UsePoints
                // leave every slice in place, unlike the library, where for example All explodes
                // every slice.
                if (view.ExplodeMode == PieExplodeMode.UseFilters && view.ExplodedPointsFilters.Count > 0 && view.ExplodedPointsFilters.All(f => f.Matches(p)))
                {
                    double mid = (angle + sweep / 2) * Math.PI / 180, off = d * view.ExplodedDistancePercentage / 200.0;
                    r.Offset((float)(Math.Cos(mid) * off), (float)(Math.Sin(mid) * off));
                }
                using (var b = new SolidBrush(Palette[i % Palette.Length])) g.FillPie(b, r.X, r.Y, r.Width, r.Height, angle, sweep);
                if (s.LabelsVisibility != DefaultBoolean.False && sweep > 8)
                {
                    double mid = (angle + sweep / 2) * Math.PI / 180;
                    var text = s.Label.Text(p, s.Name, total, s.PointOptions);
                    g.DrawString(text, Font, Brushes.Black, (float)(r.X + d / 2 + Math.Cos(mid) * d / 3) - 20, (float)(r.Y + d / 2 + Math.Sin(mid) * d / 3) - 6);
                }
                angle += sweep;
            }
        }

        /// <summary>
        /// Arguments are laid out as text in order of first appearance, whatever ArgumentScaleType
        /// says, and XYDiagram.Rotated and the axes' Reverse are not applied; the library orders
        /// numeric and date arguments on a scale and swaps the axes when rotated.
        /// </summary>
        void DrawXY(Graphics g, List<Series> series, RectangleF area)
        {
            var args = series.SelectMany(s => s.Points.Select(p => p.Argument)).Distinct().ToList();
            if (args.Count == 0) return;
            double max = Math.Max(0, series.SelectMany(s => s.Points).Select(p => p.Value).DefaultIfEmpty(0).Max());
            double min = Math.Min(0, series.SelectMany(s => s.Points).Select(p => p.Value).DefaultIfEmpty(0).Min());
            if (max == min) max = min + 1;
            Func<double, float> Y = v => (float)(area.Bottom - (v - min) / (max - min) * area.Height);
            g.DrawLine(Pens.Gray, area.Left, area.Top, area.Left, area.Bottom);
            g.DrawLine(Pens.Gray, area.Left, Y(0), area.Right, Y(0));
            float slot = area.Width / args.Count;
            for (int a = 0; a < args.Count; a++)
                g.DrawString(args[a], Font, Brushes.Black, area.Left + a * slot, area.Bottom + 2);
            var bars = series.Where(s => s.View is BarSeriesView || s.View == null).ToList();
            for (int i = 0; i < series.Count; i++)
            {
                var s = series[i];
                var color = s.View != null && s.View.Color != Color.Empty ? s.View.Color : Palette[i % Palette.Length];
                int bi = bars.IndexOf(s);
                PointF? last = null;
                foreach (var p in s.Points)
                {
                    int a = args.IndexOf(p.Argument);
                    if (bi >= 0)
                    {
                        float w = slot * 0.8f / bars.Count, x = area.Left + a * slot + slot * 0.1f + bi * w;
                        float top = Math.Min(Y(p.Value), Y(0)), h = Math.Abs(Y(p.Value) - Y(0));
                        using (var b = new SolidBrush(color)) g.FillRectangle(b, x, top, w, h);
                    }
                    else
                    {
                        var pt = new PointF(area.Left + a * slot + slot / 2, Y(p.Value));
                        using (var pen = new Pen(color, 2)) if (last.HasValue) g.DrawLine(pen, last.Value, pt);
                        last = pt;
                    }
                    if (s.LabelsVisibility == DefaultBoolean.True)
                        g.DrawString(s.Label.Text(p, s.Name, 0, s.PointOptions), Font, Brushes.Black, area.Left + a * slot, Y(p.Value) - Font.Height);
                }
            }
        }
    }
}

namespace DevExpress.XtraCharts.Designer { internal static class NamespaceAnchor { } }
