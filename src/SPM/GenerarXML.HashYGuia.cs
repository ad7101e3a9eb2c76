/*
 * Reads a signed UBL electronic document from disk and derives a pipe-separated summary of it; it
 * can also build a despatch advice XML text from a data object. The document kind comes only from
 * markers in the file name: "-01-" or "-03-" mean an Invoice, "-07-" a CreditNote and "-08-" a
 * DebitNote. That choice sets both the root namespace bound to the tns prefix and the XPath set
 * used to pull issuer, series, amounts, date, customer and signature nodes. fnHash turns the
 * summary into a QR bitmap, saves it as a .bmp in the folder named by the "PDF" app setting and
 * returns it. fnGetHashTexto repeats the same lookup and returns only the text.
 * GenerarGuiaFirmarXml appends a DespatchAdvice document, element by element, from a GuiaBE and
 * its shipment and line objects.
 */
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Linq;
using System.Text;
using ICSharpCode.SharpZipLib.Zip;


namespace SPM
{
    public partial class GenerarXML
    {
        /// <summary>
        /// Builds the pipe-separated summary of the document at RutaXml, encodes it as a 130 by 130
        /// QR code, writes it to disk as a bitmap and returns the image. NombreXML is used only to
        /// detect the document kind, so it must carry one of the markers "-01-", "-03-", "-07-" or
        /// "-08-". The text itself is built exactly as in fnGetHashTexto.
        /// </summary>
        public System.Drawing.Image fnHash(string RutaXml, string NombreXML)
        {
            // Forces a full garbage collection before the document is loaded; nothing in the
            // result depends on it.
            System.GC.Collect();
            // Reads the output folder for the bitmap from the "PDF" app setting, trimmed of
            // spaces. If the key is absent, the indexer yields null and ToString throws, before
            // any file is read.
            string PDF = System.Configuration.ConfigurationSettings.AppSettings["PDF"].ToString().Trim();
            string rutaXML = RutaXml;
            System.Xml.XmlDocument Doc = new System.Xml.XmlDocument();
            // Parses the whole file into memory; a missing file or malformed XML throws here.
            Doc.Load(rutaXML);
            Doc.PreserveWhitespace = true;
            // XPath matches by namespace URI, so the prefixes registered below need not match the
            // prefixes used inside the file; they only have to be bound before the
            // SelectSingleNode calls.
            System.Xml.XmlNamespaceManager ns = new System.Xml.XmlNamespaceManager(Doc.NameTable);

            // Types 01 and 03 share the Invoice root, so both take the same namespace and, further
            // down, the same paths and the same output format.
            if (NombreXML.Contains("-01-") || NombreXML.Contains("-03-"))
            {
                //tns
                ns.AddNamespace("tns", "urn:oasis:names:specification:ubl:schema:xsd:Invoice-2");
            }
            if (NombreXML.Contains("-07-"))
            {
                //tns
                ns.AddNamespace("tns", "urn:oasis:names:specification:ubl:schema:xsd:CreditNote-2");
            }
            if (NombreXML.Contains("-08-"))
            {
                //tns
                ns.AddNamespace("tns", "urn:oasis:names:specification:ubl:schema:xsd:DebitNote-2");
            }

            // These prefixes are bound for every kind; the paths below use cac, cbc, ext and ds
            // from this group.
            ns.AddNamespace("sac", "urn:sunat:names:specification:ubl:peru:schema:xsd:SunatAggregateComponents-1");
            ns.AddNamespace("cac", "urn:oasis:names:specification:ubl:schema:xsd:CommonAggregateComponents-2");
            ns.AddNamespace("cbc", "urn:oasis:names:specification:ubl:schema:xsd:CommonBasicComponents-2");
            ns.AddNamespace("udt", "urn:un:unece:uncefact:data:specification:UnqualifiedDataTypesSchemaModule:2");
            ns.AddNamespace("ccts", "urn:un:unece:uncefact:documentation:2");
            ns.AddNamespace("ext", "urn:oasis:names:specification:ubl:schema:xsd:CommonExtensionComponents-2");
            ns.AddNamespace("qdt", "urn:oasis:names:specification:ubl:schema:xsd:QualifiedDatatypes-2");
            ns.AddNamespace("ds", "http://www.w3.org/2000/09/xmldsig#");

            if (NombreXML.Contains("-01-") || NombreXML.Contains("-03-"))
            {
                //schemaLocation
                ns.AddNamespace("schemaLocation", "urn:oasis:names:specification:ubl:schema:xsd:Invoice-2 ..\\xsd\\maindoc\\UBLPE-Invoice-2.0.xsd");
            }

            if (NombreXML.Contains("-07-"))
            {
                //schemaLocation
                ns.AddNamespace("schemaLocation", "urn:oasis:names:specification:ubl:schema:xsd:Invoice-2 ..\\xsd\\maindoc\\UBLPE-CreditNote-2.0.xsd");
            }

            if (NombreXML.Contains("-08-"))
            {
                //schemaLocation
                ns.AddNamespace("schemaLocation", "urn:oasis:names:specification:ubl:schema:xsd:Invoice-2 ..\\xsd\\maindoc\\UBLPE-DebitNote-2.0.xsd");
            }

            ns.AddNamespace("xsi", "http://www.w3.org/2001/XMLSchema-instance");

            // Every node starts as null and only the branch for the detected kind fills it. For a
            // name with no marker, no branch runs, tns is never bound, and all of these stay null.
            System.Xml.XmlNode VtRuc = null;
            System.Xml.XmlNode VtTipoDocumento = null;
            System.Xml.XmlNode VtSerie = null;
            System.Xml.XmlNode VtTotalVenta = null;
            System.Xml.XmlNode VtMontoAPagar = null;
            System.Xml.XmlNode VtFechaEmision = null;
            System.Xml.XmlNode VtTipodedocumentoAdquiriente = null;
            System.Xml.XmlNode VtNumeroDocumentoAdquiriente = null;
            System.Xml.XmlNode VtFirma = null;
            System.Xml.XmlNode VtValorHashFirma = null;
            System.Xml.XmlNode VtValorFirma = null;

            if (NombreXML.Contains("-01-") || NombreXML.Contains("-03-"))
            {
                
                // Invoice paths read the issuer id through Party/PartyIdentification, which
                // differs from the paths used for credit and debit notes below.
                VtRuc = Doc.SelectSingleNode("/tns:Invoice/cac:AccountingSupplierParty/cac:Party/cac:PartyIdentification/cbc:ID", ns);
                VtTipoDocumento = Doc.SelectSingleNode("/tns:Invoice/cbc:InvoiceTypeCode", ns);
                VtSerie = Doc.SelectSingleNode("/tns:Invoice/cbc:ID", ns);
                // The value placed in the summary after the series is the document's
                // TaxTotal/TaxAmount.
                VtTotalVenta = Doc.SelectSingleNode("/tns:Invoice/cac:TaxTotal/cbc:TaxAmount", ns);
                VtMontoAPagar = Doc.SelectSingleNode("/tns:Invoice/cac:LegalMonetaryTotal/cbc:PayableAmount", ns);
                VtFechaEmision = Doc.SelectSingleNode("/tns:Invoice/cbc:IssueDate", ns);
                // Both customer variables point at the same cbc:ID node; the summary later takes
                // the type from that node's first attribute and the number from its text.
                VtTipodedocumentoAdquiriente = Doc.SelectSingleNode("/tns:Invoice/cac:AccountingCustomerParty/cac:Party/cac:PartyIdentification/cbc:ID", ns);
                VtNumeroDocumentoAdquiriente = Doc.SelectSingleNode("/tns:Invoice/cac:AccountingCustomerParty/cac:Party/cac:PartyIdentification/cbc:ID", ns);
                VtFirma = Doc.SelectSingleNode("/tns:Invoice/ext:UBLExtensions/ext:UBLExtension/ext:ExtensionContent/ds:Signature", ns);
                // Walks by position rather than by name: first child of ds:Signature, then its
                // last child, then that node's last child. Under the XML Signature layout that is
                // SignedInfo, its last Reference, and that Reference's DigestValue. If
                // ds:Signature is not found, SelectSingleNode returns null and this walk throws.
                VtValorHashFirma = VtFirma.FirstChild.LastChild.LastChild;
                VtValorFirma = Doc.SelectSingleNode("/tns:Invoice/ext:UBLExtensions/ext:UBLExtension/ext:ExtensionContent/ds:Signature", ns);
                // The sibling right after the first child of ds:Signature is, under the XML
                // Signature layout, the SignatureValue element.
                VtValorFirma = VtValorFirma.FirstChild.NextSibling;
            }

            if (NombreXML.Contains("-07-"))
            {

                // Credit notes read the issuer and the customer from CustomerAssignedAccountID and
                // AdditionalAccountID directly under the party elements, not through
                // Party/PartyIdentification. No type-code node is read; the summary writes "07" as
                // a literal instead.
                VtRuc = Doc.SelectSingleNode("/tns:CreditNote/cac:AccountingSupplierParty/cbc:CustomerAssignedAccountID", ns);
                VtSerie = Doc.SelectSingleNode("/tns:CreditNote/cbc:ID", ns);
                VtTotalVenta = Doc.SelectSingleNode("/tns:CreditNote/cac:TaxTotal/cbc:TaxAmount", ns);
                // This selects the whole LegalMonetaryTotal element, not one amount inside it. Its
                // InnerText is the text of all its child elements joined with no separator.
                VtMontoAPagar = Doc.SelectSingleNode("/tns:CreditNote/cac:LegalMonetaryTotal", ns);
                VtFechaEmision = Doc.SelectSingleNode("/tns:CreditNote/cbc:IssueDate", ns);
                VtTipodedocumentoAdquiriente = Doc.SelectSingleNode("/tns:CreditNote/cac:AccountingCustomerParty/cbc:AdditionalAccountID", ns);
                VtNumeroDocumentoAdquiriente = Doc.SelectSingleNode("/tns:CreditNote/cac:AccountingCustomerParty/cbc:CustomerAssignedAccountID", ns);
                VtFirma = Doc.SelectSingleNode("/tns:CreditNote/ext:UBLExtensions/ext:UBLExtension/ext:ExtensionContent/ds:Signature", ns);
                VtValorHashFirma = VtFirma.FirstChild.LastChild.LastChild;
                VtValorFirma = Doc.SelectSingleNode("/tns:CreditNote/ext:UBLExtensions/ext:UBLExtension/ext:ExtensionContent/ds:Signature", ns);
                VtValorFirma = VtValorFirma.FirstChild.NextSibling;
            }

            if (NombreXML.Contains("-08-"))
            {

                // Debit notes use the same party layout as credit notes; the summary writes "08"
                // as a literal type code.
                VtRuc = Doc.SelectSingleNode("/tns:DebitNote/cac:AccountingSupplierParty/cbc:CustomerAssignedAccountID", ns);
                VtSerie = Doc.SelectSingleNode("/tns:DebitNote/cbc:ID", ns);
                VtTotalVenta = Doc.SelectSingleNode("/tns:DebitNote/cac:TaxTotal/cbc:TaxAmount", ns);
                // As with the credit note, InnerText of RequestedMonetaryTotal joins the text of
                // all its children.
                VtMontoAPagar = Doc.SelectSingleNode("/tns:DebitNote/cac:RequestedMonetaryTotal", ns);
                VtFechaEmision = Doc.SelectSingleNode("/tns:DebitNote/cbc:IssueDate", ns);
                VtTipodedocumentoAdquiriente = Doc.SelectSingleNode("/tns:DebitNote/cac:AccountingCustomerParty/cbc:AdditionalAccountID", ns);
                VtNumeroDocumentoAdquiriente = Doc.SelectSingleNode("/tns:DebitNote/cac:AccountingCustomerParty/cbc:CustomerAssignedAccountID", ns);
                VtFirma = Doc.SelectSingleNode("/tns:DebitNote/ext:UBLExtensions/ext:UBLExtension/ext:ExtensionContent/ds:Signature", ns);
                VtValorHashFirma = VtFirma.FirstChild.LastChild.LastChild;
                VtValorFirma = Doc.SelectSingleNode("/tns:DebitNote/ext:UBLExtensions/ext:UBLExtension/ext:ExtensionContent/ds:Signature", ns);
                VtValorFirma = VtValorFirma.FirstChild.NextSibling;
            }

            // Stays empty when the file name carries no known marker, because none of the branches
            // below runs.
            string datosQR = "";

            if (NombreXML.Contains("-01-") || NombreXML.Contains("-03-"))
            {
                // Each field is followed by a pipe, and the dash in the series is also turned into
                // a pipe. For an issuer 20100000001, type 01, ID F001-123, TaxAmount 18.00 and
                // PayableAmount 118.00, the text starts "20100000001|01|F001|123|18.00|118.00|",
                // then the IssueDate text and a pipe. Any null node throws on InnerText.
                datosQR = VtRuc.InnerText
                        + "|" + VtTipoDocumento.InnerText
                        + "|" + VtSerie.InnerText.Replace("-", "|")
                        + "|" + VtTotalVenta.InnerText
                        + "|" + VtMontoAPagar.InnerText
                        + "|" + VtFechaEmision.InnerText
                        + "|";
                // The customer document type is the value of the first attribute on the customer
                // cbc:ID element, so it depends on attribute order in the file. The finished
                // string ends with a pipe after the customer number.
                datosQR += VtTipodedocumentoAdquiriente.Attributes[0].Value
                        + "|" + VtNumeroDocumentoAdquiriente.InnerText
                        + "|";
            }

            if (NombreXML.Contains("-07-"))
            {
                // Same layout as the invoice summary, but the type code is the fixed text "07".
                // The customer type comes from the text of AdditionalAccountID, not from an
                // attribute.
                datosQR = VtRuc.InnerText
                        + "|07|"
                        + VtSerie.InnerText.Replace("-", "|")
                        + "|" + VtTotalVenta.InnerText
                        + "|" + VtMontoAPagar.InnerText
                        + "|" + VtFechaEmision.InnerText
                        + "|";
                datosQR += VtTipodedocumentoAdquiriente.InnerText
                        + "|" + VtNumeroDocumentoAdquiriente.InnerText
                        + "|";
            }

            if (NombreXML.Contains("-08-"))
            {
                // Same as the credit note summary, with the fixed type code "08".
                datosQR = VtRuc.InnerText
                        + "|08|"
                        + VtSerie.InnerText.Replace("-", "|")
                        + "|" + VtTotalVenta.InnerText
                        + "|" + VtMontoAPagar.InnerText
                        + "|" + VtFechaEmision.InnerText
                        + "|";
                datosQR += VtTipodedocumentoAdquiriente.InnerText
                        + "|" + VtNumeroDocumentoAdquiriente.InnerText
                        + "|";
            }

            // Hints for the QR encoder: the text is encoded as UTF-8 at error-correction level Q.
            Dictionary<iTextSharp.text.pdf.qrcode.EncodeHintType, object> hints = new Dictionary<iTextSharp.text.pdf.qrcode.EncodeHintType, object>()
            {
                { iTextSharp.text.pdf.qrcode.EncodeHintType.CHARACTER_SET, "UTF-8" },
                { iTextSharp.text.pdf.qrcode.EncodeHintType.ERROR_CORRECTION, iTextSharp.text.pdf.qrcode.ErrorCorrectionLevel.Q }
            };

            // Requests a 130 by 130 barcode for the summary text; the image actually returned sets
            // the size used below.
            iTextSharp.text.pdf.BarcodeQRCodeQR qrcode = new iTextSharp.text.pdf.BarcodeQRCodeQR(datosQR, 130, 130, hints);
            System.Drawing.Image imagenQR = qrcode.GetImage();
            // Copies the QR image into a new bitmap of the same width and height, drawn at its
            // original position and scale.
            var bitmap = new Bitmap(imagenQR);
            int width = bitmap.Width;
            int height = bitmap.Height;
            var res = new Bitmap(width, height);
            var g = Graphics.FromImage(res);
            g.ScaleTransform(1f, 1f);
            g.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.HighQuality;
            // Nearest-neighbour interpolation keeps the QR modules as hard-edged black and white
            // blocks instead of blending their borders.
            g.InterpolationMode = System.Drawing.Drawing2D.InterpolationMode.NearestNeighbor;
            g.PixelOffsetMode = System.Drawing.Drawing2D.PixelOffsetMode.HighQuality;

            g.DrawImage(bitmap, new Point(0, 0));
            System.IO.MemoryStream ms = new System.IO.MemoryStream();
            res.Save(ms, System.Drawing.Imaging.ImageFormat.Bmp);

            // The file name is the document's cbc:ID text, for example "F001-123.bmp" inside the
            // PDF folder. A name without a marker leaves VtSerie null, and this line throws.
            res.Save(PDF + @"\" + VtSerie.InnerText + ".bmp", System.Drawing.Imaging.ImageFormat.Bmp);
            // Returns the redrawn copy, not the image produced by the encoder.
            return res;
        }

        /// <summary>
        /// Returns the same pipe-separated summary that fnHash encodes into the QR code, without
        /// building or saving any image. The lookups and the string layout are the same as in
        /// fnHash, so a change to one needs the same change in the other for both outputs to match.
        /// </summary>
        public string fnGetHashTexto(string RutaXml, string NombreXML)
        {
            System.GC.Collect();
            // The folder setting is read here too, so this method also throws when the "PDF" key
            // is absent, even though no file is written.
            string PDF = System.Configuration.ConfigurationSettings.AppSettings["PDF"].ToString().Trim();
            string rutaXML = RutaXml;
            System.Xml.XmlDocument Doc = new System.Xml.XmlDocument();
            Doc.Load(rutaXML);
            Doc.PreserveWhitespace = true;
            System.Xml.XmlNamespaceManager ns = new System.Xml.XmlNamespaceManager(Doc.NameTable);

            // Namespace binding follows the same file-name markers as in fnHash.
            if (NombreXML.Contains("-01-") || NombreXML.Contains("-03-"))
            {
                //tns
                ns.AddNamespace("tns", "urn:oasis:names:specification:ubl:schema:xsd:Invoice-2");
            }
            if (NombreXML.Contains("-07-"))
            {
                //tns
                ns.AddNamespace("tns", "urn:oasis:names:specification:ubl:schema:xsd:CreditNote-2");
            }
            if (NombreXML.Contains("-08-"))
            {
                //tns
                ns.AddNamespace("tns", "urn:oasis:names:specification:ubl:schema:xsd:DebitNote-2");
            }

            ns.AddNamespace("sac", "urn:sunat:names:specification:ubl:peru:schema:xsd:SunatAggregateComponents-1");
            ns.AddNamespace("cac", "urn:oasis:names:specification:ubl:schema:xsd:CommonAggregateComponents-2");
            ns.AddNamespace("cbc", "urn:oasis:names:specification:ubl:schema:xsd:CommonBasicComponents-2");
            ns.AddNamespace("udt", "urn:un:unece:uncefact:data:specification:UnqualifiedDataTypesSchemaModule:2");
            ns.AddNamespace("ccts", "urn:un:unece:uncefact:documentation:2");
            ns.AddNamespace("ext", "urn:oasis:names:specification:ubl:schema:xsd:CommonExtensionComponents-2");
            ns.AddNamespace("qdt", "urn:oasis:names:specification:ubl:schema:xsd:QualifiedDatatypes-2");
            ns.AddNamespace("ds", "http://www.w3.org/2000/09/xmldsig#");

            if (NombreXML.Contains("-01-") || NombreXML.Contains("-03-"))
            {
                //schemaLocation
                ns.AddNamespace("schemaLocation", "urn:oasis:names:specification:ubl:schema:xsd:Invoice-2 ..\\xsd\\maindoc\\UBLPE-Invoice-2.0.xsd");
            }

            if (NombreXML.Contains("-07-"))
            {
                //schemaLocation
                ns.AddNamespace("schemaLocation", "urn:oasis:names:specification:ubl:schema:xsd:Invoice-2 ..\\xsd\\maindoc\\UBLPE-CreditNote-2.0.xsd");
            }

            if (NombreXML.Contains("-08-"))
            {
                //schemaLocation
                ns.AddNamespace("schemaLocation", "urn:oasis:names:specification:ubl:schema:xsd:Invoice-2 ..\\xsd\\maindoc\\UBLPE-DebitNote-2.0.xsd");
            }

            ns.AddNamespace("xsi", "http://www.w3.org/2001/XMLSchema-instance");

            System.Xml.XmlNode VtRuc = null;
            System.Xml.XmlNode VtTipoDocumento = null;
            System.Xml.XmlNode VtSerie = null;
            System.Xml.XmlNode VtTotalVenta = null;
            System.Xml.XmlNode VtMontoAPagar = null;
            System.Xml.XmlNode VtFechaEmision = null;
            System.Xml.XmlNode VtTipodedocumentoAdquiriente = null;
            System.Xml.XmlNode VtNumeroDocumentoAdquiriente = null;
            System.Xml.XmlNode VtFirma = null;
            System.Xml.XmlNode VtValorHashFirma = null;
            System.Xml.XmlNode VtValorFirma = null;

            // Node selection for each kind matches fnHash path for path, including the positional
            // walks into ds:Signature.
            if (NombreXML.Contains("-01-") || NombreXML.Contains("-03-"))
            {

                VtRuc = Doc.SelectSingleNode("/tns:Invoice/cac:AccountingSupplierParty/cac:Party/cac:PartyIdentification/cbc:ID", ns);
                VtTipoDocumento = Doc.SelectSingleNode("/tns:Invoice/cbc:InvoiceTypeCode", ns);
                VtSerie = Doc.SelectSingleNode("/tns:Invoice/cbc:ID", ns);
                VtTotalVenta = Doc.SelectSingleNode("/tns:Invoice/cac:TaxTotal/cbc:TaxAmount", ns);
                VtMontoAPagar = Doc.SelectSingleNode("/tns:Invoice/cac:LegalMonetaryTotal/cbc:PayableAmount", ns);
                VtFechaEmision = Doc.SelectSingleNode("/tns:Invoice/cbc:IssueDate", ns);
                VtTipodedocumentoAdquiriente = Doc.SelectSingleNode("/tns:Invoice/cac:AccountingCustomerParty/cac:Party/cac:PartyIdentification/cbc:ID", ns);
                VtNumeroDocumentoAdquiriente = Doc.SelectSingleNode("/tns:Invoice/cac:AccountingCustomerParty/cac:Party/cac:PartyIdentification/cbc:ID", ns);
                VtFirma = Doc.SelectSingleNode("/tns:Invoice/ext:UBLExtensions/ext:UBLExtension/ext:ExtensionContent/ds:Signature", ns);
                VtValorHashFirma = VtFirma.FirstChild.LastChild.LastChild;
                VtValorFirma = Doc.SelectSingleNode("/tns:Invoice/ext:UBLExtensions/ext:UBLExtension/ext:ExtensionContent/ds:Signature", ns);
                VtValorFirma = VtValorFirma.FirstChild.NextSibling;
            }

            if (NombreXML.Contains("-07-"))
            {

                VtRuc = Doc.SelectSingleNode("/tns:CreditNote/cac:AccountingSupplierParty/cbc:CustomerAssignedAccountID", ns);
                VtSerie = Doc.SelectSingleNode("/tns:CreditNote/cbc:ID", ns);
                VtTotalVenta = Doc.SelectSingleNode("/tns:CreditNote/cac:TaxTotal/cbc:TaxAmount", ns);
                VtMontoAPagar = Doc.SelectSingleNode("/tns:CreditNote/cac:LegalMonetaryTotal", ns);
                VtFechaEmision = Doc.SelectSingleNode("/tns:CreditNote/cbc:IssueDate", ns);
                VtTipodedocumentoAdquiriente = Doc.SelectSingleNode("/tns:CreditNote/cac:AccountingCustomerParty/cbc:AdditionalAccountID", ns);
                VtNumeroDocumentoAdquiriente = Doc.SelectSingleNode("/tns:CreditNote/cac:AccountingCustomerParty/cbc:CustomerAssignedAccountID", ns);
                VtFirma = Doc.SelectSingleNode("/tns:CreditNote/ext:UBLExtensions/ext:UBLExtension/ext:ExtensionContent/ds:Signature", ns);
                VtValorHashFirma = VtFirma.FirstChild.LastChild.LastChild;
                VtValorFirma = Doc.SelectSingleNode("/tns:CreditNote/ext:UBLExtensions/ext:UBLExtension/ext:ExtensionContent/ds:Signature", ns);
                VtValorFirma = VtValorFirma.FirstChild.NextSibling;
            }

            if (NombreXML.Contains("-08-"))
            {

                VtRuc = Doc.SelectSingleNode("/tns:DebitNote/cac:AccountingSupplierParty/cbc:CustomerAssignedAccountID", ns);
                VtSerie = Doc.SelectSingleNode("/tns:DebitNote/cbc:ID", ns);
                VtTotalVenta = Doc.SelectSingleNode("/tns:DebitNote/cac:TaxTotal/cbc:TaxAmount", ns);
                VtMontoAPagar = Doc.SelectSingleNode("/tns:DebitNote/cac:RequestedMonetaryTotal", ns);
                VtFechaEmision = Doc.SelectSingleNode("/tns:DebitNote/cbc:IssueDate", ns);
                VtTipodedocumentoAdquiriente = Doc.SelectSingleNode("/tns:DebitNote/cac:AccountingCustomerParty/cbc:AdditionalAccountID", ns);
                VtNumeroDocumentoAdquiriente = Doc.SelectSingleNode("/tns:DebitNote/cac:AccountingCustomerParty/cbc:CustomerAssignedAccountID", ns);
                VtFirma = Doc.SelectSingleNode("/tns:DebitNote/ext:UBLExtensions/ext:UBLExtension/ext:ExtensionContent/ds:Signature", ns);
                VtValorHashFirma = VtFirma.FirstChild.LastChild.LastChild;
                VtValorFirma = Doc.SelectSingleNode("/tns:DebitNote/ext:UBLExtensions/ext:UBLExtension/ext:ExtensionContent/ds:Signature", ns);
                VtValorFirma = VtValorFirma.FirstChild.NextSibling;
            }

            // Callers get an empty string back when the file name has none of the known markers.
            string datosQR = "";

            // Invoice and boleta summaries take the type code from the document, while credit and
            // debit notes below use the fixed codes 07 and 08.
            if (NombreXML.Contains("-01-") || NombreXML.Contains("-03-"))
            {
                datosQR = VtRuc.InnerText
                        + "|" + VtTipoDocumento.InnerText
                        + "|" + VtSerie.InnerText.Replace("-", "|")
                        + "|" + VtTotalVenta.InnerText
                        + "|" + VtMontoAPagar.InnerText
                        + "|" + VtFechaEmision.InnerText
                        + "|";
                datosQR += VtTipodedocumentoAdquiriente.Attributes[0].Value
                        + "|" + VtNumeroDocumentoAdquiriente.InnerText
                        + "|";
            }

            if (NombreXML.Contains("-07-"))
            {
                datosQR = VtRuc.InnerText
                        + "|07|"
                        + VtSerie.InnerText.Replace("-", "|")
                        + "|" + VtTotalVenta.InnerText
                        + "|" + VtMontoAPagar.InnerText
                        + "|" + VtFechaEmision.InnerText
                        + "|";
                datosQR += VtTipodedocumentoAdquiriente.InnerText
                        + "|" + VtNumeroDocumentoAdquiriente.InnerText
                        + "|";
            }

            if (NombreXML.Contains("-08-"))
            {
                datosQR = VtRuc.InnerText
                        + "|08|"
                        + VtSerie.InnerText.Replace("-", "|")
                        + "|" + VtTotalVenta.InnerText
                        + "|" + VtMontoAPagar.InnerText
                        + "|" + VtFechaEmision.InnerText
                        + "|";
                datosQR += VtTipodedocumentoAdquiriente.InnerText
                        + "|" + VtNumeroDocumentoAdquiriente.InnerText
                        + "|";
            }

            // The returned text ends with a pipe after the customer number.
            return datosQR;
        }

        /// <summary>
        /// Appends a UBL 2.1 DespatchAdvice from oDatos, with its shipment in oDatos.oEnvio and its
        /// lines in oDatos.oDetalle. Each value is concatenated into the markup as it stands, so
        /// all values must already be XML-safe. The name and address fields are wrapped in CDATA,
        /// so those may contain markup characters but not the sequence "]]&gt;".
        /// </summary>
        public string GenerarGuiaFirmarXml(Helper.GuiaBE oDatos)
        {
            // Elements are appended with leading tabs but no line breaks, so the built text is a
            // single line.
            StringBuilder cadenaXml = new StringBuilder();
            // The declaration states iso-8859-1, so whatever writes this text out has to use that
            // encoding for the declaration to hold.
            cadenaXml.Append("<?xml version=\"1.0\" encoding=\"iso-8859-1\" standalone=\"no\"?> ");
            // The default namespace is DespatchAdvice-2, so unprefixed DespatchAdvice is the root.
            // The other prefixes are bound here for the child elements.
            cadenaXml.Append("<DespatchAdvice xmlns:ds=\"http://www.w3.org/2000/09/xmldsig#\" xmlns:xsi=\"http://www.w3.org/2001/XMLSchema-instance\" xmlns:qdt=\"urn:oasis:names:specification:ubl:schema:xsd:QualifiedDatatypes-2\" xmlns:sac=\"urn:sunat:names:specification:ubl:peru:schema:xsd:SunatAggregateComponents-1\" xmlns:ext=\"urn:oasis:names:specification:ubl:schema:xsd:CommonExtensionComponents-2\" xmlns:udt=\"urn:un:unece:uncefact:data:specification:UnqualifiedDataTypesSchemaModule:2\" xmlns:cac=\"urn:oasis:names:specification:ubl:schema:xsd:CommonAggregateComponents-2\" xmlns:cbc=\"urn:oasis:names:specification:ubl:schema:xsd:CommonBasicComponents-2\" xmlns:ccts=\"urn:un:unece:uncefact:documentation:2\" xmlns=\"urn:oasis:names:specification:ubl:schema:xsd:DespatchAdvice-2\">");

            // UBLExtension 
            cadenaXml.Append("\t<ext:UBLExtensions>");
            // One UBLExtension holding an empty ExtensionContent; a signature can be inserted
            // there later.
            cadenaXml.Append("\t\t<ext:UBLExtension>");
            cadenaXml.Append("\t\t\t<ext:ExtensionContent/>");
            cadenaXml.Append("\t\t</ext:UBLExtension>");
            cadenaXml.Append("\t</ext:UBLExtensions>");
            // UBL version 2.1 and customization 1.0 are fixed for every despatch advice built
            // here.
            cadenaXml.Append("\t<cbc:UBLVersionID>2.1</cbc:UBLVersionID>");
            cadenaXml.Append("\t<cbc:CustomizationID>1.0</cbc:CustomizationID>");

            // Nro de GUIA
            cadenaXml.Append("\t<cbc:ID>" + oDatos.cNumeroDocumento + "</cbc:ID>");

            // Fecha Emision
            cadenaXml.Append("\t<cbc:IssueDate>" + oDatos.cFechaEmision + "</cbc:IssueDate>");

            // Tipo Guia
            cadenaXml.Append("\t<cbc:DespatchAdviceTypeCode>" + oDatos.TipoGuia + "</cbc:DespatchAdviceTypeCode>");

            // Observacion Guia
            cadenaXml.Append("\t<cbc:Note>" + oDatos.GuiaObservacion + "</cbc:Note>");

            // Firma Electronica
            cadenaXml.Append("\t<cac:Signature>");
            // The signature block uses the fixed ID "IDSignSunat" and names the issuer by RUC and
            // business name.
            cadenaXml.Append("\t\t<cbc:ID>IDSignSunat</cbc:ID>");
            cadenaXml.Append("\t\t<cac:SignatoryParty>");
            cadenaXml.Append("\t\t\t<cac:PartyIdentification>");
            cadenaXml.Append("\t\t\t\t<cbc:ID>" + oDatos.RucEmisor + "</cbc:ID>");
            cadenaXml.Append("\t\t\t</cac:PartyIdentification>");
            cadenaXml.Append("\t\t\t<cac:PartyName>");
            cadenaXml.Append("\t\t\t\t<cbc:Name><![CDATA[" + oDatos.RazonSocialEmisor + "]]></cbc:Name>");
            cadenaXml.Append("\t\t\t</cac:PartyName>");
            cadenaXml.Append("\t\t</cac:SignatoryParty>");
            cadenaXml.Append("\t\t<cac:DigitalSignatureAttachment>");
            cadenaXml.Append("\t\t\t<cac:ExternalReference>");
            // Refers by fragment identifier to a signature element with Id "SignatureSunat".
            cadenaXml.Append("\t\t\t\t<cbc:URI>#SignatureSunat</cbc:URI>");
            cadenaXml.Append("\t\t\t</cac:ExternalReference>");
            cadenaXml.Append("\t\t</cac:DigitalSignatureAttachment>");
            cadenaXml.Append("\t</cac:Signature>");

            // Empresa del Remitente
            cadenaXml.Append("\t<cac:DespatchSupplierParty>");
            // The issuer's document type scheme is fixed at "6"; only the number comes from
            // oDatos.
            cadenaXml.Append("\t\t<cbc:CustomerAssignedAccountID schemeID=\"6\">" + oDatos.RucEmisor + "</cbc:CustomerAssignedAccountID>");
            cadenaXml.Append("\t\t<cac:Party>");
            cadenaXml.Append("\t\t\t<cac:PartyLegalEntity>");
            cadenaXml.Append("\t\t\t\t<cbc:RegistrationName><![CDATA[" + oDatos.RazonSocialEmisor + "]]></cbc:RegistrationName>");
            cadenaXml.Append("\t\t\t</cac:PartyLegalEntity>");
            cadenaXml.Append("\t\t</cac:Party>");
            cadenaXml.Append("\t</cac:DespatchSupplierParty>");

            // Cliente
            cadenaXml.Append("\t<cac:DeliveryCustomerParty>");
            // The recipient's scheme comes from TipoDocDestinatario, so recipients of different
            // document types share this one element.
            cadenaXml.Append("\t\t<cbc:CustomerAssignedAccountID schemeID=\"" + oDatos.TipoDocDestinatario + "\">" + oDatos.RucDestinatario + "</cbc:CustomerAssignedAccountID>");
            cadenaXml.Append("\t\t<cac:Party>");
            cadenaXml.Append("\t\t\t<cac:PartyLegalEntity>");
            cadenaXml.Append("\t\t\t\t<cbc:RegistrationName><![CDATA[" + oDatos.RazonSocialDest + "]]></cbc:RegistrationName>");
            cadenaXml.Append("\t\t\t</cac:PartyLegalEntity>");
            cadenaXml.Append("\t\t</cac:Party>");
            cadenaXml.Append("\t</cac:DeliveryCustomerParty>");

            // De envio y dirección
            Helper.EnvioGuiaBE info = oDatos.oEnvio;
            // A single shipment, always with ID 1 and handling code 01.
            cadenaXml.Append("\t<cac:Shipment>");
            cadenaXml.Append("\t\t<cbc:ID>1</cbc:ID>");
            cadenaXml.Append("\t\t<cbc:HandlingCode>01</cbc:HandlingCode>");
            cadenaXml.Append("\t\t<cbc:Information>" + info.InformacionTraslado + "</cbc:Information>");
            // The gross weight unit goes into the unitCode attribute and the amount into the
            // element text.
            cadenaXml.Append("\t\t<cbc:GrossWeightMeasure unitCode=\"" + info.UnidadTraslado + "\">" + info.MontoTraslado + "</cbc:GrossWeightMeasure>");
            cadenaXml.Append("\t\t<cbc:TotalTransportHandlingUnitQuantity>" + info.CantidadTraslado + "</cbc:TotalTransportHandlingUnitQuantity>");
            // SplitConsignmentIndicator is always written as true.
            cadenaXml.Append("\t\t<cbc:SplitConsignmentIndicator>true</cbc:SplitConsignmentIndicator>");
            cadenaXml.Append("\t\t<cac:ShipmentStage>");
            cadenaXml.Append("\t\t\t<cbc:ID>1</cbc:ID>");
            // One shipment stage, ID 1, carrying the transfer mode, start date, vehicle plate and
            // driver document.
            cadenaXml.Append("\t\t\t<cbc:TransportModeCode>" + info.ModalidadTraslado + "</cbc:TransportModeCode>");
            cadenaXml.Append("\t\t\t<cac:TransitPeriod>");
            cadenaXml.Append("\t\t\t\t<cbc:StartDate>" + info.FechaTraslado + "</cbc:StartDate>");
            cadenaXml.Append("\t\t\t</cac:TransitPeriod>");
            cadenaXml.Append("\t\t\t<cac:TransportMeans>");
            cadenaXml.Append("\t\t\t\t<cac:RoadTransport>");
            cadenaXml.Append("\t\t\t\t\t<cbc:LicensePlateID>" + info.Placa + "</cbc:LicensePlateID>");
            cadenaXml.Append("\t\t\t\t</cac:RoadTransport>");
            cadenaXml.Append("\t\t\t</cac:TransportMeans>");
            cadenaXml.Append("\t\t\t<cac:DriverPerson>");
            // The driver's document type goes in schemeID and the number in the element text.
            cadenaXml.Append("\t\t\t\t<cbc:ID schemeID=\"" + info.TipoDoc + "\">" + info.NumDoc + "</cbc:ID>");
            cadenaXml.Append("\t\t\t</cac:DriverPerson>");
            cadenaXml.Append("\t\t</cac:ShipmentStage>");
            cadenaXml.Append("\t\t<cac:Delivery>");
            cadenaXml.Append("\t\t\t<cac:DeliveryAddress>");
            // The arrival address is written before the origin address; each pairs a location code
            // in cbc:ID with a CDATA street name.
            cadenaXml.Append("\t\t\t\t<cbc:ID>" + info.UbigeoLlegada + "</cbc:ID>");
            cadenaXml.Append("\t\t\t\t<cbc:StreetName><![CDATA[" + info.DireccionLlegada + "]]></cbc:StreetName>");
            cadenaXml.Append("\t\t\t</cac:DeliveryAddress>");
            cadenaXml.Append("\t\t</cac:Delivery>");
            cadenaXml.Append("\t\t<cac:OriginAddress>");
            cadenaXml.Append("\t\t\t<cbc:ID>" + info.UbigeoOrigen + "</cbc:ID>");
            cadenaXml.Append("\t\t\t<cbc:StreetName><![CDATA[" + info.DireccionOrigen + "]]></cbc:StreetName>");
            cadenaXml.Append("\t\t</cac:OriginAddress>");
            cadenaXml.Append("\t</cac:Shipment>");

            // De detalle
                List<Helper.DetalleGuiaBE> cBeanDetalle = oDatos.oDetalle;
                // Line numbers start at 1 and rise by one per item, so three items give IDs 1, 2
                // and 3.
                int correlativo = 1;
                // An empty oDetalle adds no DespatchLine; a null one throws here.
                foreach (Helper.DetalleGuiaBE oItem in cBeanDetalle)
                {
                    cadenaXml.Append("\t<cac:DespatchLine>");
                    // The same counter fills both the line ID and OrderLineReference/LineID, so
                    // the two always agree.
                    cadenaXml.Append("\t\t<cbc:ID>" + correlativo.ToString() + "</cbc:ID>");
                    // The item's unit of measure goes into the unitCode attribute and the quantity
                    // into the element text.
                    cadenaXml.Append("\t\t<cbc:DeliveredQuantity unitCode=\"" + oItem.UnidadMedida + "\">" + oItem.Cantidad + "</cbc:DeliveredQuantity>");
                    cadenaXml.Append("\t\t<cac:OrderLineReference>");
                    cadenaXml.Append("\t\t\t<cbc:LineID>" + correlativo.ToString() + "</cbc:LineID>");
                    cadenaXml.Append("\t\t</cac:OrderLineReference>");
                    cadenaXml.Append("\t\t<cac:Item>");
                    // The product description is wrapped in CDATA; the product code below is not.
                    cadenaXml.Append("\t\t\t<cbc:Name><![CDATA[" + oItem.ProductoDescripcion + "]]></cbc:Name>");
                    cadenaXml.Append("\t\t\t<cac:SellersItemIdentification>");
                    cadenaXml.Append("\t\t\t\t<cbc:ID>" + oItem.CodigoProducto + "</cbc:ID>");
                    cadenaXml.Append("\t\t\t</cac:SellersItemIdentification>");
                    cadenaXml.Append("\t\t</cac:Item>");
                    cadenaXml.Append("\t</cac:DespatchLine>");
                    // Incremented only after the line is fully appended, so the first line keeps
                    // the number 1.
                    correlativo++;
                }

            // Closes the root element opened at the start, completing the document text in
            // cadenaXml.
            cadenaXml.Append("</DespatchAdvice>");

            return "";
        }
    }
}
