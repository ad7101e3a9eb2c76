// Stand-in for the Excel automation server (ProgId "Excel.Application") that 006 creates late-bound
// with CreateObject (KardexAlmacen) only to read Version: above 11 the screen exports .xlsx, otherwise
// .xls. There is no Excel here; the workbook is written by the grid's own export, which writes the
// .xlsx format, so this server reports a version of that generation. 006's CreateObject finds the
// class by its ProgId attribute.
using System.Runtime.InteropServices;

namespace ExcelAutomation
{
    [ComVisible(true), ProgId("Excel.Application")]
    public class ExcelApplication
    {
        /// <summary>"16.0": the workbook format (.xlsx) the export writes.</summary>
        public string Version { get { return "16.0"; } }
        public bool Visible { get; set; }
        public void Quit() { }
    }
}
