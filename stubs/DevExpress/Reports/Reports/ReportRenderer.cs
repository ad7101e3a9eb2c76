// Stand-in for the DevExpress report engine, reduced to text: walks the data rows of a report (sorted and
// split by its group fields), prints each band as lines of control texts, fills bound values, mail-merge
// "[Field]" texts, parameters and summaries, and raises BeforePrint so the report's own code can adjust.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing.Printing;
using System.Globalization;
using System.Linq;
using System.Text;
using System.Text.RegularExpressions;
using System.Windows.Forms;
using DevExpress.XtraPrinting;

namespace DevExpress.XtraReports.UI
{
    internal class ReportRenderer
    {
        readonly XtraReport report;
        readonly List<string[]> lines = new List<string[]>();
        readonly Dictionary<XRControl, string> designTexts = new Dictionary<XRControl, string>();

        public ReportRenderer(XtraReport report) { this.report = report; }

        /// <summary>What one band prints in: the current row and the rows of each enclosing scope.</summary>
        class Scope
        {
            public object Row;
            public string Member;
            public IList<object> ReportRows;
            public IList<object> GroupRows;            // innermost group (or the whole report)
            public Dictionary<int, IList<object>> Levels = new Dictionary<int, IList<object>>();
            public Scope With(object row) { var s = (Scope)MemberwiseClone(); s.Row = row; return s; }
        }

        public List<string[]> Render()
        {
            try
            {
                RenderReport(report, report.DataSource, report.DataMember, null);
                return lines;
            }
            finally
            {
                foreach (var t in designTexts) t.Key.Text = t.Value;
            }
        }

        void RenderReport(XtraReportBase rep, object dataSource, string dataMember, IList<object> rows)
        {
            if (rows == null) rows = dataSource == null ? new List<object> { null } : GetRows(dataSource, dataMember);
            var scope = new Scope { Member = dataMember, ReportRows = rows, GroupRows = rows, Row = rows.FirstOrDefault() };
            var bands = rep.Bands.Cast<Band>().ToList();
            PrintBand(bands.OfType<TopMarginBand>().FirstOrDefault(), scope);
            PrintBand(bands.OfType<ReportHeaderBand>().FirstOrDefault(), scope);
            // With no pagination, the page header prints once here, after the report header, and
            // the page footer prints once near the end, whatever PrintOn says; DevExpress prints
            // them on every page that PrintOn allows.
            PrintBand(bands.OfType<PageHeaderBand>().FirstOrDefault(), scope);

            // One level per group number; a footer without a header closes a group over all rows.
            var levels = bands.OfType<GroupBand>().Select(b => b.Level).Distinct().OrderByDescending(l => l).ToList();
            var headers = levels.Select(l => bands.OfType<GroupHeaderBand>().FirstOrDefault(b => b.Level == l)).ToList();
            var footers = levels.Select(l => bands.OfType<GroupFooterBand>().FirstOrDefault(b => b.Level == l)).ToList();
            var detail = bands.OfType<DetailBand>().FirstOrDefault();
            var sortFields = headers.Where(h => h != null).SelectMany(h => h.GroupFields.Items)
                .Concat(detail != null ? detail.SortFields.Items : Enumerable.Empty<GroupField>()).ToList();
            rows = Sort(rows, sortFields, dataMember);
            scope.ReportRows = scope.GroupRows = rows;
            RenderGroups(rep, levels, headers, footers, detail, 0, rows, scope);

            var last = scope.With(rows.LastOrDefault());
            PrintBand(bands.OfType<ReportFooterBand>().FirstOrDefault(), last);
            PrintBand(bands.OfType<PageFooterBand>().FirstOrDefault(), last);
            PrintBand(bands.OfType<BottomMarginBand>().FirstOrDefault(), last);
        }

        void RenderGroups(XtraReportBase rep, List<int> levels, List<GroupHeaderBand> headers, List<GroupFooterBand> footers,
                          DetailBand detail, int index, IList<object> rows, Scope scope)
        {
            if (index == levels.Count)
            {
                for (int i = 0; i < rows.Count; i++)
                {
                    var s = scope.With(rows[i]);
                    s.GroupRows = rows.Take(i + 1).ToList();   // running totals of the detail band
                    PrintBand(detail, s);
                    foreach (var sub in rep.Bands.OfType<DetailReportBand>().OrderBy(d => d.Level))
                        RenderReport(sub, sub.DataSource, sub.DataMember, sub.DataSource == null ? ChildRows(rows[i], sub.DataMember) : null);
                }
                return;
            }
            var fields = headers[index]?.GroupFields.Items.ToList() ?? new List<GroupField>();
            foreach (var group in Split(rows, fields, scope.Member))
            {
                var s = scope.With(group[0]);
                s.GroupRows = group;
                s.Levels = new Dictionary<int, IList<object>>(scope.Levels) { [levels[index]] = group };
                PrintBand(headers[index], s);
                RenderGroups(rep, levels, headers, footers, detail, index + 1, group, s);
                PrintBand(footers[index], s.With(group[group.Count - 1]));
            }
        }

        static List<IList<object>> Split(IList<object> rows, List<GroupField> fields, string member)
        {
            var groups = new List<IList<object>>();
            List<object> current = null;
            object[] key = null;
            foreach (var row in rows)
            {
                var k = fields.Select(f => Normalize(GetValue(row, f.FieldName, member))).ToArray();
                if (current == null || !k.SequenceEqual(key)) { current = new List<object>(); groups.Add(current); key = k; }
                current.Add(row);
            }
            return groups;
        }

        static IList<object> Sort(IList<object> rows, List<GroupField> fields, string member)
        {
            IOrderedEnumerable<object> sorted = null;
            foreach (var f in fields.Where(f => f.SortOrder != XRColumnSortOrder.None))
            {
                Func<object, object> key = r => Normalize(GetValue(r, f.FieldName, member));
                var desc = f.SortOrder == XRColumnSortOrder.Descending;
                sorted = sorted == null
                    ? (desc ? rows.OrderByDescending(key, ValueComparer.Instance) : rows.OrderBy(key, ValueComparer.Instance))
                    : (desc ? sorted.ThenByDescending(key, ValueComparer.Instance) : sorted.ThenBy(key, ValueComparer.Instance));
            }
            return sorted == null ? rows : sorted.ToList();
        }

        class ValueComparer : IComparer<object>
        {
            public static readonly ValueComparer Instance = new ValueComparer();
            public int Compare(object a, object b)
            {
                if (a == null) return b == null ? 0 : -1;
                if (b == null) return 1;
                if (a.GetType() != b.GetType() && IsNumber(a) && IsNumber(b)) return Convert.ToDecimal(a).CompareTo(Convert.ToDecimal(b));
                return Comparer.Default.Compare(a, b);
            }
        }

        static bool IsNumber(object v) { return v is int || v is long || v is short || v is decimal || v is double || v is float || v is byte; }
        static object Normalize(object v) { return v == DBNull.Value ? null : v; }

        // ---- printing one band ----

        void PrintBand(Band band, Scope scope)
        {
            if (band == null || !band.Visible) return;
            var controls = Flatten(band).ToList();
            foreach (var c in controls) Evaluate(c, band, scope);
            var e = new PrintEventArgs();
            band.OnBeforePrint(e);
            if (e.Cancel || !band.Visible) return;

            var items = new List<Tuple<float, float, float, XRControl>>();   // top, left, height, control
            var subreports = new List<XRSubreport>();
            var pivots = new List<XRPivotGrid>();
            foreach (var c in band.Controls.Items) Collect(c, c.Top, c.Left, items, subreports, pivots);
            var printed = new List<Tuple<float, float, float, string>>();
            foreach (var it in items)
            {
                var ce = new PrintEventArgs();
                it.Item4.OnBeforePrint(ce);
                if (ce.Cancel || !it.Item4.Visible) continue;
                printed.Add(Tuple.Create(it.Item1, it.Item2, it.Item3, it.Item4.Text ?? ""));
            }
            // Controls whose tops are close print on one line, left to right.
            float lineTop = float.MinValue, lineHeight = 0;
            var line = new List<Tuple<float, string>>();
            foreach (var p in printed.OrderBy(p => p.Item1))
            {
                if (line.Count > 0 && p.Item1 >= lineTop + Math.Max(1f, lineHeight / 2)) { Flush(line); lineTop = float.MinValue; }
                if (line.Count == 0) { lineTop = p.Item1; lineHeight = p.Item3; }
                line.Add(Tuple.Create(p.Item2, p.Item4));
            }
            Flush(line);
            foreach (var pg in pivots) lines.AddRange(pg.GetLines());
            foreach (var sub in subreports.Where(s => s.ReportSource != null && s.Visible))
                lines.AddRange(new ReportRenderer(sub.ReportSource).Render());
            band.OnAfterPrint(EventArgs.Empty);
        }

        void Flush(List<Tuple<float, string>> line)
        {
            if (line.Count == 0) return;
            var cells = line.OrderBy(t => t.Item1).Select(t => t.Item2).ToArray();
            if (cells.Any(c => c.Length > 0)) lines.Add(cells);
            line.Clear();
        }

        static void Collect(XRControl c, float top, float left, List<Tuple<float, float, float, XRControl>> items, List<XRSubreport> subreports, List<XRPivotGrid> pivots)
        {
            if (!c.Visible) return;
            if (c is XRSubreport sr) { subreports.Add(sr); return; }
            if (c is XRPivotGrid pg) { pivots.Add(pg); return; }
            if (c is XRTable table)
            {
                var rows = table.Rows.Items.ToList();
                double rowWeights = rows.Sum(r => r.Weight);
                float y = top;
                foreach (var row in rows)
                {
                    float h = rowWeights > 0 ? (float)(table.HeightF * row.Weight / rowWeights) : table.HeightF;
                    var cells = row.Cells.Items.ToList();
                    double cellWeights = cells.Sum(x => x.Weight), x0 = 0;
                    if (row.Visible)
                        foreach (var cell in cells)
                        {
                            float x = left + (float)(cellWeights > 0 ? table.WidthF * x0 / cellWeights : x0);
                            x0 += cell.Weight;
                            if (cell.Visible) items.Add(Tuple.Create(y, x, h, (XRControl)cell));
                        }
                    y += Math.Max(h, 0.01f);
                }
                return;
            }
            if (c is XRLine || c is XRPictureBox) return;
            if (c.Controls.Count > 0) { foreach (var child in c.Controls.Items) Collect(child, top + child.Top, left + child.Left, items, subreports, pivots); return; }
            items.Add(Tuple.Create(top, left, c.HeightF, c));
        }

        static IEnumerable<XRControl> Flatten(XRControl parent)
        {
            foreach (var c in parent.Controls.Items)
            {
                yield return c;
                var children = c is XRTable t ? t.Rows.Items.SelectMany(r => new XRControl[] { r }.Concat(r.Cells.Items)) : Flatten(c);
                foreach (var x in children) yield return x;
            }
        }

        // ---- the text of one control ----

        void Evaluate(XRControl c, Band band, Scope scope)
        {
            if (!designTexts.ContainsKey(c)) designTexts[c] = c.Text;
            var template = designTexts[c] ?? "";
            var binding = c.DataBindings["Text"] ?? (c is XRRichText ? c.DataBindings["Html"] : null);
            var label = c as XRLabel;
            var summary = label?.Summary;
            string field = binding != null && !(binding.DataSource is Parameters.Parameter) ? binding.DataMember : SingleField(c, template);

            if (c is XRPageInfo pi) { c.Text = PageText(pi); return; }
            if (summary != null && summary.Running != SummaryRunning.None)
            {
                var rows = SummaryRows(band, summary.Running, scope);
                summary.Result = summary.Func == SummaryFunc.Custom ? null : Aggregate(summary, rows.Select(r => Normalize(GetValue(r, field, scope.Member))).ToList());
                var format = !string.IsNullOrEmpty(summary.FormatString) ? summary.FormatString : binding?.FormatString ?? label.TextFormatString;
                c.Text = summary.Func == SummaryFunc.Custom ? template : FormatValue(summary.Result, format);
                return;
            }
            if (binding != null)
            {
                var value = binding.DataSource is Parameters.Parameter p ? p.Value : GetValue(scope.Row, binding.DataMember, scope.Member);
                var format = !string.IsNullOrEmpty(binding.FormatString) ? binding.FormatString : label?.TextFormatString;
                if (binding.PropertyName == "Html") { ((XRRichText)c).Html = FormatValue(value, format); return; }
                c.Text = FormatValue(value, format);
                if (label != null && c.Text.Length == 0 && !string.IsNullOrEmpty(label.NullValueText)) c.Text = label.NullValueText;
                return;
            }
            var expression = c.ExpressionBindings.FirstOrDefault(x => x.PropertyName == "Text");
            if (expression != null) { c.Text = Expression(expression.Expression, scope); return; }
            c.Text = Regex.Replace(template, @"\[([^\[\]]+)\]", m => Token(m.Groups[1].Value, scope, label?.TextFormatString) ?? m.Value);
        }

        IList<object> SummaryRows(Band band, SummaryRunning running, Scope scope)
        {
            if (running == SummaryRunning.Group)
            {
                if (band is GroupBand g && scope.Levels.TryGetValue(g.Level, out var rows)) return rows;
                return scope.GroupRows;
            }
            if (band is DetailBand) return scope.ReportRows.Take(scope.ReportRows.IndexOf(scope.Row) + 1).ToList();
            // With no pages, a Page summary outside the detail band totals every report row, just
            // as a Report summary does; DevExpress totals only the rows on the current page.
            return scope.ReportRows;
        }

        static string SingleField(XRControl c, string template)
        {
            var x = c.ExpressionBindings.FirstOrDefault(e => e.PropertyName == "Text")?.Expression ?? template;
            var m = Regex.Match(x ?? "", @"^\s*\[([^\[\]]+)\]\s*$");
            return m.Success ? m.Groups[1].Value : null;
        }

        string Token(string name, Scope scope, string format)
        {
            if (name.StartsWith("Parameters.", StringComparison.OrdinalIgnoreCase))
                return FormatValue(report.Parameters[name.Substring(11)]?.Value, format);
            if (!HasField(scope.Row, name, scope.Member)) return null;
            return FormatValue(GetValue(scope.Row, name, scope.Member), format);
        }

        /// <summary>Terms joined by "+": [Field], [Parameters.X], ?X, 'text' or a number.</summary>
        string Expression(string expression, Scope scope)
        {
            var sb = new StringBuilder();
            // Whatever lies between the matched terms, such as an operator, a function name or
            // parentheses, is skipped and the terms are joined as text. For example, "[Qty] *
            // [Price]" with 3 and 5 prints "35". DevExpress evaluates its full expression language
            // instead. EventName is not read either, so every Text expression acts as if it were
            // bound to BeforePrint.
            foreach (Match m in Regex.Matches(expression ?? "", @"\[([^\]]+)\]|\?(\w+)|'((?:[^']|'')*)'|(-?\d+(?:\.\d+)?)"))
            {
                if (m.Groups[1].Success) sb.Append(Token(m.Groups[1].Value, scope, null) ?? "");
                else if (m.Groups[2].Success) sb.Append(FormatValue(report.Parameters[m.Groups[2].Value]?.Value, null));
                else if (m.Groups[3].Success) sb.Append(m.Groups[3].Value.Replace("''", "'"));
                else sb.Append(m.Groups[4].Value);
            }
            return sb.ToString();
        }

        static string PageText(XRPageInfo pi)
        {
            switch (pi.PageInfo)
            {
                case PageInfo.DateTime: return FormatValue(DateTime.Now, pi.Format);
                case PageInfo.UserName: return FormatValue(Environment.UserName, pi.Format);
                case PageInfo.None: return pi.Text;
                case PageInfo.NumberOfTotal:
                case PageInfo.PageNumberOfTotal:
                    // No pages are counted here, so both numbers are StartPageNumber and the
                    // default format prints "1 / 1" on a report of any length; DevExpress shows
                    // the current page number and the page count. The other page-number kinds
                    // below print StartPageNumber alone.
                    return string.Format(string.IsNullOrEmpty(pi.Format) ? "{0} / {1}" : pi.Format, pi.StartPageNumber, pi.StartPageNumber);
                default: return FormatValue(pi.StartPageNumber, pi.Format);
            }
        }

        static object Aggregate(XRSummary s, List<object> values)
        {
            var present = values.Where(v => v != null).ToList();
            var numbers = present.Select(v => { try { return (decimal?)Convert.ToDecimal(v, CultureInfo.InvariantCulture); } catch { return null; } })
                .Where(v => v.HasValue).Select(v => v.Value).ToList();
            var distinct = present.Distinct().ToList();
            switch (s.Func)
            {
                case SummaryFunc.Count: return present.Count;
                case SummaryFunc.RecordNumber: return values.Count;
                case SummaryFunc.DCount: return distinct.Count;
                case SummaryFunc.Sum: case SummaryFunc.RunningSum: return numbers.Sum();
                case SummaryFunc.DSum: return distinct.Select(v => Convert.ToDecimal(v)).Sum();
                case SummaryFunc.Avg: return numbers.Count == 0 ? 0m : numbers.Average();
                case SummaryFunc.DAvg: return distinct.Count == 0 ? 0m : distinct.Select(v => Convert.ToDecimal(v)).Average();
                case SummaryFunc.Max: return present.Count == 0 ? null : present.Max(v => v as IComparable);
                case SummaryFunc.Min: return present.Count == 0 ? null : present.Min(v => v as IComparable);
                case SummaryFunc.Median:
                    if (numbers.Count == 0) return 0m;
                    var o = numbers.OrderBy(v => v).ToList();
                    return o.Count % 2 == 1 ? o[o.Count / 2] : (o[o.Count / 2 - 1] + o[o.Count / 2]) / 2;
                default:
                    if (numbers.Count < 2) return 0m;
                    var avg = numbers.Average();
                    var pop = s.Func == SummaryFunc.VarP || s.Func == SummaryFunc.StdDevP || s.Func == SummaryFunc.DVarP || s.Func == SummaryFunc.DStdDevP;
                    var variance = (double)numbers.Sum(v => (v - avg) * (v - avg)) / (pop ? numbers.Count : numbers.Count - 1);
                    var isStd = s.Func == SummaryFunc.StdDev || s.Func == SummaryFunc.StdDevP || s.Func == SummaryFunc.DStdDev || s.Func == SummaryFunc.DStdDevP;
                    return (decimal)(isStd ? Math.Sqrt(variance) : variance);
            }
        }

        internal static string FormatValue(object value, string format)
        {
            if (value == null || value == DBNull.Value) return "";
            if (string.IsNullOrEmpty(format)) return Convert.ToString(value, CultureInfo.CurrentCulture);
            try
            {
                if (format.Contains("{0")) return string.Format(CultureInfo.CurrentCulture, format, value);
                return value is IFormattable f ? f.ToString(format, CultureInfo.CurrentCulture) : value.ToString();
            }
            catch (FormatException) { return value.ToString(); }
        }

        // ---- data ----

        internal static IList<object> GetRows(object dataSource, string dataMember)
        {
            if (dataSource is DataSet ds)
            {
                // The member's table, or the first table when the member names none of them.
                var name = (dataMember ?? "").Split('.')[0];
                var table = ds.Tables.Contains(name) ? ds.Tables[name] : ds.Tables.Count > 0 ? ds.Tables[0] : null;
                return table == null ? new List<object>() : table.DefaultView.Cast<object>().ToList();
            }
            if (dataSource is DataTable dt) return dt.DefaultView.Cast<object>().ToList();
            object list;
            try { list = ListBindingHelper.GetList(dataSource, dataMember ?? ""); }
            catch (ArgumentException) { list = ListBindingHelper.GetList(dataSource); }
            if (list is IEnumerable e && !(list is string)) return e.Cast<object>().ToList();
            return new List<object> { list };
        }

        /// <summary>Rows of a detail report under a master row: through a relation, or a table of the same DataSet.</summary>
        static IList<object> ChildRows(object master, string member)
        {
            if (!(master is DataRowView drv) || string.IsNullOrEmpty(member)) return new List<object>();
            var name = member.Split('.').Last();
            var set = drv.Row.Table.DataSet;
            if (drv.Row.Table.ChildRelations.Contains(name)) return drv.CreateChildView(name).Cast<object>().ToList();
            if (set != null && set.Tables.Contains(name)) return set.Tables[name].DefaultView.Cast<object>().ToList();
            return new List<object>();
        }

        static bool HasField(object row, string path, string member) { return Resolve(row, path, member, out _); }

        internal static object GetValue(object row, string path, string member)
        {
            return Resolve(row, path, member, out var value) ? value : null;
        }

        /// <summary>Finds "Field", "Table.Field" or "Member.Field" on a DataRowView or an object's properties.</summary>
        static bool Resolve(object row, string path, string member, out object value)
        {
            value = null;
            if (row == null || string.IsNullOrEmpty(path)) return false;
            var names = new List<string> { path };
            if (!string.IsNullOrEmpty(member) && path.StartsWith(member + ".", StringComparison.OrdinalIgnoreCase)) names.Add(path.Substring(member.Length + 1));
            if (path.Contains('.')) names.Add(path.Substring(path.LastIndexOf('.') + 1));
            foreach (var name in names)
            {
                if (row is DataRowView drv)
                {
                    if (drv.Row.Table.Columns.Contains(name)) { value = drv[name]; return true; }
                    continue;
                }
                if (row is DataRow dr)
                {
                    if (dr.Table.Columns.Contains(name)) { value = dr[name]; return true; }
                    continue;
                }
                var prop = TypeDescriptor.GetProperties(row).Find(name, true);
                if (prop != null) { value = prop.GetValue(row); return true; }
            }
            return false;
        }
    }
}
