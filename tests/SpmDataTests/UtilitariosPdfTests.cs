/*
 * Saves a header with no DDocumento lines through HDocumentoBL, asks Utilitarios.GenerarPDF for
 * its PDF by IDDocumento, checks the bytes open with the PDF signature, and deletes the header in
 * finally even when generation throws.
 */
using System;
using System.Configuration;
using System.IO;
using System.Linq;
using System.Text;
using BRITELIX;
using SPMBL;
using Xunit;

namespace SpmDataTests
{
    /// <summary>005's invoice PDF of a document saved through 009, as the README's example prints it.</summary>
    public class UtilitariosPdfTests
    {
        [Fact]
        public void PdfDeUnDocumentoGuardadoSinDocumentoModificado()
        {
            // fnGeneraPDF writes below the fixed folder C:\Torberio-Data\CPE\PDF\ (MONO_IOMAP=all: it must exist below the working folder).
            string carpeta = Path.Combine(Path.GetTempPath(), "UtilitariosPdfTests");
            // On Unix a drive-letter path is not rooted, so Path.Combine nests it inside the temp
            // folder; on Windows it would return the absolute path instead.
            Directory.CreateDirectory(Path.Combine(carpeta, "C:/Torberio-Data/CPE/PDF"));
            // The working folder is process-wide, so every relative write after this lands under
            // carpeta.
            Environment.CurrentDirectory = carpeta;
            string numero = "P001-" + (Environment.TickCount & 0xFFFFF);
            var doc = new HDocumentoBE
            {
                cTipoDocumentoEmisor = "01", cNumeroDocumento = numero, cFechaEmision = "2024-05-31", cRucEmisor = "20000000001",
                vcRucAdquiriente = "20100000002", cTipoDocumentoAdquiriente = "6", vcRazonSocialAdquiriente = "CLIENTE PDF",
                vcMontoGravado = "100.00", vcMontoDescuento = "0.00", vcImporteTotal = "118.00", cTipoMoneda = "PEN", vcNomArchivo = "pdf-" + numero,
                dtFechaCreacion = DateTime.Now, dtFechaProceso = DateTime.Now, dtFechaEnvioEMail = DateTime.Now,
            };
            var bl = new HDocumentoBL();
            int id = bl.fnInsUpdHDocumento(doc).Single().IDDocumento;   // vcSerieNumeroDocumentoModifica stays ''
            try
            {
                byte[] pdf = new Utilitarios.GenerarPDF().fnGeneraPDF(id, ConfigurationManager.ConnectionStrings["SPM"].ConnectionString);
                // Every PDF file begins with the four ASCII bytes %PDF.
                Assert.Equal("%PDF", Encoding.ASCII.GetString(pdf, 0, 4));
            }
            finally
            {
                // The delete matches on type and number; the dates are set only so SqlClient
                // accepts the entity.
                bl.fnDelHDocumento(new HDocumentoBE { cTipoDocumentoEmisor = "01", cNumeroDocumento = numero, dtFechaCreacion = DateTime.Now, dtFechaProceso = DateTime.Now, dtFechaEnvioEMail = DateTime.Now });
            }
        }
    }
}
