using System;
using System.Configuration;
using System.Security.Cryptography;
using System.Security.Cryptography.X509Certificates;
using System.Security.Cryptography.Xml;
using System.Xml;

namespace SPM
{
    public partial class GenerarXML
    {
        /// <summary>
        /// Turns a date written by the machine's culture (as DataTable and ToShortDateString give
        /// it) into the UBL form yyyy-MM-dd.
        /// </summary>
        public string FormatYYYYMMDD(string fecha)
        {
            return Convert.ToDateTime(fecha).ToString("yyyy-MM-dd");
        }

        /// <summary>
        /// Signs the saved UBL file in place with the issuing company's certificate: the
        /// "Certificados" folder setting holds one PKCS#12 file per company named by its RUC
        /// (20000000001.pfx), opened with the "ClaveCertificado" setting. The enveloped signature
        /// (Id "S" + document number, as cac:Signature points to it) goes into the last
        /// ext:UBLExtension/ext:ExtensionContent, which the document leaves empty for it.
        /// </summary>
        public void FirmarXML(string ruc, string rutaXml, string nombreArchivo, string numeroDocumento, string tipoDocumento, string idFirma)
        {
            string rutaCertificado = ConfigurationSettings.AppSettings["Certificados"].ToString().Trim() + "\\" + ruc + ".pfx";
            string clave = ConfigurationSettings.AppSettings["ClaveCertificado"];
            X509Certificate2 certificado = new X509Certificate2(rutaCertificado, clave, X509KeyStorageFlags.Exportable);

            XmlDocument documento = new XmlDocument();
            documento.PreserveWhitespace = true;
            documento.Load(rutaXml);

            XmlNamespaceManager ns = new XmlNamespaceManager(documento.NameTable);
            ns.AddNamespace("ext", "urn:oasis:names:specification:ubl:schema:xsd:CommonExtensionComponents-2");
            XmlNodeList contenidos = documento.SelectNodes("//ext:UBLExtensions/ext:UBLExtension/ext:ExtensionContent", ns);
            if (contenidos.Count == 0)
                throw new InvalidOperationException("El documento " + nombreArchivo + " no tiene ext:ExtensionContent para la firma");
            XmlNode contenido = contenidos[contenidos.Count - 1];

            SignedXml firmado = new SignedXml(documento);
            firmado.SigningKey = certificado.GetRSAPrivateKey();
            firmado.SignedInfo.CanonicalizationMethod = SignedXml.XmlDsigC14NTransformUrl;
            firmado.SignedInfo.SignatureMethod = SignedXml.XmlDsigRSASHA256Url;

            Reference referencia = new Reference("");
            referencia.DigestMethod = SignedXml.XmlDsigSHA256Url;
            referencia.AddTransform(new XmlDsigEnvelopedSignatureTransform());
            firmado.AddReference(referencia);

            KeyInfo datosClave = new KeyInfo();
            datosClave.AddClause(new KeyInfoX509Data(certificado));
            firmado.KeyInfo = datosClave;
            firmado.Signature.Id = "S" + idFirma;
            firmado.ComputeSignature();

            contenido.RemoveAll();
            contenido.AppendChild(documento.ImportNode(firmado.GetXml(), true));
            documento.Save(rutaXml);
        }
    }
}
