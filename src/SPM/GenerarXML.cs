/*
 * Declares state for this partial class: one image held statically and two string settings kept
 * per instance.
 */
using DevExpress.XtraReports.UI;
using iTextSharp.text;
using iTextSharp.text.pdf;
using BRITELIX;
using SPMBL;
using System.Windows.Forms;
using System.Drawing;
using ICSharpCode.SharpZipLib.Zip;

namespace SPM
{
    public partial class GenerarXML
    {
        /// <summary>
        /// Static, so every instance reads and replaces the same image.
        /// </summary>
        public static System.Drawing.Image pTexto { get; set; }
        public string CadConexion { get; set; }
        public string TipoVenta { get; set; }
    }
}
