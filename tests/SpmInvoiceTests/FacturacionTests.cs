/*
 * Drives the invoice pipeline from the sample factura.txt: Helper loads the text into a DataSet
 * and saves it to HDocumento and DDocumento, GenerarXML writes signed XML for an invoice, a credit
 * note and a daily summary and builds the hash text and QR, and both GenerarPDF classes render
 * PDFs, one from the DataSet and one from the database. The loaded sample is cached in cargada and
 * copied per test, so a test can change rows freely. Every path is relative to Entorno's working
 * folder, so Entorno.Preparar must run before the first file access.
 */
using System;
using System.Configuration;
using System.Data;
using System.Data.SqlClient;
using System.IO;
using System.Security.Cryptography.X509Certificates;
using System.Security.Cryptography.Xml;
using System.Text;
using System.Xml;
using SPM;
using Xunit;

namespace SpmInvoiceTests
{
    public class FacturacionTests
    {
        /// <summary>
        /// The name is RUC, type, series and number joined by dashes; it serves as the txt, xml and
        /// pdf file name and is expected back as vcNomArchivo.
        /// </summary>
        const string Nombre = "20000000001-01-F001-123";
        static DataSet cargada;

        /// <summary>Loads the sample invoice text file (as if dropped in the TXT folder) with Helper.</summary>
        static DataSet Cargar(out DataSet retorno)
        {
            Entorno.Preparar();
            // Overwriting is needed because both the first Factura call and the loading test copy
            // the file within the same process.
            File.Copy(Path.Combine(Entorno.Datos, "factura.txt"), "txt/" + Nombre + ".txt", true);
            var helper = new Helper();
            DataSet ds = helper.DefineDatasetSUNAT();
            // The load fills ds in place; what the method returns comes out through retorno, which
            // the loading test checks has two tables.
            retorno = helper.CargaLaFacturaTxtAlDataSet("txt\\" + Nombre + ".txt", ds);
            return ds;
        }

        /// <summary>The loaded sample (loaded once), copied for each test.</summary>
        static DataSet Factura()
        {
            // The returned set is discarded, and caching means the text is loaded, and its rows
            // saved, at most once per process for Factura's callers.
            if (cargada == null) cargada = Cargar(out _);
            // Copy gives each test its own tables, so edits such as the credit-note fields never
            // reach cargada.
            DataSet ds = cargada.Copy();
            // Columns the text file does not carry; the program fills them from the database.
            DataRow cab = ds.Tables[0].Rows[0];
            // vcIGV is the invoice's IGV amount (18% of its taxed 100.00), which GenerarPDF prints under IGV and GenerarXML writes as the tax amount.
            cab["Porc_Impuesto"] = 18m; cab["vcIGV"] = Math.Round((double)cab["vcMontoGravado"] * 0.18, 2); cab["IMPORTE_ICBPER"] = 0m;
            cab["FlagTransferenciaGratuita"] = "N"; cab["formaPagoDias"] = "001";
            // The words match the 118.00 total; fnXmL is expected to write them prefixed with "SON
            // ".
            cab["MontoLetra"] = "CIENTO DIECIOCHO CON 00/100 SOLES";
            foreach (DataRow linea in ds.Tables[1].Rows) { linea["flag_inafecto"] = "N"; linea["FlagTransferenciaGratuitaD"] = "N"; }
            return ds;
        }

        static string Conexion => ConfigurationManager.ConnectionStrings["SPM"].ConnectionString;

        /// <summary>
        /// Whitespace is preserved because reformatting would change the signed digest;
        /// CheckSignature with true checks only the signature value, not the certificate's chain,
        /// which a self-signed certificate would fail. The signature must also sit inside
        /// ExtensionContent.
        /// </summary>
        static XmlDocument FirmadoValido(string archivo)
        {
            var doc = new XmlDocument { PreserveWhitespace = true };
            doc.Load(Path.Combine("xml", archivo + ".XML"));
            var firma = (XmlElement)doc.GetElementsByTagName("Signature", SignedXml.XmlDsigNamespaceUrl)[0];
            Assert.Equal("ExtensionContent", firma.ParentNode.LocalName);
            var signed = new SignedXml(doc);
            signed.LoadXml(firma);
            var certificado = new X509Certificate2(Path.Combine("cert", Entorno.Ruc + ".pfx"), "clave");
            Assert.True(signed.CheckSignature(certificado, true));
            return doc;
        }

        [Fact]
        public void CargaLaFacturaTxtYGuardaSusLineas()
        {
            using (var cn = new SqlConnection(Conexion))
            {
                cn.Open();
                // Clearing any header from an earlier run lets the query below find exactly one
                // row.
                new SqlCommand("DELETE FROM HDocumento WHERE cTipoDocumentoEmisor = '01' AND cNumeroDocumento = 'F001-123'", cn).ExecuteNonQuery();
            }

            DataSet ds = Cargar(out DataSet retorno);

            Assert.Equal(2, retorno.Tables.Count); // GuardarDocBD ran to its end
            DataRow cab = ds.Tables[0].Rows[0];
            Assert.Equal(Nombre, cab["vcNomArchivo"]);
            Assert.Equal(118d, cab["vcImporteTotal"]);
            Assert.Equal(new[] { "CUADERNO A4", "LAPICERO AZUL" }, new[] { ds.Tables[1].Rows[0]["vcDescripcionItem"], ds.Tables[1].Rows[1]["vcDescripcionItem"] });
            using (var cn = new SqlConnection(Conexion))
            // The header is stored, with its file name and total, and its two lines refer to it.
            using (var cmd = new SqlCommand("SELECT h.vcNomArchivo, h.vcImporteTotal, (SELECT COUNT(*) FROM DDocumento d WHERE d.cTipoDocumentoEmisor = @tipo AND d.cNumeroDocumento = @numero) AS lineas, " +
                "(SELECT COUNT(*) FROM DDocumento d WHERE d.IDDocumento = h.IDDocumento) AS suyas " +
                "FROM HDocumento h WHERE h.cTipoDocumentoEmisor = @tipo AND h.cNumeroDocumento = @numero", cn))
            {
                cmd.Parameters.AddWithValue("@tipo", "01");
                cmd.Parameters.AddWithValue("@numero", "F001-123");
                cn.Open();
                using (var dr = cmd.ExecuteReader())
                {
                    Assert.True(dr.Read());
                    Assert.Equal(Nombre, dr["vcNomArchivo"]);
                    // Converting with the invariant culture keeps the comparison independent of
                    // the machine's decimal separator.
                    Assert.Equal(118d, Convert.ToDouble(dr["vcImporteTotal"], System.Globalization.CultureInfo.InvariantCulture));
                    // lineas counts lines by type and number, suyas by the header's generated
                    // IDDocumento; 2 for both shows the lines point at this header.
                    Assert.Equal(2, Convert.ToInt32(dr["lineas"]));
                    Assert.Equal(2, Convert.ToInt32(dr["suyas"]));
                }
            }
        }

        [Fact]
        public void FnXmLEscribeFacturaYNotaDeCreditoFirmadas()
        {
            DataSet ds = Factura();
            ds.Tables[0].Rows[0]["vcOtrosCargos"] = "0";
            Assert.True(new GenerarXML().fnXmL(Nombre, ds));
            XmlDocument factura = FirmadoValido(Nombre);
            Assert.Equal("Invoice", factura.DocumentElement.LocalName);
            Assert.Single(factura.GetElementsByTagName("LegalMonetaryTotal", "urn:oasis:names:specification:ubl:schema:xsd:CommonAggregateComponents-2"));
            Assert.Single(factura.GetElementsByTagName("PayableAmount", "urn:oasis:names:specification:ubl:schema:xsd:CommonBasicComponents-2"));
            Assert.Contains("SON CIENTO DIECIOCHO CON 00/100 SOLES", factura.InnerXml);
            // The signature's Id is "S" followed by the series and number.
            Assert.Equal("S" + "F001-123", factura.GetElementsByTagName("Signature", SignedXml.XmlDsigNamespaceUrl)[0].Attributes["Id"].Value);

            DataRow cab = ds.Tables[0].Rows[0];
            // Type 07 with a referenced invoice and a reason turns the same rows into a credit
            // note under a new file name.
            cab["cTipoDocumentoEmisor"] = "07"; cab["cNumeroDocumento"] = "FC01-7"; cab["cCodigoTipoNota"] = "01";
            cab["vcSerieNumeroDocumentoModifica"] = "F001-123"; cab["vcTipoDocumentoModifica"] = "01"; cab["vcMotivoSustento"] = "ANULACION";
            Assert.True(new GenerarXML().fnXmL("20000000001-07-FC01-7", ds));
            XmlDocument nota = FirmadoValido("20000000001-07-FC01-7");
            Assert.Equal("CreditNote", nota.DocumentElement.LocalName);
            Assert.Equal(2, nota.GetElementsByTagName("CreditNoteLine", "urn:oasis:names:specification:ubl:schema:xsd:CommonAggregateComponents-2").Count);
            // The tax-exclusive amount is the taxed 100.00; adding the 18.00 IGV gives the 118.00
            // total.
            Assert.Equal("100.00", nota.GetElementsByTagName("TaxExclusiveAmount", "urn:oasis:names:specification:ubl:schema:xsd:CommonBasicComponents-2")[0].InnerText);
        }

        [Fact]
        public void FnXmLEscribeElResumenDiarioFirmado()
        {
            DataSet ds = Factura();
            DataRow cab = ds.Tables[0].Rows[0];
            cab["cTipoDocumentoEmisor"] = "RC"; cab["cNumeroDocumento"] = "RC-20261214-1";
            // Delete only marks the row; AcceptChanges removes it, leaving one line, where a
            // marked row left in Rows would throw on read.
            ds.Tables[1].Rows[1].Delete();
            DataRow linea = ds.Tables[1].Rows[0];
            // The line's description carries the serial B001, which the summary is expected to
            // write as DocumentSerialID.
            linea["cOrdenItem"] = "03"; linea["vcDescripcionItem"] = "B001"; linea["vcCantidadItem"] = "1"; linea["cUnidadMedida"] = "5";
            ds.AcceptChanges();

            Assert.True(new GenerarXML().fnXmL("20000000001-RC-20261214-1", ds));
            XmlDocument resumen = FirmadoValido("20000000001-RC-20261214-1");
            Assert.Equal("SummaryDocuments", resumen.DocumentElement.LocalName);
            Assert.Contains("<sac:DocumentSerialID>B001</sac:DocumentSerialID>", resumen.InnerXml);
        }

        [Fact]
        public void FnHashDevuelveElQrDelArchivoFirmadoYFnGetHashTextoSuTexto()
        {
            // fnGetHashTexto and fnHash read the signed file, so fnXmL must run first.
            Assert.True(new GenerarXML().fnXmL(Nombre, Factura()));
            string ruta = "xml\\" + Nombre + ".XML";

            string texto = new GenerarXML().fnGetHashTexto(ruta, Nombre);
            System.Drawing.Image qr = new GenerarXML().fnHash(ruta, Nombre);

            // Fields joined by |: RUC, type, series, number, IGV 18.00, total 118.00, today's date
            // as the issue date, the buyer's document type 6 and number, then an empty last field.
            Assert.Equal("20000000001|01|F001|123|18.00|118.00|" + DateTime.Now.ToString("yyyy-MM-dd") + "|6|20100000002|", texto);
            // Image.Save goes to libgdiplus, which MONO_IOMAP does not reach: the name keeps its backslash.
            Assert.Single(Directory.GetFiles(".", "pdf*F001-123.bmp", SearchOption.AllDirectories));
            // The QR image must decode to the same text fnGetHashTexto returned.
            var leido = new ZXing.BarcodeReader().Decode((System.Drawing.Bitmap)qr);
            Assert.Equal(texto, leido.Text);
        }

        /// <summary>
        /// Checks the header and that there is exactly one page, then returns page 1's raw content
        /// stream decoded as Latin-1, where shown text appears as literal strings such as (118.00).
        /// </summary>
        static string TextoDelPdf(byte[] pdf)
        {
            Assert.Equal("%PDF", Encoding.ASCII.GetString(pdf, 0, 4));
            var lector = new iTextSharp.text.pdf.PdfReader(pdf);
            Assert.Equal(1, lector.NumberOfPages);
            return Encoding.GetEncoding("iso-8859-1").GetString(lector.GetPageContent(1));
        }

        [Fact]
        public void GenerarPdfDeSpmEscribeLaFacturaDelDataSet()
        {
            // fnGeneraPDF returns the bytes and also writes them under the fixed PDF folder, which
            // resolves inside the working folder.
            byte[] pdf = new SPM.GenerarPDF().fnGeneraPDF(Nombre, Factura());

            Assert.Equal(pdf, File.ReadAllBytes("C:/Torberio-Data/CPE/PDF/" + Nombre + ".pdf"));
            string texto = TextoDelPdf(pdf);
            Assert.Contains("(F001-123)", texto);
            Assert.Contains("(118.00)", texto);
            // 18.00 is Factura's vcIGV: 18 % of the taxed 100.00.
            Assert.Contains("(18.00)", texto);   // the IGV
        }

        [Fact]
        public void GenerarPdfDeUtilitariosEscribeLaFacturaDeLaBase()
        {
            Entorno.Preparar();
            // Lines are deleted before their header.
            const string borrar = "DELETE FROM DDocumento WHERE cTipoDocumentoEmisor = '01' AND cNumeroDocumento = 'F001-124'; " +
                "DELETE FROM HDocumento WHERE cTipoDocumentoEmisor = '01' AND cNumeroDocumento = 'F001-124'";
            int id;
            using (var cn = new SqlConnection(Conexion))
            {
                cn.Open();
                new SqlCommand(borrar, cn).ExecuteNonQuery();
                // MAX(IDDocumento) in the same batch returns this row's id when no other insert
                // comes in between.
                var cab = new SqlCommand("INSERT INTO HDocumento (cFechaEmision, cRucEmisor, vcRazonSocialEmisor, cTipoDocumentoEmisor, cNumeroDocumento, " +
                    "vcRucAdquiriente, cTipoDocumentoAdquiriente, vcRazonSocialAdquiriente, vcMontoGravado, vcMontoInafecto, vcImporteTotal, vcMontoDescuento, " +
                    "cTipoMoneda, vcNomArchivo, vcDireccionAdquiriente) VALUES (@fecha, @ruc, 'EMPRESA EJEMPLO S.A.C.', '01', 'F001-124', '20100000002', '6', " +
                    "'CLIENTE PRUEBA S.A.', '100.00', '0.00', '118.00', '0.00', 'PEN', @archivo, 'AV. LIMA 123'); SELECT MAX(IDDocumento) FROM HDocumento", cn);
                cab.Parameters.AddWithValue("@fecha", DateTime.Today.ToString("yyyy-MM-dd"));
                cab.Parameters.AddWithValue("@ruc", Entorno.Ruc);
                cab.Parameters.AddWithValue("@archivo", "20000000001-01-F001-124");
                id = Convert.ToInt32(cab.ExecuteScalar());
                var lin = new SqlCommand("INSERT INTO DDocumento (IDDetalle, IDDocumento, cTipoDocumentoEmisor, cNumeroDocumento, cOrdenItem, vcDescripcionItem, vcCantidadItem, " +
                    "vcValorUnitario, vcValorVentaUnitarioSigv, vcValorVentaItemCigv, vcMontoDescuentoItem) VALUES (1, @id, '01', 'F001-124', 'P001', 'CUADERNO A4', '2', '50.00', '100.00', '118.00', '0.00')", cn);
                lin.Parameters.AddWithValue("@id", id);
                lin.ExecuteNonQuery();
            }

            byte[] pdf = new Utilitarios.GenerarPDF().fnGeneraPDF(id, Conexion);

            string texto = TextoDelPdf(pdf);
            Assert.Contains("(F001-124)", texto);
            Assert.Contains("(118.00)", texto);
            // The header insert sets no amount in words, so Utilitarios must produce them from the
            // 118.00 total.
            Assert.Contains("CIENTO DIECIOCHO CON 00/100 SOLES", texto);
            // An id that matches no header makes fnGeneraPDF return null rather than throw.
            Assert.Null(new Utilitarios.GenerarPDF().fnGeneraPDF(-1, Conexion));
            using (var cn = new SqlConnection(Conexion)) { cn.Open(); new SqlCommand(borrar, cn).ExecuteNonQuery(); }
        }
    }
}
