// Stand-in for the DevExpress report pivot grid (XRPivotGrid): cross-tabulates the rows of its own data
// source: one printed line per distinct row-area value, one column per distinct column-area value, the
// data-area fields summed (or counted, averaged, maxed) in each cell.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.Linq;
using DevExpress.Data.PivotGrid;

namespace DevExpress.XtraReports.UI.PivotGrid
{
    public enum PivotArea { RowArea, ColumnArea, FilterArea, DataArea }

    public class XRPivotGridField
    {
        PivotSummaryType? summaryType;
        public XRPivotGridField() { }
        public XRPivotGridField(string fieldName, PivotArea area) { FieldName = fieldName; Area = area; }
        public string Name { get; set; }
        public string FieldName { get; set; }
        public string Caption { get; set; }
        public PivotArea Area { get; set; }
        public int AreaIndex { get; set; }
        public bool Visible { get; set; } = true;
        public string CellFormat { get; set; } = "#,0.##";
        /// <summary>Unset means a sum.</summary>
        public PivotSummaryType SummaryType { get { return summaryType ?? default(PivotSummaryType); } set { summaryType = value; } }
        internal bool IsSum { get { return summaryType == null; } }
    }

    public class XRPivotGridFieldCollection : List<XRPivotGridField>
    {
        public void AddRange(XRPivotGridField[] fields) { base.AddRange(fields); }
        public XRPivotGridField this[string fieldName] { get { return this.FirstOrDefault(f => f.FieldName == fieldName); } }
    }
}

namespace DevExpress.XtraReports.UI
{
    using DevExpress.XtraReports.UI.PivotGrid;

    public class XRPivotGrid : XRControl, System.ComponentModel.ISupportInitialize
    {
        public object DataSource { get; set; }
        public string DataMember { get; set; } = "";
        public XRPivotGridFieldCollection Fields { get; } = new XRPivotGridFieldCollection();
        /// <summary>
        /// BestFit does nothing in this stub, whereas DevExpress resizes the pivot grid's columns
        /// to fit their content.
        /// </summary>
        public void BestFit() { }
        public void BeginInit() { }
        public void EndInit() { }

        internal IEnumerable<string[]> GetLines()
        {
            if (DataSource == null) yield break;
            var rows = ReportRenderer.GetRows(DataSource, DataMember);
            Func<PivotArea, List<XRPivotGridField>> area = a => Fields.Where(f => f.Visible && f.Area == a).OrderBy(f => f.AreaIndex).ToList();
            var rowFields = area(PivotArea.RowArea);
            var colFields = area(PivotArea.ColumnArea);
            var dataFields = area(PivotArea.DataArea);
            Func<object, List<XRPivotGridField>, string> key = (r, fs) =>
                string.Join(" | ", fs.Select(f => ReportRenderer.FormatValue(ReportRenderer.GetValue(r, f.FieldName, DataMember), null)));
            var columns = rows.Select(r => key(r, colFields)).Distinct().OrderBy(c => c).ToList();
            var header = rowFields.Select(f => f.Caption ?? f.FieldName).ToList();
            foreach (var c in columns)
                foreach (var d in dataFields) header.Add((c.Length > 0 ? c + " " : "") + (d.Caption ?? d.FieldName));
            yield return header.ToArray();
            // No total row or total column is added in this stub, whereas DevExpress shows grand
            // totals by default.
            foreach (var g in rows.GroupBy(r => key(r, rowFields)).OrderBy(g => g.Key))
            {
                var line = g.Key.Length > 0 ? g.Key.Split(new[] { " | " }, StringSplitOptions.None).ToList() : new List<string>();
                foreach (var c in columns)
                    foreach (var d in dataFields)
                        line.Add(Cell(g.Where(r => key(r, colFields) == c).Select(r => ReportRenderer.GetValue(r, d.FieldName, DataMember)).ToList(), d));
                yield return line.ToArray();
            }
        }

        static string Cell(List<object> values, XRPivotGridField f)
        {
            // a blank text (as a sale's size header row gives its amounts) holds no value, as a null
            var present = values.Where(v => v != null && v != DBNull.Value && !(v is string t && t.Trim().Length == 0)).ToList();
            if (!f.IsSum && f.SummaryType == PivotSummaryType.Count) return present.Count.ToString(CultureInfo.CurrentCulture);
            if (present.Count == 0) return "";
            var numbers = present.Select(v => Convert.ToDecimal(v, CultureInfo.CurrentCulture)).ToList();
            // Min and any other summary type not checked here fall back to a sum in this stub,
            // whereas DevExpress computes the named summary, such as the minimum.
            decimal result = f.IsSum ? numbers.Sum()
                : f.SummaryType == PivotSummaryType.Max ? numbers.Max()
                : f.SummaryType == PivotSummaryType.Average ? numbers.Average() : numbers.Sum();
            return result.ToString(f.CellFormat, CultureInfo.CurrentCulture);
        }
    }
}
