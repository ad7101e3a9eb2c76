// Stand-in for the DevExpress report layout files (.repx): SaveLayout writes the bands, controls,
// bindings, summaries and parameters of a report as XML; LoadLayout rebuilds them from that XML.
using System;
using System.Drawing;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Xml;
using System.Xml.Linq;

namespace DevExpress.XtraReports.UI
{
    internal static class ReportLayout
    {
        static readonly CultureInfo Inv = CultureInfo.InvariantCulture;

        public static void Save(XtraReport report, Stream stream)
        {
            // The XML uses this stub's own names, an XtraReport root with Parameter and Control
            // elements, not the DevExpress layout format, so neither can read the other's files.
            // Only the values written below are kept; fonts, colors, borders, styles, formatting
            // rules, scripts and event handlers are lost, while a DevExpress layout also stores
            // them.
            var root = new XElement("XtraReport",
                new XAttribute("DataMember", report.DataMember ?? ""),
                new XAttribute("Landscape", report.Landscape),
                new XAttribute("DisplayName", report.DisplayName ?? report.Name ?? ""),
                report.Parameters.Cast<Parameters.Parameter>().Select(p => new XElement("Parameter",
                    new XAttribute("Name", p.Name ?? ""), new XAttribute("Type", p.Type?.FullName ?? "System.String"),
                    new XAttribute("Description", p.Description ?? ""), new XAttribute("Visible", p.Visible),
                    new XAttribute("Value", Convert.ToString(p.Value, Inv) ?? ""))),
                report.Bands.Cast<Band>().Select(Write));
            var settings = new XmlWriterSettings { Indent = true, CloseOutput = false };
            using (var w = XmlWriter.Create(stream, settings)) root.Save(w);
        }

        static XElement Write(XRControl c)
        {
            var e = new XElement("Control", new XAttribute("Type", c.GetType().Name), new XAttribute("Name", c.Name ?? ""),
                new XAttribute("Text", c.Text ?? ""), new XAttribute("Visible", c.Visible),
                new XAttribute("X", c.Left.ToString(Inv)), new XAttribute("Y", c.Top.ToString(Inv)),
                new XAttribute("Width", c.WidthF.ToString(Inv)), new XAttribute("Height", c.HeightF.ToString(Inv)));
            if (c is GroupBand g) e.Add(new XAttribute("Level", g.Level));
            if (c is XRTableCell cell) e.Add(new XAttribute("Weight", cell.Weight.ToString(Inv)));
            if (c is XRTableRow row) e.Add(new XAttribute("Weight", row.Weight.ToString(Inv)));
            if (c is XRPageInfo pi) e.Add(new XAttribute("PageInfo", pi.PageInfo), new XAttribute("Format", pi.Format ?? ""));
            if (c is XtraReportBase rb) e.Add(new XAttribute("DataMember", rb.DataMember ?? ""));
            if (c is XRLabel l && l.Summary.Running != SummaryRunning.None)
                e.Add(new XElement("Summary", new XAttribute("Func", l.Summary.Func), new XAttribute("Running", l.Summary.Running),
                    new XAttribute("FormatString", l.Summary.FormatString ?? ""), new XAttribute("IgnoreNullValues", l.Summary.IgnoreNullValues)));
            foreach (XRBinding b in c.DataBindings)
                e.Add(new XElement("Binding", new XAttribute("Property", b.PropertyName), new XAttribute("Member", b.DataMember ?? ""),
                    new XAttribute("Format", b.FormatString ?? ""), new XAttribute("Parameter", (b.DataSource as Parameters.Parameter)?.Name ?? "")));
            foreach (var x in c.ExpressionBindings)
                e.Add(new XElement("Expression", new XAttribute("Event", x.EventName ?? ""), new XAttribute("Property", x.PropertyName ?? ""), new XAttribute("Value", x.Expression ?? "")));
            if (c is GroupHeaderBand gh)
                foreach (var f in gh.GroupFields.Items) e.Add(new XElement("GroupField", new XAttribute("Field", f.FieldName ?? ""), new XAttribute("Sort", f.SortOrder)));
            var children = c is XRTable t ? t.Rows.Cast<XRControl>() : c is XRTableRow r ? r.Cells.Cast<XRControl>()
                : c is XtraReportBase sub ? sub.Bands.Cast<XRControl>() : c.Controls.Cast<XRControl>();
            e.Add(children.Select(Write));
            return e;
        }

        /// <summary>Replaces the bands and the parameters the layout names; content that is not this layout XML leaves the report as it is.</summary>
        public static void Load(XtraReport report, Stream stream)
        {
            XElement root;
            try { root = XElement.Load(stream); }
            catch (XmlException) { return; }
            // A stream that is not XML, or whose root is not this stub's XtraReport element, is
            // ignored without an exception and the report keeps its bands and parameters. This
            // includes a DevExpress .repx, whose root is XtraReportsLayoutSerializer.
            if (root.Name != "XtraReport") return;
            report.DataMember = (string)root.Attribute("DataMember") ?? "";
            report.Landscape = (bool?)root.Attribute("Landscape") ?? false;
            report.DisplayName = (string)root.Attribute("DisplayName");
            foreach (var p in root.Elements("Parameter"))
            {
                var old = report.Parameters[(string)p.Attribute("Name")];
                if (old != null) report.Parameters.Remove(old);
                var type = Type.GetType((string)p.Attribute("Type") ?? "System.String") ?? typeof(string);
                object value = (string)p.Attribute("Value");
                try { value = string.IsNullOrEmpty((string)value) && type != typeof(string) ? null : Convert.ChangeType(value, type, Inv); } catch (FormatException) { }
                report.Parameters.Add(new Parameters.Parameter
                {
                    Name = (string)p.Attribute("Name"), Type = type, Value = value,
                    Description = (string)p.Attribute("Description"), Visible = (bool?)p.Attribute("Visible") ?? true
                });
            }
            report.Bands.Clear();
            foreach (var b in root.Elements("Control")) { var band = Read(b, report) as Band; if (band != null) report.Bands.Add(band); }
        }

        static XRControl Read(XElement e, XtraReport report)
        {
            var type = typeof(XRControl).Assembly.GetType("DevExpress.XtraReports.UI." + (string)e.Attribute("Type"));
            if (type == null || !typeof(XRControl).IsAssignableFrom(type)) return null;
            var c = (XRControl)Activator.CreateInstance(type);
            c.Name = (string)e.Attribute("Name");
            c.Text = (string)e.Attribute("Text") ?? "";
            c.Visible = (bool?)e.Attribute("Visible") ?? true;
            c.LocationFloat = new DevExpress.Utils.PointFloat(F(e, "X"), F(e, "Y"));
            c.SizeF = new SizeF(F(e, "Width"), F(e, "Height"));
            if (c is Band) c.HeightF = F(e, "Height");
            if (c is GroupBand g) g.Level = (int?)e.Attribute("Level") ?? 0;
            if (c is XRTableCell cell) cell.Weight = (double?)e.Attribute("Weight") ?? 1;
            if (c is XRTableRow row) row.Weight = (double?)e.Attribute("Weight") ?? 1;
            if (c is XRPageInfo pi)
            {
                pi.PageInfo = (XtraPrinting.PageInfo)Enum.Parse(typeof(XtraPrinting.PageInfo), (string)e.Attribute("PageInfo") ?? "NumberOfTotal");
                pi.Format = (string)e.Attribute("Format") ?? "";
            }
            if (c is XtraReportBase rb) rb.DataMember = (string)e.Attribute("DataMember") ?? "";
            var s = e.Element("Summary");
            if (s != null && c is XRLabel l)
            {
                l.Summary.Func = (SummaryFunc)Enum.Parse(typeof(SummaryFunc), (string)s.Attribute("Func"));
                l.Summary.Running = (SummaryRunning)Enum.Parse(typeof(SummaryRunning), (string)s.Attribute("Running"));
                l.Summary.FormatString = (string)s.Attribute("FormatString") ?? "";
                l.Summary.IgnoreNullValues = (bool?)s.Attribute("IgnoreNullValues") ?? false;
            }
            foreach (var b in e.Elements("Binding"))
            {
                var param = (string)b.Attribute("Parameter");
                object source = string.IsNullOrEmpty(param) ? null : report.Parameters[param];
                c.DataBindings.Add((string)b.Attribute("Property"), source, (string)b.Attribute("Member"), (string)b.Attribute("Format"));
            }
            foreach (var x in e.Elements("Expression"))
                c.ExpressionBindings.Add(new ExpressionBinding((string)x.Attribute("Event"), (string)x.Attribute("Property"), (string)x.Attribute("Value")));
            if (c is GroupHeaderBand gh)
                foreach (var f in e.Elements("GroupField"))
                    gh.GroupFields.Add(new GroupField((string)f.Attribute("Field"), (XRColumnSortOrder)Enum.Parse(typeof(XRColumnSortOrder), (string)f.Attribute("Sort"))));
            foreach (var child in e.Elements("Control").Select(x => Read(x, report)).Where(x => x != null))
            {
                if (c is XRTable t && child is XRTableRow tr) t.Rows.Add(tr);
                else if (c is XRTableRow r && child is XRTableCell tc) r.Cells.Add(tc);
                else if (c is XtraReportBase sub && child is Band band) sub.Bands.Add(band);
                else c.Controls.Add(child);
            }
            return c;
        }

        static float F(XElement e, string name) { return float.Parse((string)e.Attribute(name) ?? "0", Inv); }
    }
}
