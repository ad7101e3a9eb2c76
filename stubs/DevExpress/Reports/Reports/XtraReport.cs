// Stand-in for DevExpress.XtraReports.UI.XtraReport and its tools: a report holds its data source,
// parameters and bands; previews, prints and exports show the text its controls print per row.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Printing;
using System.IO;
using DevExpress.XtraPrinting;

namespace DevExpress.XtraReports.UI
{
    public class XtraReportBase : Band
    {
        public XtraReportBase() { Bands = new BandCollection(this); }
        public BandCollection Bands { get; }
        public object DataSource { get; set; }
        public string DataMember { get; set; } = "";
        public object DataAdapter { get; set; }
        public string FilterString { get; set; } = "";
    }

    /// <summary>Prints its own bands once per row of its data member, under each master row.</summary>
    public class DetailReportBand : XtraReportBase
    {
        public int Level { get; set; }
    }

    public class XtraReport : XtraReportBase, ISupportInitialize, IPrintable
    {
        public XtraReport() { Parameters = new Parameters.ParameterCollection(); }
        public XtraReport(IContainer container) : this() { container?.Add(this); }

        public Parameters.ParameterCollection Parameters { get; }
        public bool RequestParameters { get; set; } = true;
        public bool Landscape { get; set; }
        public PaperKind PaperKind { get; set; } = PaperKind.Letter;
        public int PageHeight { get; set; } = 1100;
        public int PageWidth { get; set; } = 850;
        public Margins Margins { get; set; } = new Margins(100, 100, 100, 100);
        public ReportUnit ReportUnit { get; set; }
        public float SnapGridSize { get; set; }
        public string Version { get; set; }
        public string DisplayName { get; set; }
        public string ScriptLanguage { get; set; }
        public bool ShowPrintMarginsWarning { get; set; } = true;
        public bool ShowPrintStatusDialog { get; set; } = true;
        public PrintingSystem PrintingSystem { get; } = new PrintingSystem();

        public void BeginInit() { }
        public void EndInit() { }

        /// <summary>Builds the document: one line per printed band, with the text of its controls.</summary>
        public TextDocument CreateDocument()
        {
            var doc = new TextDocument { Landscape = Landscape };
            doc.Lines.AddRange(new ReportRenderer(this).Render());
            PrintingSystem.Document = doc;
            return doc;
        }
        /// <summary>
        /// The buildPagesInBackground argument is ignored here and the document is always built
        /// before returning, whereas DevExpress builds pages on a background thread when it is
        /// true.
        /// </summary>
        public void CreateDocument(bool buildPagesInBackground) { CreateDocument(); }
        System.Collections.Generic.IEnumerable<string[]> IPrintable.GetPrintLines() { return CreateDocument().Lines; }

        string Title { get { return DisplayName ?? Name ?? GetType().Name; } }
        public void ShowPreview() { CreateDocument().ShowPreview(false, Title); }
        /// <summary>
        /// The look-and-feel argument is ignored in this stub, here and in the ribbon and dialog
        /// overloads below, whereas DevExpress applies it to the preview window.
        /// </summary>
        public void ShowPreview(DevExpress.LookAndFeel.UserLookAndFeel lookAndFeel) { ShowPreview(); }
        public void ShowPreviewDialog() { CreateDocument().ShowPreview(true, Title); }
        public void ShowPreviewDialog(DevExpress.LookAndFeel.UserLookAndFeel lookAndFeel) { ShowPreviewDialog(); }
        public void ShowRibbonPreview() { ShowPreview(); }
        public void ShowRibbonPreview(DevExpress.LookAndFeel.UserLookAndFeel lookAndFeel) { ShowPreview(); }
        public void ShowRibbonPreviewDialog() { ShowPreviewDialog(); }
        public void ShowRibbonPreviewDialog(DevExpress.LookAndFeel.UserLookAndFeel lookAndFeel) { ShowPreviewDialog(); }
        public void Print() { CreateDocument().Print(null); }
        public void Print(string printerName) { CreateDocument().Print(printerName); }
        public System.Windows.Forms.DialogResult PrintDialog()
        {
            using (var dlg = new System.Windows.Forms.PrintDialog { UseEXDialog = true })
            {
                var r = dlg.ShowDialog();
                if (r == System.Windows.Forms.DialogResult.OK) Print(dlg.PrinterSettings.PrinterName);
                return r;
            }
        }

        public void ExportToPdf(string path) { CreateDocument().ExportToPdf(path); }
        /// <summary>
        /// The export options are ignored in this stub, here and in the Xls and Xlsx overloads
        /// below, whereas DevExpress applies them to the exported file.
        /// </summary>
        public void ExportToPdf(string path, PdfExportOptions options) { ExportToPdf(path); }
        public void ExportToPdf(Stream stream) { CreateDocument().ExportToPdf(stream); }
        public void ExportToPdf(Stream stream, PdfExportOptions options) { ExportToPdf(stream); }
        public void ExportToXls(string path) { CreateDocument().ExportToXls(path); }
        public void ExportToXls(string path, XlsExportOptions options) { ExportToXls(path); }
        public void ExportToXls(Stream stream) { CreateDocument().ExportToXls(stream); }
        public void ExportToXlsx(string path) { CreateDocument().ExportToXlsx(path); }
        public void ExportToXlsx(string path, XlsxExportOptions options) { ExportToXlsx(path); }
        public void ExportToXlsx(Stream stream) { CreateDocument().ExportToXlsx(stream); }
        public void ExportToImage(string path) { CreateDocument().ExportToImage(path, null); }
        public void ExportToImage(string path, System.Drawing.Imaging.ImageFormat format) { CreateDocument().ExportToImage(path, format); }
        /// <summary>
        /// Only the image format is taken from the options in this stub, whereas DevExpress also
        /// applies their other settings, such as the resolution.
        /// </summary>
        public void ExportToImage(string path, ImageExportOptions options) { CreateDocument().ExportToImage(path, options?.Format); }
        public void ExportToImage(Stream stream, System.Drawing.Imaging.ImageFormat format) { CreateDocument().ExportToImage(stream, format); }

        public void SaveLayout(string path) { using (var f = File.Create(path)) SaveLayout(f); }
        public void SaveLayout(Stream stream) { ReportLayout.Save(this, stream); }
        public void SaveLayoutToXml(string path) { SaveLayout(path); }
        public void LoadLayout(string path) { using (var f = File.OpenRead(path)) LoadLayout(f); }
        public void LoadLayout(Stream stream) { ReportLayout.Load(this, stream); }
        public void LoadLayoutFromXml(string path) { LoadLayout(path); }
        public static XtraReport FromFile(string path, bool loadState) { var r = new XtraReport(); r.LoadLayout(path); return r; }
    }

    /// <summary>The helpers the callers reach as XtraReportExtensions.X(report) (and, late-bound, on the report).</summary>
    public static class XtraReportExtensions
    {
        public static void ShowPreview(XtraReport report) { report.ShowPreview(); }
        public static void ShowPreviewDialog(XtraReport report) { report.ShowPreviewDialog(); }
        public static void ShowRibbonPreview(XtraReport report) { report.ShowRibbonPreview(); }
        public static void ShowRibbonPreviewDialog(XtraReport report) { report.ShowRibbonPreviewDialog(); }
        public static void Print(XtraReport report) { report.Print(); }
        public static void Print(XtraReport report, string printerName) { report.Print(printerName); }
        public static System.Windows.Forms.DialogResult PrintDialog(XtraReport report) { return report.PrintDialog(); }
    }

    public class ReportPrintTool : IDisposable
    {
        public ReportPrintTool(XtraReport report) { Report = report; }
        public XtraReport Report { get; }
        public PrintingSystem PrintingSystem { get { return Report.PrintingSystem; } }
        public void ShowPreview() { Report.ShowPreview(); }
        public void ShowPreview(DevExpress.LookAndFeel.UserLookAndFeel lookAndFeel) { Report.ShowPreview(); }
        public void ShowPreviewDialog() { Report.ShowPreviewDialog(); }
        public void ShowPreviewDialog(DevExpress.LookAndFeel.UserLookAndFeel lookAndFeel) { Report.ShowPreviewDialog(); }
        public void ShowRibbonPreview() { Report.ShowRibbonPreview(); }
        public void ShowRibbonPreview(DevExpress.LookAndFeel.UserLookAndFeel lookAndFeel) { Report.ShowRibbonPreview(); }
        public void ShowRibbonPreviewDialog() { Report.ShowRibbonPreviewDialog(); }
        public void ShowRibbonPreviewDialog(DevExpress.LookAndFeel.UserLookAndFeel lookAndFeel) { Report.ShowRibbonPreviewDialog(); }
        public void Print() { Report.Print(); }
        public void Print(string printerName) { Report.Print(printerName); }
        public System.Windows.Forms.DialogResult PrintDialog() { return Report.PrintDialog(); }
        public void Dispose() { }
    }
}

namespace DevExpress.XtraReports.Parameters
{
    public class Parameter : Component
    {
        public Parameter() { }
        public string Name { get; set; }
        public string Description { get; set; }
        public object Value { get; set; }
        public Type Type { get; set; } = typeof(string);
        public bool Visible { get; set; } = true;
        public bool MultiValue { get; set; }
        public bool AllowNull { get; set; }
        public override string ToString() { return Name; }
    }

    public class ParameterCollection : System.Collections.CollectionBase
    {
        public Parameter this[int index] { get { return (Parameter)List[index]; } }
        public Parameter this[string name]
        {
            get { foreach (Parameter p in List) if (string.Equals(p.Name, name, StringComparison.OrdinalIgnoreCase)) return p; return null; }
        }
        public int Add(Parameter parameter) { return List.Add(parameter); }
        public void AddRange(Parameter[] parameters) { foreach (var p in parameters) Add(p); }
        public void Remove(Parameter parameter) { List.Remove(parameter); }
    }
}
