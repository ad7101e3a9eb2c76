// Stand-in for DevExpress.XtraRichEdit: RichEditControl edits, loads and saves rich text on a
// WinForms RichTextBox; the option enums that rich-text editors in grids are set with.
using System;
using System.IO;
using System.Windows.Forms;

namespace DevExpress.XtraRichEdit
{
    /// <summary>
    /// RichEditControl keeps its text in a docked WinForms RichTextBox, and Document is a thin view
    /// that reads and writes through it. Modified turns true on every text change and false after a
    /// load, a save or a new document. Loading picks RTF only for a .rtf extension and treats
    /// anything else as plain text.
    /// </summary>
    public enum DocumentCapability { Default, Disabled, Enabled, Hidden }
    public enum RichEditBaseValueSource { Auto, Document, Control, Default = Auto }
    public enum DocumentFormat { Undefined, PlainText, Rtf, Html }

    public class RichEditControl : UserControl
    {
        readonly RichTextBox box = new RichTextBox { Dock = DockStyle.Fill, BorderStyle = BorderStyle.None };

        public RichEditControl()
        {
            Controls.Add(box);
            box.TextChanged += (s, e) => { Modified = true; OnTextChanged(e); };
        }

        [System.ComponentModel.Browsable(true)]
        public override string Text { get { return box.Text; } set { box.Text = value ?? ""; } }
        public string RtfText { get { return box.Rtf; } set { box.Rtf = value; } }
        public bool ReadOnly { get { return box.ReadOnly; } set { box.ReadOnly = value; } }
        public bool Modified { get; set; }
        public API.Native.Document Document { get { return new API.Native.Document(this); } }
        internal RichTextBox Box { get { return box; } }

        public void LoadDocument(string path) { LoadDocument(path, Path.GetExtension(path).Equals(".rtf", StringComparison.OrdinalIgnoreCase) ? DocumentFormat.Rtf : DocumentFormat.PlainText); }
        public void LoadDocument(string path, DocumentFormat format)
        {
            if (format == DocumentFormat.Rtf) box.LoadFile(path, RichTextBoxStreamType.RichText);
            else box.Text = File.ReadAllText(path);
            Modified = false;
        }
        public void SaveDocument(string path, DocumentFormat format)
        {
            if (format == DocumentFormat.Rtf) box.SaveFile(path, RichTextBoxStreamType.RichText);
            else File.WriteAllText(path, box.Text);
            Modified = false;
        }
        public void CreateNewDocument() { box.Clear(); Modified = false; }
    }
}

namespace DevExpress.XtraRichEdit.API.Native
{
    /// <summary>The document of a RichEditControl, reached as control.Document.</summary>
    public class Document
    {
        readonly RichEditControl owner;
        internal Document(RichEditControl owner) { this.owner = owner; }
        public string Text { get { return owner.Text; } }
        public string RtfText { get { return owner.RtfText; } set { owner.RtfText = value; } }
        public void AppendText(string text) { owner.Box.AppendText(text); }
        public void InsertText(int position, string text) { owner.Box.Select(position, 0); owner.Box.SelectedText = text; }
    }
}

namespace DevExpress.XtraRichEdit.Export.PlainText
{
    public enum ExportFinalParagraphMark { Always, Never, SelectedOnly }
}

namespace DevExpress.XtraRichEdit.Export.Rtf { internal static class NamespaceAnchor { } }
namespace DevExpress.XtraRichEdit.Model { internal static class NamespaceAnchor { } }
namespace DevExpress.XtraRichEdit.Commands { internal static class NamespaceAnchor { } }
namespace DevExpress.XtraReports.Design { internal static class NamespaceAnchor { } }
namespace DevExpress.XtraPrintingLinks { internal static class NamespaceAnchor { } }
