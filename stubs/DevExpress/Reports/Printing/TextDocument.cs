// Stand-in for the DevExpress printed document: a list of lines (each a list of cell texts) that is
// shown in a plain preview window, sent to the default printer, or written as PDF, XLS, XLSX or an image.
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Drawing.Imaging;
using System.Drawing.Printing;
using System.IO;
using System.IO.Compression;
using System.Linq;
using System.Security;
using System.Text;
using System.Windows.Forms;

namespace DevExpress.XtraPrinting
{
    public class TextDocument
    {
        public List<string[]> Lines { get; } = new List<string[]>();
        public bool Landscape { get; set; }
        public Image Picture { get; set; }

        public IEnumerable<string> TextLines { get { return Lines.Select(l => string.Join("  ", l.Where(c => c != null))); } }
        public override string ToString() { return string.Join(Environment.NewLine, TextLines); }

        public void ShowPreview(bool modal, string title)
        {
            var form = new Form { Text = string.IsNullOrEmpty(title) ? "Vista previa" : title, Width = 900, Height = 650, StartPosition = FormStartPosition.CenterScreen };
            var menu = new MenuStrip();
            menu.Items.Add("Imprimir", null, (s, e) => Print(null));
            menu.Items.Add("Exportar PDF", null, (s, e) => SaveAs(form, "PDF|*.pdf", ExportToPdf));
            menu.Items.Add("Exportar Excel", null, (s, e) => SaveAs(form, "Excel|*.xlsx", ExportToXlsx));
            Control body;
            if (Picture != null) body = new PictureBox { Image = Picture, SizeMode = PictureBoxSizeMode.Zoom };
            else body = new TextBox { Multiline = true, ReadOnly = true, ScrollBars = ScrollBars.Both, WordWrap = false, Font = new Font(FontFamily.GenericMonospace, 9f), Text = ToString() };
            body.Dock = DockStyle.Fill;
            form.Controls.Add(body);
            form.Controls.Add(menu);
            form.MainMenuStrip = menu;
            if (modal) form.ShowDialog(); else form.Show();
        }

        static void SaveAs(IWin32Window owner, string filter, Action<string> export)
        {
            using (var dlg = new SaveFileDialog { Filter = filter })
                if (dlg.ShowDialog(owner) == DialogResult.OK) export(dlg.FileName);
        }

        /// <summary>Sends the lines to the named printer, or the default one; does nothing without a printer.</summary>
        public void Print(string printerName)
        {
            try
            {
                if (PrinterSettings.InstalledPrinters.Count == 0) return;
                using (var pd = new PrintDocument())
                {
                    if (!string.IsNullOrEmpty(printerName)) pd.PrinterSettings.PrinterName = printerName;
                    if (!pd.PrinterSettings.IsValid) return;
                    pd.DefaultPageSettings.Landscape = Landscape;
                    var lines = TextLines.ToList();
                    int next = 0;
                    var font = new Font(FontFamily.GenericMonospace, 9f);
                    pd.PrintPage += (s, e) =>
                    {
                        float y = e.MarginBounds.Top, h = font.GetHeight(e.Graphics);
                        if (Picture != null) { e.Graphics.DrawImage(Picture, e.MarginBounds.Location); e.HasMorePages = false; return; }
                        while (next < lines.Count && y + h <= e.MarginBounds.Bottom)
                        { e.Graphics.DrawString(lines[next++], font, Brushes.Black, e.MarginBounds.Left, y); y += h; }
                        e.HasMorePages = next < lines.Count;
                    };
                    pd.Print();
                }
            }
            catch (InvalidPrinterException) { }
        }

        public void ExportToPdf(string path) { using (var f = File.Create(path)) ExportToPdf(f); }

        /// <summary>Writes a plain PDF 1.4: Helvetica text, 60 lines a page.</summary>
        public void ExportToPdf(Stream stream)
        {
            const int perPage = 60;
            var lines = TextLines.ToList();
            int pages = Math.Max(1, (lines.Count + perPage - 1) / perPage);
            float w = Landscape ? 842 : 595, h = Landscape ? 595 : 842;
            var objects = new List<byte[]>();
            // 1 catalog, 2 pages, 3 font, then a page object and a content object per page.
            var kids = string.Join(" ", Enumerable.Range(0, pages).Select(i => (4 + 2 * i) + " 0 R"));
            objects.Add(Latin("<< /Type /Catalog /Pages 2 0 R >>"));
            objects.Add(Latin("<< /Type /Pages /Kids [" + kids + "] /Count " + pages + " >>"));
            objects.Add(Latin("<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica /Encoding /WinAnsiEncoding >>"));
            for (int p = 0; p < pages; p++)
            {
                var sb = new StringBuilder("BT /F1 9 Tf 11 TL 40 " + (h - 40).ToString(System.Globalization.CultureInfo.InvariantCulture) + " Td\n");
                foreach (var line in lines.Skip(p * perPage).Take(perPage))
                    sb.Append('(').Append(line.Replace("\\", "\\\\").Replace("(", "\\(").Replace(")", "\\)")).Append(") Tj T*\n");
                sb.Append("ET");
                var content = Latin(sb.ToString());
                objects.Add(Latin("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 " + w + " " + h + "] /Resources << /Font << /F1 3 0 R >> >> /Contents " + (5 + 2 * p) + " 0 R >>"));
                objects.Add(Concat(Latin("<< /Length " + content.Length + " >>\nstream\n"), content, Latin("\nendstream")));
            }
            var ms = new MemoryStream();
            Write(ms, Latin("%PDF-1.4\n"));
            var offsets = new List<long>();
            for (int i = 0; i < objects.Count; i++)
            {
                offsets.Add(ms.Position);
                Write(ms, Latin((i + 1) + " 0 obj\n"));
                Write(ms, objects[i]);
                Write(ms, Latin("\nendobj\n"));
            }
            long xref = ms.Position;
            var x = new StringBuilder("xref\n0 " + (objects.Count + 1) + "\n0000000000 65535 f \n");
            foreach (var o in offsets) x.Append(o.ToString("D10")).Append(" 00000 n \n");
            x.Append("trailer\n<< /Size " + (objects.Count + 1) + " /Root 1 0 R >>\nstartxref\n" + xref + "\n%%EOF\n");
            Write(ms, Latin(x.ToString()));
            ms.Position = 0;
            ms.CopyTo(stream);
        }

        /// <summary>Latin-1 bytes (the Spanish letters sit at the same codes in WinAnsi); others become '?'.</summary>
        static byte[] Latin(string s) { return s.Select(c => c < 256 ? (byte)c : (byte)'?').ToArray(); }
        static byte[] Concat(params byte[][] parts) { return parts.SelectMany(p => p).ToArray(); }
        static void Write(Stream s, byte[] b) { s.Write(b, 0, b.Length); }

        /// <summary>XLS as an Excel 2003 XML workbook (Excel opens it as a sheet of text cells).</summary>
        public void ExportToXls(string path) { using (var f = File.Create(path)) ExportToXls(f); }
        public void ExportToXls(Stream stream)
        {
            var sb = new StringBuilder("<?xml version=\"1.0\"?>\n<Workbook xmlns=\"urn:schemas-microsoft-com:office:spreadsheet\" xmlns:ss=\"urn:schemas-microsoft-com:office:spreadsheet\">\n<Worksheet ss:Name=\"Sheet1\"><Table>\n");
            foreach (var line in Lines)
            {
                sb.Append("<Row>");
                foreach (var c in line) sb.Append("<Cell><Data ss:Type=\"String\">").Append(SecurityElement.Escape(c ?? "")).Append("</Data></Cell>");
                sb.Append("</Row>\n");
            }
            sb.Append("</Table></Worksheet></Workbook>\n");
            var bytes = Encoding.UTF8.GetBytes(sb.ToString());
            stream.Write(bytes, 0, bytes.Length);
        }

        /// <summary>XLSX as the smallest Open XML package: one sheet of inline strings.</summary>
        public void ExportToXlsx(string path) { using (var f = File.Create(path)) ExportToXlsx(f); }
        public void ExportToXlsx(Stream stream)
        {
            var sheet = new StringBuilder("<?xml version=\"1.0\" encoding=\"UTF-8\"?><worksheet xmlns=\"http://schemas.openxmlformats.org/spreadsheetml/2006/main\"><sheetData>");
            for (int r = 0; r < Lines.Count; r++)
            {
                sheet.Append("<row r=\"" + (r + 1) + "\">");
                foreach (var c in Lines[r]) sheet.Append("<c t=\"inlineStr\"><is><t>").Append(SecurityElement.Escape(c ?? "")).Append("</t></is></c>");
                sheet.Append("</row>");
            }
            sheet.Append("</sheetData></worksheet>");
            var parts = new Dictionary<string, string>
            {
                ["[Content_Types].xml"] = "<?xml version=\"1.0\" encoding=\"UTF-8\"?><Types xmlns=\"http://schemas.openxmlformats.org/package/2006/content-types\"><Default Extension=\"rels\" ContentType=\"application/vnd.openxmlformats-package.relationships+xml\"/><Default Extension=\"xml\" ContentType=\"application/xml\"/><Override PartName=\"/xl/workbook.xml\" ContentType=\"application/vnd.openxmlformats-officedocument.spreadsheetml.sheet.main+xml\"/><Override PartName=\"/xl/worksheets/sheet1.xml\" ContentType=\"application/vnd.openxmlformats-officedocument.spreadsheetml.worksheet+xml\"/></Types>",
                ["_rels/.rels"] = "<?xml version=\"1.0\" encoding=\"UTF-8\"?><Relationships xmlns=\"http://schemas.openxmlformats.org/package/2006/relationships\"><Relationship Id=\"rId1\" Type=\"http://schemas.openxmlformats.org/officeDocument/2006/relationships/officeDocument\" Target=\"xl/workbook.xml\"/></Relationships>",
                ["xl/workbook.xml"] = "<?xml version=\"1.0\" encoding=\"UTF-8\"?><workbook xmlns=\"http://schemas.openxmlformats.org/spreadsheetml/2006/main\" xmlns:r=\"http://schemas.openxmlformats.org/officeDocument/2006/relationships\"><sheets><sheet name=\"Sheet1\" sheetId=\"1\" r:id=\"rId1\"/></sheets></workbook>",
                ["xl/_rels/workbook.xml.rels"] = "<?xml version=\"1.0\" encoding=\"UTF-8\"?><Relationships xmlns=\"http://schemas.openxmlformats.org/package/2006/relationships\"><Relationship Id=\"rId1\" Type=\"http://schemas.openxmlformats.org/officeDocument/2006/relationships/worksheet\" Target=\"worksheets/sheet1.xml\"/></Relationships>",
                ["xl/worksheets/sheet1.xml"] = sheet.ToString(),
            };
            using (var zip = new ZipArchive(stream, ZipArchiveMode.Create, true))
                foreach (var p in parts)
                    using (var w = new StreamWriter(zip.CreateEntry(p.Key).Open(), new UTF8Encoding(false))) w.Write(p.Value);
        }

        /// <summary>Draws the lines on a white bitmap; the format follows the extension when none is given.</summary>
        public void ExportToImage(string path, ImageFormat format)
        {
            if (format == null)
            {
                var ext = Path.GetExtension(path).ToLowerInvariant();
                format = ext == ".jpg" || ext == ".jpeg" ? ImageFormat.Jpeg : ext == ".bmp" ? ImageFormat.Bmp : ext == ".gif" ? ImageFormat.Gif : ImageFormat.Png;
            }
            using (var f = File.Create(path)) ExportToImage(f, format);
        }

        public void ExportToImage(Stream stream, ImageFormat format)
        {
            if (Picture != null) { Picture.Save(stream, format ?? ImageFormat.Png); return; }
            var lines = TextLines.ToList();
            using (var font = new Font(FontFamily.GenericMonospace, 9f))
            {
                int width = 200, lh = 15;
                using (var probe = new Bitmap(1, 1))
                using (var g = Graphics.FromImage(probe))
                    foreach (var l in lines) width = Math.Max(width, (int)g.MeasureString(l, font).Width + 20);
                using (var bmp = new Bitmap(width, Math.Max(1, lines.Count) * lh + 20))
                {
                    using (var g = Graphics.FromImage(bmp))
                    {
                        g.Clear(Color.White);
                        for (int i = 0; i < lines.Count; i++) g.DrawString(lines[i], font, Brushes.Black, 10, 10 + i * lh);
                    }
                    bmp.Save(stream, format ?? ImageFormat.Png);
                }
            }
        }
    }
}
