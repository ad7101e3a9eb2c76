/*
 * The static constructor runs once per process, on the first call into Entorno: it deletes and
 * recreates a temp folder with the subfolders the code writes to, makes it the working folder, and
 * writes a fresh self-signed certificate to cert/<Ruc>.pfx protected by "clave". Preparar does
 * nothing itself; calling it only forces that constructor to run before a test touches relative
 * paths. Reading the constant Ruc does not trigger it, since constants are inlined at compile
 * time. Datos is resolved from the assembly's location, so it stays valid after the working folder
 * changes.
 */
using System;
using System.IO;
using Org.BouncyCastle.Asn1.X509;
using Org.BouncyCastle.Crypto.Generators;
using Org.BouncyCastle.Crypto.Operators;
using Org.BouncyCastle.Crypto;
using Org.BouncyCastle.Math;
using Org.BouncyCastle.Pkcs;
using Org.BouncyCastle.Security;
using Org.BouncyCastle.X509;

namespace SpmInvoiceTests
{
    /// <summary>
    /// What every test needs: a fresh working folder with the folders the code writes to (the settings'
    /// relative folders and, through MONO_IOMAP=all, C:\Torberio-Data\CPE\PDF\ and
    /// C:\users\operador\), and the company's test certificate in the "Certificados" folder.
    /// </summary>
    static class Entorno
    {
        public static readonly string Datos = Path.Combine(Path.GetDirectoryName(typeof(Entorno).Assembly.Location), "Datos");
        public const string Ruc = "20000000001";

        static Entorno()
        {
            string carpeta = Path.Combine(Path.GetTempPath(), "SpmInvoiceTests");
            // Wiping the folder first means outputs of an earlier run cannot satisfy checks such
            // as the single .bmp match.
            if (Directory.Exists(carpeta)) Directory.Delete(carpeta, true);
            foreach (string d in new[] { "txt", "xml", "pdf", "cert", "C:/Torberio-Data/CPE/PDF", "C:/users/operador" })
                Directory.CreateDirectory(Path.Combine(carpeta, d));
            Environment.CurrentDirectory = carpeta;
            // The path is relative, so this must follow the working-folder change; the password
            // must match the one FacturacionTests opens the file with.
            CrearCertificado(Path.Combine("cert", Ruc + ".pfx"), "clave");
        }

        public static void Preparar() { }

        /// <summary>A self-signed RSA certificate with its key, as the company's PKCS#12 file.</summary>
        static void CrearCertificado(string ruta, string clave)
        {
            var generador = new RsaKeyPairGenerator();
            generador.Init(new KeyGenerationParameters(new SecureRandom(), 2048));
            AsymmetricCipherKeyPair llaves = generador.GenerateKeyPair();
            var certificado = new X509V3CertificateGenerator();
            var nombre = new X509Name("CN=" + Ruc);
            certificado.SetSerialNumber(BigInteger.One);
            certificado.SetIssuerDN(nombre);
            certificado.SetSubjectDN(nombre);
            certificado.SetNotBefore(DateTime.UtcNow.AddDays(-1));
            certificado.SetNotAfter(DateTime.UtcNow.AddYears(1));
            certificado.SetPublicKey(llaves.Public);
            // Issuer and subject are the same name and the certificate is signed with its own
            // private key, which makes it self-signed.
            X509Certificate firmado = certificado.Generate(new Asn1SignatureFactory("SHA256WITHRSA", llaves.Private));
            Pkcs12Store almacen = new Pkcs12StoreBuilder().Build();
            almacen.SetKeyEntry("firma", new AsymmetricKeyEntry(llaves.Private), new[] { new X509CertificateEntry(firmado) });
            using (var archivo = File.Create(ruta))
                almacen.Save(archivo, clave.ToCharArray(), new SecureRandom());
        }
    }
}
