// Stand-in for the DevExpress grid export and layout serialisation (DevExpress.XtraExport): writes the rows and
// columns a view shows to an .xlsx workbook (Office Open XML), an .xls (Excel 2003 XML spreadsheet) or text,
// and saves/restores a view's column layout as a small XML file of this stand-in's own.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.IO.Compression;
using System.Linq;
using System.Security;
using System.Text;
using System.Xml.Linq;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraGrid.Views.Base;

namespace DevExpress.XtraExport
{
    internal static class GridExporter
    {
        internal static void Write(ColumnView view, string path, bool xlsx)
        {
            view.CloseEditor();
            view.GetExportData(out var header, out var rows);
            Write(path, header, rows, xlsx);
        }

        internal static void Write(string path, IList<string> header, IList<object[]> rows, bool xlsx)
        {
            if (xlsx) WriteXlsx(path, header, rows);
            else WriteXml2003(path, header, rows);
        }

        internal static void WriteText(ColumnView view, string path)
        {
            view.GetExportData(out var header, out var rows);
            WriteText(path, header, rows);
        }

        internal static void WriteText(string path, IList<string> header, IList<object[]> rows)
        {
            var sb = new StringBuilder();
            sb.AppendLine(string.Join("\t", header));
            foreach (var r in rows) sb.AppendLine(string.Join("\t", r.Select(v => Convert.ToString(v, CultureInfo.CurrentCulture))));
            File.WriteAllText(path, sb.ToString(), Encoding.UTF8);
        }

        static bool IsNumber(object v) => v is decimal || v is double || v is float || v is int || v is long || v is short || v is byte;

        /// <summary>
        /// Every numeric type goes through decimal with the invariant culture, so 1.5 is written as
        /// 1.5 whatever the user's separator; a double or float outside decimal's range, or NaN,
        /// makes Convert.ToDecimal throw OverflowException and the export stops.
        /// </summary>
        static string Num(object v) => Convert.ToDecimal(v, CultureInfo.InvariantCulture).ToString(CultureInfo.InvariantCulture);

        static string Esc(object v) => SecurityElement.Escape(Convert.ToString(v, CultureInfo.CurrentCulture)) ?? "";

        /// <summary>An Office Open XML workbook of one sheet: header row, then one row per data row.</summary>
        static void WriteXlsx(string path, IList<string> header, IList<object[]> rows)
        {
            // ZipFile.Open in Create mode will not overwrite an existing file, so an earlier
            // export at the same path is deleted first.
            if (File.Exists(path)) File.Delete(path);
            using (var zip = ZipFile.Open(path, ZipArchiveMode.Create))
            {
                void Part(string name, string xml)
                {
                    using (var w = new StreamWriter(zip.CreateEntry(name).Open(), new UTF8Encoding(false))) w.Write(xml);
                }
                const string head = "<?xml version=\"1.0\" encoding=\"UTF-8\" standalone=\"yes\"?>";
                Part("[Content_Types].xml", head + "<Types xmlns=\"http://schemas.openxmlformats.org/package/2006/content-types\">"
                    + "<Default Extension=\"rels\" ContentType=\"application/vnd.openxmlformats-package.relationships+xml\"/>"
                    + "<Default Extension=\"xml\" ContentType=\"application/xml\"/>"
                    + "<Override PartName=\"/xl/workbook.xml\" ContentType=\"application/vnd.openxmlformats-officedocument.spreadsheetml.sheet.main+xml\"/>"
                    + "<Override PartName=\"/xl/worksheets/sheet1.xml\" ContentType=\"application/vnd.openxmlformats-officedocument.spreadsheetml.worksheet+xml\"/>"
                    + "<Override PartName=\"/xl/styles.xml\" ContentType=\"application/vnd.openxmlformats-officedocument.spreadsheetml.styles+xml\"/></Types>");
                Part("_rels/.rels", head + "<Relationships xmlns=\"http://schemas.openxmlformats.org/package/2006/relationships\">"
                    + "<Relationship Id=\"rId1\" Type=\"http://schemas.openxmlformats.org/officeDocument/2006/relationships/officeDocument\" Target=\"xl/workbook.xml\"/></Relationships>");
                Part("xl/workbook.xml", head + "<workbook xmlns=\"http://schemas.openxmlformats.org/spreadsheetml/2006/main\" "
                    + "xmlns:r=\"http://schemas.openxmlformats.org/officeDocument/2006/relationships\"><sheets><sheet name=\"Sheet\" sheetId=\"1\" r:id=\"rId1\"/></sheets></workbook>");
                Part("xl/_rels/workbook.xml.rels", head + "<Relationships xmlns=\"http://schemas.openxmlformats.org/package/2006/relationships\">"
                    + "<Relationship Id=\"rId1\" Type=\"http://schemas.openxmlformats.org/officeDocument/2006/relationships/worksheet\" Target=\"worksheets/sheet1.xml\"/>"
                    + "<Relationship Id=\"rId2\" Type=\"http://schemas.openxmlformats.org/officeDocument/2006/relationships/styles\" Target=\"styles.xml\"/></Relationships>");
                Part("xl/styles.xml", head + "<styleSheet xmlns=\"http://schemas.openxmlformats.org/spreadsheetml/2006/main\">"
                    + "<fonts count=\"2\"><font><sz val=\"11\"/><name val=\"Calibri\"/></font><font><b/><sz val=\"11\"/><name val=\"Calibri\"/></font></fonts>"
                    + "<fills count=\"1\"><fill><patternFill patternType=\"none\"/></fill></fills><borders count=\"1\"><border/></borders>"
                    + "<cellStyleXfs count=\"1\"><xf/></cellStyleXfs><cellXfs count=\"3\"><xf/><xf numFmtId=\"14\" applyNumberFormat=\"1\"/><xf fontId=\"1\" applyFont=\"1\"/></cellXfs></styleSheet>");
                var sb = new StringBuilder(head + "<worksheet xmlns=\"http://schemas.openxmlformats.org/spreadsheetml/2006/main\"><sheetData>");
                void Row(int n, IEnumerable<object> values, bool bold)
                {
                    sb.Append("<row r=\"").Append(n).Append("\">");
                    foreach (var v in values)
                    {
                        if (v == null) sb.Append("<c/>");
                        else if (IsNumber(v)) sb.Append("<c><v>").Append(Num(v)).Append("</v></c>");
                        else if (v is DateTime d) sb.Append("<c s=\"1\"><v>").Append(d.ToOADate().ToString(CultureInfo.InvariantCulture)).Append("</v></c>");
                        else if (v is bool b) sb.Append("<c t=\"b\"><v>").Append(b ? 1 : 0).Append("</v></c>");
                        else sb.Append(bold ? "<c t=\"inlineStr\" s=\"2\"><is><t>" : "<c t=\"inlineStr\"><is><t>").Append(Esc(v)).Append("</t></is></c>");
                    }
                    sb.Append("</row>");
                }
                Row(1, header, true);
                for (int i = 0; i < rows.Count; i++) Row(i + 2, rows[i], false);
                sb.Append("</sheetData></worksheet>");
                Part("xl/worksheets/sheet1.xml", sb.ToString());
            }
        }

        /// <summary>An Excel 2003 XML spreadsheet (opened by Excel and LibreOffice as a workbook).</summary>
        static void WriteXml2003(string path, IList<string> header, IList<object[]> rows)
        {
            var sb = new StringBuilder("<?xml version=\"1.0\"?><?mso-application progid=\"Excel.Sheet\"?>"
                + "<Workbook xmlns=\"urn:schemas-microsoft-com:office:spreadsheet\" xmlns:ss=\"urn:schemas-microsoft-com:office:spreadsheet\">"
                + "<Styles><Style ss:ID=\"d\"><NumberFormat ss:Format=\"Short Date\"/></Style><Style ss:ID=\"h\"><Font ss:Bold=\"1\"/></Style></Styles>"
                + "<Worksheet ss:Name=\"Sheet\"><Table>");
            void Row(IEnumerable<object> values, bool bold)
            {
                sb.Append("<Row>");
                foreach (var v in values)
                {
                    if (v == null) sb.Append("<Cell/>");
                    else if (IsNumber(v)) sb.Append("<Cell><Data ss:Type=\"Number\">").Append(Num(v)).Append("</Data></Cell>");
                    else if (v is DateTime d) sb.Append("<Cell ss:StyleID=\"d\"><Data ss:Type=\"DateTime\">").Append(d.ToString("yyyy-MM-ddTHH:mm:ss", CultureInfo.InvariantCulture)).Append("</Data></Cell>");
                    else sb.Append(bold ? "<Cell ss:StyleID=\"h\">" : "<Cell>").Append("<Data ss:Type=\"String\">").Append(Esc(v)).Append("</Data></Cell>");
                }
                sb.Append("</Row>");
            }
            Row(header, true);
            foreach (var r in rows) Row(r, false);
            sb.Append("</Table></Worksheet></Workbook>");
            File.WriteAllText(path, sb.ToString(), new UTF8Encoding(false));
        }
    }

    /// <summary>A view's column layout (order, visibility, width, sort, filter) as XML.</summary>
    internal static class LayoutStore
    {
        internal static void Save(ColumnView view, string path)
        {
            using (var s = File.Create(path)) Save(view, s);
        }

        internal static void Save(ColumnView view, Stream stream)
        {
            var doc = new XElement("GridLayout", new XAttribute("filter", view.ActiveFilterString),
                view.Columns.Select(c => new XElement("Column",
                    new XAttribute("name", c.Name), new XAttribute("field", c.FieldName), new XAttribute("caption", c.Caption),
                    new XAttribute("visibleIndex", c.VisibleIndex), new XAttribute("width", c.Width),
                    new XAttribute("sortOrder", c.SortOrder.ToString()), new XAttribute("sortIndex", c.SortIndex),
                    new XAttribute("groupIndex", c.GroupIndex), new XAttribute("columnFilter", c.FilterInfo.FilterString ?? ""))));
            doc.Save(stream);
        }

        internal static void Restore(ColumnView view, string path)
        {
            using (var s = File.OpenRead(path)) Restore(view, s);
        }

        internal static void Restore(ColumnView view, Stream stream)
        {
            // Only GridLayout files saved by this class are understood: a file in another layout
            // format has no Column children, so no column changes and the view's filter is cleared
            // to an empty string.
            var doc = XElement.Load(stream);
            view.BeginSort();
            try
            {
                foreach (var e in doc.Elements("Column"))
                {
                    string name = (string)e.Attribute("name"), field = (string)e.Attribute("field");
                    // A column is found by its non-empty Name, else by FieldName; one found by
                    // neither is added, so a saved layout can bring back a column the view did not
                    // have.
                    var c = view.Columns.FirstOrDefault(x => x.Name.Length > 0 && x.Name == name) ?? view.Columns.ColumnByFieldName(field);
                    if (c == null) { c = new GridColumn { Name = name, FieldName = field }; view.Columns.Add(c); }
                    c.Caption = (string)e.Attribute("caption");
                    // A missing attribute cast to int throws, as does Enum.Parse on an unknown
                    // sort order name; columns already handled keep their restored settings and
                    // EndSort still runs.
                    c.VisibleIndex = (int)e.Attribute("visibleIndex");
                    c.Width = (int)e.Attribute("width");
                    c.SortOrder = (DevExpress.Data.ColumnSortOrder)Enum.Parse(typeof(DevExpress.Data.ColumnSortOrder), (string)e.Attribute("sortOrder"));
                    c.SortIndex = (int)e.Attribute("sortIndex");
                    c.GroupIndex = (int)e.Attribute("groupIndex");
                    string f = (string)e.Attribute("columnFilter");
                    c.FilterInfo = string.IsNullOrEmpty(f) ? null : new ColumnFilterInfo(f);
                }
                view.ActiveFilterString = (string)doc.Attribute("filter") ?? "";
            }
            finally { view.EndSort(); }
        }
    }
}
