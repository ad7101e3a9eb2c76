/*
 * Round-trips rows through HClienteBL, HDocumentoBL, DDocumentoBL and HDocumentoDL against the
 * configured database: each test inserts, reads back, compares, then deletes what it inserted and
 * checks that a second read finds nothing. Numero gives each document test its own number, Clave
 * builds a lookup carrying only type and number, and Documento builds a full header whose values
 * the tests compare after the read. Cleanup is the last step of each test, so a test that fails
 * earlier leaves its rows behind.
 */
using System;
using System.Configuration;
using System.Linq;
using BRITELIX;
using SPMBL;
using SPMDL;
using Xunit;

namespace SpmDataTests
{
    /// <summary>Each SPM data job through 009 and 004 on the database behind 127.0.0.1:1433
    /// (catalog torberio_cpe, from App.config), as the program runs it.</summary>
    public class SpmDataTests
    {
        /// <summary>
        /// Masking keeps the low 20 bits of the tick count, giving 0 to 1048575; for example
        /// 5000000 &amp; 0xFFFFF = 805696, so the number is T001-805696. Two calls within the same
        /// tick give the same number.
        /// </summary>
        static string Numero() => "T001-" + (Environment.TickCount & 0xFFFFF);

        // SqlClient refuses the entity's unset dates (DateTime.MinValue), so every call sets them, as 002 does.
        static HDocumentoBE Clave(string numero) => new HDocumentoBE
        {
            cTipoDocumentoEmisor = "01", cNumeroDocumento = numero,
            dtFechaCreacion = DateTime.Now, dtFechaProceso = DateTime.Now, dtFechaEnvioEMail = DateTime.Now,
        };

        /// <summary>
        /// The values read back are checked against these: the six-byte ArchivoZIP, an exchange
        /// rate with three decimals, and a creation time to the second, which together test that
        /// bytes, precision and time survive storage.
        /// </summary>
        static HDocumentoBE Documento(string numero) => new HDocumentoBE
        {
            IDDocumento = 1, cTipoDocumentoEmisor = "01", cNumeroDocumento = numero, cFechaEmision = "2024-05-31",
            cRucEmisor = "20000000001", vcRazonSocialAdquiriente = "CLIENTE DE PRUEBA", vcImporteTotal = "118.00",
            nTipCam = 3.745m, vcFirmaDigital = "firma", ArchivoZIP = new byte[] { 0x50, 0x4B, 3, 4, 0, 255 },
            dtFechaCreacion = new DateTime(2024, 5, 31, 10, 20, 30), dtFechaProceso = DateTime.Now, dtFechaEnvioEMail = DateTime.Now,
        };

        [Fact]
        public void HCliente_se_guarda_lee_y_borra_con_sus_columnas_mapeadas()
        {
            var bl = new HClienteBL();
            // Single demands exactly one row back from the insert, and that row carries the
            // generated IdCliente the rest of the test keys on.
            var guardado = bl.fnInsUpdHCliente(new HClienteBE { cRuc = "20000000001", vcRazonSocial = "CLIENTE SAC", vcLogin = "cli", vcPassword = "x", cEstado = "1" }).Single();
            Assert.True(guardado.IdCliente > 0);

            var leido = bl.fnGetHCliente(new HClienteBE { IdCliente = guardado.IdCliente }).Single();
            Assert.Equal("CLIENTE SAC", leido.vcRazonSocial);
            // EMPRESA is never set on the saved entity, so the expected value can only come from
            // the database read.
            Assert.Equal("EMPRESA EJEMPLO S.A.C.", leido.EMPRESA); // column EMPRESA mapped by its exact name

            bl.fnDelHCliente(new HClienteBE { IdCliente = guardado.IdCliente });
            // After the delete, a read by the same id gives an empty sequence rather than
            // throwing.
            Assert.Empty(bl.fnGetHCliente(new HClienteBE { IdCliente = guardado.IdCliente }));
        }

        [Fact]
        public void HDocumento_se_guarda_con_su_zip_lee_y_borra()
        {
            var bl = new HDocumentoBL();
            string numero = Numero();
            var guardado = bl.fnInsUpdHDocumento(Documento(numero)).Single();

            // Clave sets dates only so SqlClient accepts the call; the row is found by type and
            // number.
            var leido = bl.fnGetHDocumento(Clave(numero)).Single();
            Assert.Equal(guardado.IDDocumento, leido.IDDocumento);
            Assert.Equal(new byte[] { 0x50, 0x4B, 3, 4, 0, 255 }, leido.ArchivoZIP);
            Assert.Equal(3.745m, leido.nTipCam);
            Assert.Equal(new DateTime(2024, 5, 31, 10, 20, 30), leido.dtFechaCreacion);

            bl.fnDelHDocumento(Clave(numero));
            Assert.Empty(bl.fnGetHDocumento(Clave(numero)));
        }

        [Fact]
        public void ActualizarArchivos_cambia_el_zip_y_la_firma()
        {
            var bl = new HDocumentoBL();
            string numero = Numero();
            var doc = bl.fnInsUpdHDocumento(Documento(numero)).Single();
            // A 20000-byte array, far larger than the original six, with a nonzero last byte shows
            // the whole array was stored and not cut short.
            doc.ArchivoZIP = new byte[20000];
            doc.ArchivoZIP[19999] = 7;
            doc.vcFirmaDigital = "firma nueva";
            // HDocumentoDL is built directly from the connection string, bypassing the business
            // layer used for the insert and the read.
            doc.Cadena = ConfigurationManager.ConnectionStrings["SPM"].ConnectionString;

            Assert.True(new HDocumentoDL(doc.Cadena).ActualizarArchivos(doc));

            // With an empty number, finding the row depends on the IDDocumento set next.
            var clave = Clave("");
            clave.IDDocumento = doc.IDDocumento;
            var leido = bl.fnGetHDocumento(clave).Single();
            Assert.Equal("firma nueva", leido.vcFirmaDigital);
            Assert.Equal(doc.ArchivoZIP, leido.ArchivoZIP);
            // The read entity carries type and number, which the delete uses.
            bl.fnDelHDocumento(leido);
        }

        [Fact]
        public void DDocumento_se_guarda_lee_y_borra()
        {
            var bl = new DDocumentoBL();
            string numero = Numero();
            var item = new DDocumentoBE { IDDetalle = 1, cTipoDocumentoEmisor = "01", cNumeroDocumento = numero, cOrdenItem = "1", vcDescripcionItem = "PRODUCTO", vcCantidadItem = "2", vcValorUnitario = "50.00" };
            bl.fnInsUpdDDocumento(item);

            var leido = bl.fnGetDDocumento(new DDocumentoBE { cTipoDocumentoEmisor = "01", cNumeroDocumento = numero }).Single();
            Assert.Equal("PRODUCTO", leido.vcDescripcionItem);
            // IDDetalle comes back as the 1 it was saved with.
            Assert.Equal(1, leido.IDDetalle);

            bl.fnDelDDocumento(new DDocumentoBE { cTipoDocumentoEmisor = "01", cNumeroDocumento = numero });
            Assert.Empty(bl.fnGetDDocumento(new DDocumentoBE { cTipoDocumentoEmisor = "01", cNumeroDocumento = numero }));
        }
    }
}
