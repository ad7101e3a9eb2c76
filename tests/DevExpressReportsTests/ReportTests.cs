using System.Data;
using System.IO;
using System.Text;
using DevExpress.Utils;
using DevExpress.XtraReports.UI;
using Xunit;

namespace DevExpressReportsTests
{
    public class ReportTests
    {
        public ReportTests() { System.Threading.Thread.CurrentThread.CurrentCulture = System.Globalization.CultureInfo.InvariantCulture; }

        static DataTable Sales()
        {
            var t = new DataTable("Ventas");
            t.Columns.Add("tienda");
            t.Columns.Add("doc");
            t.Columns.Add("importe", typeof(decimal));
            t.Rows.Add("Sur", "F001-7", 30m);
            t.Rows.Add("Norte", "F001-8", 10m);
            t.Rows.Add("Sur", "F001-9", 20m);
            return t;
        }

        static XRLabel Bound(string field, float x, string format = "")
        {
            var l = new XRLabel { LocationFloat = new PointFloat(x, 0) };
            l.DataBindings.Add("Text", null, "Ventas." + field, format);
            return l;
        }

        [Fact]
        public void DetailPrintsOneLinePerRowWithTheBoundValues()
        {
            var report = new XtraReport { DataSource = Sales(), DataMember = "Ventas" };
            var detail = new DetailBand();
            detail.Controls.AddRange(new XRControl[] { Bound("importe", 200, "{0:0.00}"), Bound("doc", 0) });
            report.Bands.Add(detail);

            Assert.Equal(new[] { "F001-7  30.00", "F001-8  10.00", "F001-9  20.00" }, report.CreateDocument().TextLines);
        }

        [Fact]
        public void GroupFooterSumsItsGroupBeforeBeforePrintRuns()
        {
            var report = new XtraReport { DataSource = Sales(), DataMember = "Ventas" };
            var header = new GroupHeaderBand();
            header.GroupFields.Add(new GroupField("tienda", XRColumnSortOrder.Ascending));
            header.Controls.Add(new XRLabel { Text = "Tienda [tienda]" });
            var detail = new DetailBand();
            detail.Controls.Add(Bound("doc", 0));
            var total = Bound("importe", 0);
            total.Summary = new XRSummary { Func = SummaryFunc.Sum, Running = SummaryRunning.Group };
            var share = new XRLabel { LocationFloat = new PointFloat(100, 0) };
            var footer = new GroupFooterBand();
            footer.Controls.AddRange(new XRControl[] { total, share });
            footer.BeforePrint += (s, e) => share.Text = ((decimal)total.Summary.GetResult() / 60m).ToString("0.00");
            report.Bands.AddRange(new Band[] { detail, header, footer });

            Assert.Equal(new[] { "Tienda Norte", "F001-8", "10  0.17", "Tienda Sur", "F001-7", "F001-9", "50  0.83" },
                report.CreateDocument().TextLines);
        }

        [Fact]
        public void ExportToPdfWritesAPdfHoldingThePrintedText()
        {
            var report = new XtraReport { DataSource = Sales(), DataMember = "Ventas" };
            var detail = new DetailBand();
            detail.Controls.Add(Bound("doc", 0));
            report.Bands.Add(detail);
            var path = Path.GetTempFileName();
            report.ExportToPdf(path);

            var pdf = Encoding.GetEncoding(28591).GetString(File.ReadAllBytes(path));
            File.Delete(path);
            Assert.StartsWith("%PDF-1.4", pdf);
            Assert.Contains("(F001-9) Tj", pdf);
            Assert.EndsWith("%%EOF\n", pdf);
        }
    }
}
