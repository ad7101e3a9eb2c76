/*
 * Builds a SUNAT UBL XML document from a two-table DataSet, saves it under the configured XML
 * folder and passes the saved file to FirmarXML. The trimmed type code in header row 0 picks the
 * root element (invoice or receipt, credit note, debit note, voided list or summary) and steers
 * every later branch. After the root and its fixed header children, blocks are appended in a set
 * order: note references, signature, supplier, customer, payment terms, tax total and monetary
 * total, then one line per detail row. All work sits in one try block, so any failure shows a
 * message box and yields false.
 */
using BRITELIX;
using SOLLAZA;
using SPMBL;
using System;
using System.Collections.Generic;
using System.Configuration;
using System.Data;
using System.Windows.Forms;
using System.Xml.Linq;


namespace SPM
{
    public partial class GenerarXML
    {
        

        /// <summary>
        /// Returns true only after the document has been built, saved and passed to FirmarXML
        /// without an exception. filename becomes the base name of the .XML file and is also handed
        /// to FirmarXML. dsFactura must carry the header in table 0, of which only row 0 is read,
        /// and the detail rows in table 1. With fewer tables or an empty header table, the first
        /// index fails and control ends in the catch.
        /// </summary>
        public bool fnXmL(string filename, DataSet dsFactura)
        {
            // Set to true only by the last statement of the try block, so an exception at any
            // earlier step leaves it false.
            bool flagXML = false;
        
            try
            {
                // Used only for the amount-in-words Note of invoices, receipts and notes. Voided
                // lists and summaries never call it.
                NumLetra ObjNumLetra = new NumLetra();

                // Both tables are taken by position, not by name, so the caller must add the
                // header table before the detail table.
                DataTable dtCabecera = dsFactura.Tables[0];
                DataTable dtDetalle = dsFactura.Tables[1];

            // Every later branch compares this trimmed text with exact, case-sensitive codes, so a
            // lowercase ra matches nothing. Each column named in this method must exist in its
            // table. DataRow's string indexer throws ArgumentException for an unknown column, and
            // that too ends in the catch with a false result.
            string cTipoDocumento = dtCabecera.Rows[0]["cTipoDocumentoEmisor"].ToString().Trim();
            // Parsing uses the current culture. The database text must use the decimal separator
            // of the machine's regional settings, or the parse throws and generation fails.
            // Convert.ToDecimal calls further down follow the same rule.
            decimal porceImpuesto = decimal.Parse(dtCabecera.Rows[0]["Porc_Impuesto"].ToString().Trim());
            // Goes into every currencyID attribute of invoices and notes and into the
            // amount-in-words call. Summary lines ignore it and always write PEN.
            string tipomoneda = dtCabecera.Rows[0]["cTipoMoneda"].ToString().Trim();
            // Must hold the same URI as the namespace of nombre. The root receives an explicit
            // xmlns attribute with this value, and writing an element whose default namespace
            // declaration differs from its own namespace fails. For that reason each type branch
            // below sets the two together.
            string nspace = "";

            // The declaration names ISO-8859-1. Save writes the file in that encoding, so text
            // outside that character set cannot be stored as typed.
            XDocument objXMLDocument1 = new XDocument(
                                             new XDeclaration("1.0", "ISO-8859-1".ToUpper(), "no")
                                            );
            // Each root namespace is joined with a local name to form the XName of the root
            // element, one per document family.
            XNamespace nFactura = "urn:oasis:names:specification:ubl:schema:xsd:Invoice-2";
            XNamespace nNotaCredito = "urn:oasis:names:specification:ubl:schema:xsd:CreditNote-2";
            XNamespace nNotaDebito = "urn:oasis:names:specification:ubl:schema:xsd:DebitNote-2";
            XNamespace nBajas = "urn:sunat:names:specification:ubl:peru:schema:xsd:VoidedDocuments-1";
            XNamespace nResumenBoletas = "urn:sunat:names:specification:ubl:peru:schema:xsd:SummaryDocuments-1";

                // cac, cbc and ext name the child elements of every document, and sac names the
                // voided-list and summary line elements. The prefixes in the output come from the
                // xmlns: attributes placed on the root, not from these variable names.
                XNamespace cac = "urn:oasis:names:specification:ubl:schema:xsd:CommonAggregateComponents-2";
            XNamespace cbc = "urn:oasis:names:specification:ubl:schema:xsd:CommonBasicComponents-2";
            XNamespace ext = "urn:oasis:names:specification:ubl:schema:xsd:CommonExtensionComponents-2";
                XNamespace cac3 = "urn:un:unece:uncefact:documentation:2";
                XNamespace ds = "http://www.w3.org/2000/09/xmldsig#";
                XNamespace inqmn = "urn:oasis:names:specification:ubl:schema:xsd:QualifiedDatatypes-2";
                XNamespace sac = "urn:sunat:names:specification:ubl:peru:schema:xsd:SunatAggregateComponents-1";
                XNamespace uxt1 = "urn:un:unece:uncefact:data:specification:UnqualifiedDataTypesSchemaModule:2";
                XNamespace xsi = "http://www.w3.org/2001/XMLSchema-instance";

            XName nombre = null;


            // Only codes 01, 03, 07, 08, RA and RC set a root name. Any other code leaves nombre
            // null, so creating the root element throws and the method returns false.
            if (cTipoDocumento == "01" || cTipoDocumento == "03")
            {
                // Codes 01 and 03 follow the same code path everywhere. Only the code itself,
                // written into InvoiceTypeCode, tells them apart in the file.
                nombre = nFactura + "Invoice";
                nspace = "urn:oasis:names:specification:ubl:schema:xsd:Invoice-2";
            }
            // These are separate ifs rather than an else-if chain. Because the codes are distinct
            // strings, at most one of them assigns nombre.
            if (cTipoDocumento == "07")
            {
                nombre = nNotaCredito + "CreditNote";
                nspace = "urn:oasis:names:specification:ubl:schema:xsd:CreditNote-2";
            }
            if (cTipoDocumento == "08")
            {
                nombre = nNotaDebito + "DebitNote";
                nspace = "urn:oasis:names:specification:ubl:schema:xsd:DebitNote-2";
            }
            // Voided lists and summaries use SUNAT's own namespaces instead of the OASIS UBL ones
            // used by invoices and notes.
            if (cTipoDocumento == "RA")
            {
                nombre = nBajas + "VoidedDocuments";
                nspace = "urn:sunat:names:specification:ubl:peru:schema:xsd:VoidedDocuments-1";
            }
            if (cTipoDocumento == "RC")
            {
                nombre = nResumenBoletas + "SummaryDocuments";
                nspace = "urn:sunat:names:specification:ubl:peru:schema:xsd:SummaryDocuments-1";
            }

            // For a type code outside 01, 03, 07, 08, RA and RC, no root branch below assigns
            // this. It then stays null, and the first objXML.Add call throws
            // NullReferenceException, which the catch turns into a false result.
            XElement objXML = null;
            


                // Voided lists and summaries take the UBL and customization versions from the
                // header. The other documents write fixed 2.1 and 2.0.
                if (cTipoDocumento == "RA" || cTipoDocumento == "RC")
                {
                    // The xmlns: attributes bind cac, cbc, ds, ext, sac and xsi, so LINQ to XML
                    // writes those prefixes on the child elements rather than generated ones.
                    // Unlike the invoice and note roots, this root declares no ccts, qdt or udt
                    // prefix. ExtensionContent is written empty. ReferenceDate and IssueDate are
                    // both formatted from cFechaEmision, so they carry the same date, and no
                    // IssueTime is written.
                    objXML = new XElement(nombre,

                              new XAttribute("xmlns", nspace),
                              new XAttribute(XNamespace.Xmlns + "cac", "urn:oasis:names:specification:ubl:schema:xsd:CommonAggregateComponents-2"),
                              new XAttribute(XNamespace.Xmlns + "cbc", "urn:oasis:names:specification:ubl:schema:xsd:CommonBasicComponents-2"),
                              new XAttribute(XNamespace.Xmlns + "ds", "http://www.w3.org/2000/09/xmldsig#"),
                              new XAttribute(XNamespace.Xmlns + "ext", "urn:oasis:names:specification:ubl:schema:xsd:CommonExtensionComponents-2"),
                              new XAttribute(XNamespace.Xmlns + "sac", "urn:sunat:names:specification:ubl:peru:schema:xsd:SunatAggregateComponents-1"),
                             new XAttribute(XNamespace.Xmlns + "xsi", "http://www.w3.org/2001/XMLSchema-instance"),

                             new XElement(ext + "UBLExtensions", new XElement(ext + "UBLExtension", new XElement(ext + "ExtensionContent", "")
                                          )),


                              new XElement(cbc + "UBLVersionID", dtCabecera.Rows[0]["cVersionUBL"].ToString().Trim().Trim()),

                            new XElement(cbc + "CustomizationID", dtCabecera.Rows[0]["cVersionEstructuraDocumento"].ToString().Trim().Trim()),


                            new XElement(cbc + "ID", dtCabecera.Rows[0]["cNumeroDocumento"].ToString().Trim().Trim()),

                            new XElement(cbc + "ReferenceDate", FormatYYYYMMDD(dtCabecera.Rows[0]["cFechaEmision"].ToString().Trim())),



                              new XElement(cbc + "IssueDate", FormatYYYYMMDD(dtCabecera.Rows[0]["cFechaEmision"].ToString().Trim()))
                             )
                              ;
                }
                else
                {
                    // The line count written at the end of the invoice header equals the number of
                    // detail rows, including the bag-tax row.
                    int cantidadDetalle = dtDetalle.Rows.Count;

                    // Only invoices and receipts get the order reference, the free-transfer legend
                    // and LineCountNumeric. The note roots built below have none of these.
                    if (cTipoDocumento == "01" || cTipoDocumento == "03")
                    {
                        // When this is empty or only spaces, xOrdenCompra stays null and no
                        // OrderReference is written.
                        string ordenCompra = dtCabecera.Rows[0]["vcOrdenCompra"].ToString().Trim();
                        XElement xOrdenCompra = null;
                        if (ordenCompra.Trim().Length > 0)
                        {
                            xOrdenCompra = new XElement(cac + "OrderReference", new XElement(cbc + "ID", dtCabecera.Rows[0]["vcOrdenCompra"].ToString().Trim()));
                        }

                        // Compared exactly with S after trimming, so a lowercase s or any other
                        // value takes the amount-in-words branch.
                        string flagGratuita = dtCabecera.Rows[0]["FlagTransferenciaGratuita"].ToString().Trim();
                        XElement xNota = null;
                        // A free transfer gets the legend with locale 1002. Every other invoice
                        // gets the amount in words with locale 1000, built from the total and the
                        // currency code.
                        if (flagGratuita == "S")
                        {
                            xNota = new XElement(cbc + "Note",
                                              new XAttribute("languageLocaleID", "1002"),
                                              "TRANSFERENCIA GRATUITA DE UN BIEN Y/O SERVICIO PRESTADO GRATUITAMENTE");
                        }
                        else
                        {
                            // The total is passed as raw, untrimmed header text, and the result is
                            // prefixed with SON. The credit and debit note roots below write the
                            // Convertir result without that prefix.
                            xNota = new XElement(cbc + "Note",
                                              new XAttribute("languageLocaleID", "1000"),
                                              "SON " + ObjNumLetra.Convertir(dtCabecera.Rows[0]["vcImporteTotal"].ToString(), true, tipomoneda));
                        }

                    // Child elements appear in the order they are listed here. Null entries such
                    // as xOrdenCompra when no order number exists are skipped by LINQ to XML.
                    objXML = new XElement(nombre,
                                                                             
                   
                              new XAttribute("xmlns", nspace),
                              new XAttribute(XNamespace.Xmlns + "cac", "urn:oasis:names:specification:ubl:schema:xsd:CommonAggregateComponents-2"),
                              new XAttribute(XNamespace.Xmlns + "cbc", "urn:oasis:names:specification:ubl:schema:xsd:CommonBasicComponents-2"),
                              new XAttribute(XNamespace.Xmlns + "ccts", "urn:un:unece:uncefact:documentation:2"),
                              new XAttribute(XNamespace.Xmlns + "ds", "http://www.w3.org/2000/09/xmldsig#"),
                              new XAttribute(XNamespace.Xmlns + "ext", "urn:oasis:names:specification:ubl:schema:xsd:CommonExtensionComponents-2"),
                              new XAttribute(XNamespace.Xmlns + "qdt", "urn:oasis:names:specification:ubl:schema:xsd:QualifiedDatatypes-2"),
                              new XAttribute(XNamespace.Xmlns + "sac", "urn:sunat:names:specification:ubl:peru:schema:xsd:SunatAggregateComponents-1"),
                              new XAttribute(XNamespace.Xmlns + "udt", "urn:un:unece:uncefact:data:specification:UnqualifiedDataTypesSchemaModule:2"),
                              new XAttribute(XNamespace.Xmlns + "xsi", "http://www.w3.org/2001/XMLSchema-instance"),


                       new XElement(ext + "UBLExtensions", new XElement(ext + "UBLExtension", new XElement(ext + "ExtensionContent", "")
                                          )),

                              new XElement(cbc + "UBLVersionID", "2.1"),


                              new XElement(cbc + "CustomizationID", "2.0"),



                              new XElement(cbc + "ID", dtCabecera.Rows[0]["cNumeroDocumento"].ToString().Trim()),
                              new XElement(cbc + "IssueDate", FormatYYYYMMDD(dtCabecera.Rows[0]["cFechaEmision"].ToString().Trim())),
                              new XElement(cbc + "IssueTime", DateTime.Now.ToString("HH:mm:ss").Trim()),
                              new XElement(cbc + "InvoiceTypeCode",
                                              new XAttribute("listID", "0101"),
                                              new XAttribute("listAgencyName", "PE:SUNAT"),
                                              new XAttribute("listName", "Tipo de Documento"),
                                              new XAttribute("listURI", "urn:pe:gob:sunat:cpe:see:gem:catalogos:catalogo01"),
                                              dtCabecera.Rows[0]["cTipoDocumentoEmisor"].ToString().Trim()
                              ),

                              xNota,


                              new XElement(cbc + "DocumentCurrencyCode",
                                              new XAttribute("listID", "ISO 4217 Alpha"),
                                              new XAttribute("listName", "Currency"),
                                              new XAttribute("listAgencyName", "United Nations Economic Commission for Europe"),
                                              dtCabecera.Rows[0]["cTipoMoneda"].ToString().Trim()
                              ),
                              xOrdenCompra,
                              new XElement(cbc + "LineCountNumeric", cantidadDetalle.ToString())//Numero de Items Factura
                             )


                              ;
                    }

                    // As in the invoice root, IssueTime comes from the machine clock when the file
                    // is generated, not from the header, so rebuilding the same document writes a
                    // new time. CreditNoteTypeCode carries the emitter type code, which is 07 on
                    // this path, with the same catalog attributes as InvoiceTypeCode. No
                    // LineCountNumeric or order reference is written.
                    if (cTipoDocumento == "07")
                    {
                        objXML = new XElement(nombre,
                              new XAttribute("xmlns", nspace),
                              new XAttribute(XNamespace.Xmlns + "cac", "urn:oasis:names:specification:ubl:schema:xsd:CommonAggregateComponents-2"),
                              new XAttribute(XNamespace.Xmlns + "cbc", "urn:oasis:names:specification:ubl:schema:xsd:CommonBasicComponents-2"),
                              new XAttribute(XNamespace.Xmlns + "ccts", "urn:un:unece:uncefact:documentation:2"),
                              new XAttribute(XNamespace.Xmlns + "ds", "http://www.w3.org/2000/09/xmldsig#"),
                              new XAttribute(XNamespace.Xmlns + "ext", "urn:oasis:names:specification:ubl:schema:xsd:CommonExtensionComponents-2"),
                              new XAttribute(XNamespace.Xmlns + "qdt", "urn:oasis:names:specification:ubl:schema:xsd:QualifiedDatatypes-2"),
                              new XAttribute(XNamespace.Xmlns + "sac", "urn:sunat:names:specification:ubl:peru:schema:xsd:SunatAggregateComponents-1"),
                              new XAttribute(XNamespace.Xmlns + "udt", "urn:un:unece:uncefact:data:specification:UnqualifiedDataTypesSchemaModule:2"),
                              new XAttribute(XNamespace.Xmlns + "xsi", "http://www.w3.org/2001/XMLSchema-instance"),
                              new XElement(ext + "UBLExtensions", new XElement(ext + "UBLExtension", new XElement(ext + "ExtensionContent", ""))),
                              new XElement(cbc + "UBLVersionID", "2.1"),
                              new XElement(cbc + "CustomizationID", "2.0"),
                              new XElement(cbc + "ID", dtCabecera.Rows[0]["cNumeroDocumento"].ToString().Trim()),
                              new XElement(cbc + "IssueDate", FormatYYYYMMDD(dtCabecera.Rows[0]["cFechaEmision"].ToString().Trim())),
                              new XElement(cbc + "IssueTime", DateTime.Now.ToString("HH:mm:ss").Trim()),
                              new XElement(cbc + "CreditNoteTypeCode",
                                              new XAttribute("listID", "0101"),
                                              new XAttribute("listAgencyName", "PE:SUNAT"),
                                              new XAttribute("listName", "Tipo de Documento"),
                                              new XAttribute("listURI", "urn:pe:gob:sunat:cpe:see:gem:catalogos:catalogo01"),
                                              dtCabecera.Rows[0]["cTipoDocumentoEmisor"].ToString().Trim()
                              ),
                              new XElement(cbc + "Note",
                                              new XAttribute("languageLocaleID", "1000"),
                                              ObjNumLetra.Convertir(dtCabecera.Rows[0]["vcImporteTotal"].ToString(), true, tipomoneda)),
                              new XElement(cbc + "DocumentCurrencyCode",
                                              new XAttribute("listID", "ISO 4217 Alpha"),
                                              new XAttribute("listName", "Currency"),
                                              new XAttribute("listAgencyName", "United Nations Economic Commission for Europe"),
                                              dtCabecera.Rows[0]["cTipoMoneda"].ToString().Trim()
                              )
                             );
                    }

                    // Debit notes have no type-code element, and their DocumentCurrencyCode
                    // carries no list attributes. The kind of debit appears only as ResponseCode
                    // in the DiscrepancyResponse added below.
                    if (cTipoDocumento == "08")
                    {
                        objXML = new XElement(nombre,
                              new XAttribute("xmlns", nspace),
                              new XAttribute(XNamespace.Xmlns + "cac", "urn:oasis:names:specification:ubl:schema:xsd:CommonAggregateComponents-2"),
                              new XAttribute(XNamespace.Xmlns + "cbc", "urn:oasis:names:specification:ubl:schema:xsd:CommonBasicComponents-2"),
                              new XAttribute(XNamespace.Xmlns + "ccts", "urn:un:unece:uncefact:documentation:2"),
                              new XAttribute(XNamespace.Xmlns + "ds", "http://www.w3.org/2000/09/xmldsig#"),
                              new XAttribute(XNamespace.Xmlns + "ext", "urn:oasis:names:specification:ubl:schema:xsd:CommonExtensionComponents-2"),
                              new XAttribute(XNamespace.Xmlns + "qdt", "urn:oasis:names:specification:ubl:schema:xsd:QualifiedDatatypes-2"),
                              new XAttribute(XNamespace.Xmlns + "sac", "urn:sunat:names:specification:ubl:peru:schema:xsd:SunatAggregateComponents-1"),
                              new XAttribute(XNamespace.Xmlns + "udt", "urn:un:unece:uncefact:data:specification:UnqualifiedDataTypesSchemaModule:2"),
                              new XAttribute(XNamespace.Xmlns + "xsi", "http://www.w3.org/2001/XMLSchema-instance"),
                              new XElement(ext + "UBLExtensions", new XElement(ext + "UBLExtension", new XElement(ext + "ExtensionContent", ""))),
                              new XElement(cbc + "UBLVersionID", "2.1"),
                              new XElement(cbc + "CustomizationID", "2.0"),
                              new XElement(cbc + "ID", dtCabecera.Rows[0]["cNumeroDocumento"].ToString().Trim()),
                              new XElement(cbc + "IssueDate", FormatYYYYMMDD(dtCabecera.Rows[0]["cFechaEmision"].ToString().Trim())),
                              new XElement(cbc + "IssueTime", DateTime.Now.ToString("HH:mm:ss").Trim()),
                              new XElement(cbc + "Note",
                                              new XAttribute("languageLocaleID", "1000"),
                                              ObjNumLetra.Convertir(dtCabecera.Rows[0]["vcImporteTotal"].ToString(), true, tipomoneda)),
                              new XElement(cbc + "DocumentCurrencyCode", dtCabecera.Rows[0]["cTipoMoneda"].ToString().Trim())
                             );
                    }
                }

                // Notes must cite the document they modify. The same series-number goes into both
                // the discrepancy and the billing reference, and the note type code comes from
                // cCodigoTipoNota.
                if (cTipoDocumento == "07" || cTipoDocumento == "08")
                {
                    // Read only for notes. It becomes ResponseCode in DiscrepancyResponse, written
                    // exactly as stored after trimming.
                    string codigoTipoNota = dtCabecera.Rows[0]["cCodigoTipoNota"].ToString().Trim();

                    // Description takes vcMotivoSustento trimmed. An empty reason still writes an
                    // empty Description element.
                    XElement xDiscrepancia = new XElement(cac + "DiscrepancyResponse",
                                  new XElement(cbc + "ReferenceID", dtCabecera.Rows[0]["vcSerieNumeroDocumentoModifica"].ToString().Trim()),
                                  new XElement(cbc + "ResponseCode", codigoTipoNota),
                                  new XElement(cbc + "Description", dtCabecera.Rows[0]["vcMotivoSustento"].ToString().Trim()));
                    // Add appends at the end, so the order of the Add calls below is the element
                    // order in the file. Reordering them changes the document layout.
                    objXML.Add(xDiscrepancia);

                    // InvoiceDocumentReference is used whatever the type of the modified document.
                    // Only DocumentTypeCode, taken from vcTipoDocumentoModifica, tells an invoice
                    // from a receipt.
                    XElement xReferencia = new XElement(cac + "BillingReference",
                                  new XElement(cac + "InvoiceDocumentReference",
                                      new XElement(cbc + "ID", dtCabecera.Rows[0]["vcSerieNumeroDocumentoModifica"].ToString().Trim()),
                                      new XElement(cbc + "DocumentTypeCode", dtCabecera.Rows[0]["vcTipoDocumentoModifica"].ToString().Trim())));
                    // Both reference blocks come right after the header children, so in notes they
                    // precede Signature.
                    objXML.Add(xReferencia);
                }

                // Built for every document type. Only the ID and the signatory name differ between
                // the two branches.
                XElement xFirma = null;
                if (cTipoDocumento == "RA" || cTipoDocumento == "RC")
                {
                    // Voided lists and summaries use a fixed signature ID. The other documents use
                    // "S" plus the document number, and both point their URI at "#S" plus the
                    // number.
                    xFirma = new XElement(cac + "Signature",
                                  new XElement(cbc + "ID", "IDSignSP"),
                                  new XElement(cac + "SignatoryParty",
                                      new XElement(cac + "PartyIdentification", new XElement(cbc + "ID", dtCabecera.Rows[0]["cRucEmisor"].ToString().Trim())),
                                      new XElement(cac + "PartyName", new XElement(cbc + "Name", dtCabecera.Rows[0]["vcRazonSocialEmisor"].ToString().Trim()))),
                                  new XElement(cac + "DigitalSignatureAttachment",
                                      new XElement(cac + "ExternalReference",
                                          new XElement(cbc + "URI", "#S" + dtCabecera.Rows[0]["cNumeroDocumento"].ToString().Trim()))));
                }
                else
                {
                    // Invoices and notes write the fixed text SUNAT in CDATA as the signatory
                    // name, while voided lists and summaries write the issuer's trimmed name. Both
                    // take the party ID from cRucEmisor. For a document number F001-123 the ID is
                    // SF001-123 and the URI is #SF001-123.
                    xFirma = new XElement(cac + "Signature",
                                  new XElement(cbc + "ID", "S" + dtCabecera.Rows[0]["cNumeroDocumento"].ToString().Trim()),
                                  new XElement(cac + "SignatoryParty",
                                      new XElement(cac + "PartyIdentification", new XElement(cbc + "ID", dtCabecera.Rows[0]["cRucEmisor"].ToString().Trim())),
                                      new XElement(cac + "PartyName", new XElement(cbc + "Name", new XCData("SUNAT")))),
                                  new XElement(cac + "DigitalSignatureAttachment",
                                      new XElement(cac + "ExternalReference",
                                          new XElement(cbc + "URI", "#S" + dtCabecera.Rows[0]["cNumeroDocumento"].ToString().Trim()))));
                }
                // The signature block goes in before the supplier and customer parties, following
                // the append order described above.
                objXML.Add(xFirma);

                // Built for every type. Voided lists and summaries use the
                // CustomerAssignedAccountID layout, and the others use a PartyIdentification with
                // scheme attributes.
                XElement xEmisor = null;
                if (cTipoDocumento == "RA" || cTipoDocumento == "RC")
                {
                    // In voided lists and summaries the issuer is written with its RUC as
                    // CustomerAssignedAccountID and identity type 6, with the name in CDATA.
                    xEmisor = new XElement(cac + "AccountingSupplierParty",
                                  new XElement(cbc + "CustomerAssignedAccountID", dtCabecera.Rows[0]["cRucEmisor"].ToString().Trim()),
                                  new XElement(cbc + "AdditionalAccountID", "6"),
                                  new XElement(cac + "Party",
                                      new XElement(cac + "PartyLegalEntity",
                                          new XElement(cbc + "RegistrationName", new XCData(dtCabecera.Rows[0]["vcRazonSocialEmisor"].ToString().Trim())))));
                }
                else
                {
                    // For invoices and notes the issuer's RUC is written with scheme 6 from
                    // catalog 06, and the address code is fixed at 0000. The name is written
                    // untrimmed here, while the signature block trims it.
                    xEmisor = new XElement(cac + "AccountingSupplierParty",
                                  new XElement(cac + "Party",
                                      new XElement(cac + "PartyIdentification",
                                          new XElement(cbc + "ID",
                                              new XAttribute("schemeID", "6"),
                                              new XAttribute("schemeName", "Documento de Identidad"),
                                              new XAttribute("schemeAgencyName", "PE:SUNAT"),
                                              new XAttribute("schemeURI", "urn:pe:gob:sunat:cpe:see:gem:catalogos:catalogo06"),
                                              dtCabecera.Rows[0]["cRucEmisor"].ToString().Trim())),
                                      new XElement(cac + "PartyName", new XElement(cbc + "Name", new XCData(dtCabecera.Rows[0]["vcRazonSocialEmisor"].ToString()))),
                                      new XElement(cac + "PartyLegalEntity",
                                          new XElement(cbc + "RegistrationName", new XCData(dtCabecera.Rows[0]["vcRazonSocialEmisor"].ToString())),
                                          new XElement(cac + "RegistrationAddress", new XElement(cbc + "AddressTypeCode", "0000")))));
                }
                // Appended right after Signature for every document type, so supplier data always
                // follows the signature block.
                objXML.Add(xEmisor);

                XElement xAdquiriente = null;
                // Trimmed before the tests, so padded values such as 6 followed by spaces still
                // match. An empty or DBNull code matches no test and leaves the customer party
                // out.
                string tipoDocAdquiriente = dtCabecera.Rows[0]["cTipoDocumentoAdquiriente"].ToString().Trim().Trim();
                // Buyer identity types 6, 1 and 4 and types 0 and "-" build the same structure,
                // except that the name is trimmed only at the start in the first case. For any
                // other type xAdquiriente stays null and Add skips it, so the document has no
                // customer party.
                if (tipoDocAdquiriente == "6" || tipoDocAdquiriente == "1" || tipoDocAdquiriente == "4")
                {
                    // schemeID copies the buyer code itself, so 6, 1 or 4 appear as given. The ID
                    // is always vcRucAdquiriente, whatever kind of identity document the code
                    // stands for.
                    xAdquiriente = new XElement(cac + "AccountingCustomerParty",
                                  new XElement(cac + "Party",
                                      new XElement(cac + "PartyIdentification",
                                          new XElement(cbc + "ID",
                                              new XAttribute("schemeID", dtCabecera.Rows[0]["cTipoDocumentoAdquiriente"].ToString().Trim()),
                                              new XAttribute("schemeName", "Documento de Identidad"),
                                              new XAttribute("schemeAgencyName", "PE:SUNAT"),
                                              new XAttribute("schemeURI", "urn:pe:gob:sunat:cpe:see:gem:catalogos:catalogo06"),
                                              dtCabecera.Rows[0]["vcRucAdquiriente"].ToString().Trim())),
                                      new XElement(cac + "PartyLegalEntity",
                                          new XElement(cbc + "RegistrationName", new XCData(dtCabecera.Rows[0]["vcRazonSocialAdquiriente"].ToString().TrimStart())))));
                }
                if (tipoDocAdquiriente == "0" || tipoDocAdquiriente == "-")
                {
                    // Here the name goes into CDATA with no trimming at all, so spaces stored at
                    // either end of the column reach the file.
                    xAdquiriente = new XElement(cac + "AccountingCustomerParty",
                                  new XElement(cac + "Party",
                                      new XElement(cac + "PartyIdentification",
                                          new XElement(cbc + "ID",
                                              new XAttribute("schemeID", dtCabecera.Rows[0]["cTipoDocumentoAdquiriente"].ToString().Trim()),
                                              new XAttribute("schemeName", "Documento de Identidad"),
                                              new XAttribute("schemeAgencyName", "PE:SUNAT"),
                                              new XAttribute("schemeURI", "urn:pe:gob:sunat:cpe:see:gem:catalogos:catalogo06"),
                                              dtCabecera.Rows[0]["vcRucAdquiriente"].ToString().Trim())),
                                      new XElement(cac + "PartyLegalEntity",
                                          new XElement(cbc + "RegistrationName", new XCData(dtCabecera.Rows[0]["vcRazonSocialAdquiriente"].ToString())))));
                }
                // This block runs for every document type, voided lists and summaries included,
                // whenever the header carries an accepted buyer code.
                objXML.Add(xAdquiriente);

                // Read for every type, but only invoices and receipts use it.
                string formaPago = dtCabecera.Rows[0]["formaPagoDias"].ToString().Trim();
                // Payment terms are written only for invoices and receipts. Code 001 means cash,
                // and every other code is written as credit for the full total.
                if (cTipoDocumento == "01" || cTipoDocumento == "03")
                {
                    // Matched exactly after trimming, so 1 or 01 count as credit, not cash.
                    if (formaPago == "001")
                    {
                        XElement xFormaPago = new XElement(cac + "PaymentTerms",
                                      new XElement(cbc + "ID", "FormaPago"),
                                      new XElement(cbc + "PaymentMeansID", "Contado"));
                        // Cash writes only the ID and PaymentMeansID, with no Amount or due date.
                        objXML.Add(xFormaPago);
                    }
                    else
                    {
                        // The Amount content is a decimal, which LINQ to XML writes through
                        // XmlConvert. It always uses a period and keeps the sign of the header
                        // total, while the string.Format amounts elsewhere follow the current
                        // culture. An empty or non-numeric total throws here.
                        XElement xFormaPago = new XElement(cac + "PaymentTerms",
                                      new XElement(cbc + "ID", "FormaPago"),
                                      new XElement(cbc + "PaymentMeansID", "Credito"),
                                      new XElement(cbc + "Amount",
                                          new XAttribute("currencyID", tipomoneda),
                                          Convert.ToDecimal(dtCabecera.Rows[0]["vcImporteTotal"].ToString())));
                        // This element is kept when an installment follows. A 30, 60 or 90 day
                        // invoice therefore carries two PaymentTerms with ID FormaPago: the credit
                        // amount, then the same amount with its due date.
                        objXML.Add(xFormaPago);

                        // Zero means no installment. It stays zero for any code other than 003,
                        // 007 and 009.
                        int diasCredito = 0;
                        // Only 003, 007 and 009 map to 30, 60 and 90 days. Other credit codes get
                        // the credit term without a due-date installment.
                        if (formaPago == "003")
                        {
                            diasCredito = 30;
                        }
                        if (formaPago == "007")
                        {
                            diasCredito = 60;
                        }
                        if (formaPago == "009")
                        {
                            diasCredito = 90;
                        }

                        if (diasCredito > 0)
                        {
                            // The due date is the emission date plus the credit days. For example,
                            // 15/03 plus 30 days falls in the following month. The date text is
                            // parsed with the current culture, then reformatted through its
                            // short-date string.
                            DateTime fechaVencimiento = Convert.ToDateTime(dtCabecera.Rows[0]["cFechaEmision"].ToString().Trim()).AddDays(diasCredito);
                            // Repeats the full total as the installment amount, so one installment
                            // covers the whole invoice. The due date passes through FormatYYYYMMDD
                            // like the issue date.
                            XElement xCuota = new XElement(cac + "PaymentTerms",
                                          new XElement(cbc + "ID", "FormaPago"),
                                          new XElement(cbc + "PaymentMeansID", "Credito"),
                                          new XElement(cbc + "Amount",
                                              new XAttribute("currencyID", tipomoneda),
                                              Convert.ToDecimal(dtCabecera.Rows[0]["vcImporteTotal"].ToString())),
                                          new XElement(cbc + "PaymentDueDate", FormatYYYYMMDD(fechaVencimiento.ToShortDateString())));
                            // Appended after the credit term, so the installment follows it in the
                            // file.
                            objXML.Add(xCuota);
                        }
                    }
                }

                // Within this method only vcMontoGravado is read back from this object, as the
                // LineExtensionAmount of invoice and note totals.
                ClassCalculosIGV objCalculosIGV = new ClassCalculosIGV();
                objCalculosIGV.vcCodigoTipoMontoGravado = dtCabecera.Rows[0]["cCodigoTipoMontoGravado"].ToString().Trim().Trim();
                // A DBNull column also prints as an empty string, so a null taxed amount takes the
                // same 0 path.
                string montoGravado = string.Empty;
                // An empty taxed amount is treated as 0 so the conversions below do not throw.
                if (dtCabecera.Rows[0]["vcMontoGravado"].ToString() == "")
                    montoGravado = "0";
                else
                    montoGravado = dtCabecera.Rows[0]["vcMontoGravado"].ToString();
                // Taxed amounts are stored as absolute values because notes can carry negative
                // amounts in the header. The XML always shows positive figures.
                objCalculosIGV.vcMontoGravado = Math.Abs(Convert.ToDecimal(montoGravado)).ToString().Trim().Trim();

                // Keeps the sign of the header, and each place that writes the IGV applies
                // Math.Abs. An empty or DBNull value prints as an empty string, and converting
                // that throws FormatException.
                decimal igv = Convert.ToDecimal(dtCabecera.Rows[0]["vcIGV"].ToString());
                decimal importeTotal = Convert.ToDecimal(dtCabecera.Rows[0]["vcImporteTotal"].ToString());
                // The total, bag tax and unaffected amounts are also made positive. A non-numeric
                // or empty value in any of these columns throws.
                importeTotal = Math.Abs(importeTotal);
                decimal importeIcbper = Math.Abs(Convert.ToDecimal(dtCabecera.Rows[0]["IMPORTE_ICBPER"].ToString()));
                decimal montoInafecto = Math.Abs(Convert.ToDecimal(dtCabecera.Rows[0]["vcMontoInafecto"].ToString()));
                // Same value as objCalculosIGV.vcMontoGravado, kept as a decimal for the zero
                // tests below. A negative note amount of -100 becomes 100 here, so the sign never
                // decides a branch.
                decimal montoGravadoAbs = Math.Abs(Convert.ToDecimal(montoGravado));

                // Stays null unless one of the combinations below matches.
                XElement xImpuestos = null;
                // Voided lists and summaries never get a header TaxTotal.
                if (cTipoDocumento == "01" || cTipoDocumento == "03" || cTipoDocumento == "07" || cTipoDocumento == "08")
                {
                    // The tax block depends on which bases are non-zero. A taxed amount (S, 1000
                    // IGV VAT) and an unaffected amount (O, 9998 INA FRE) each get their own
                    // subtotal.
                    if (montoGravadoAbs > 0 && montoInafecto > 0)
                    {
                        // The TaxableAmount parses the raw vcMontoGravado column again. This
                        // branch runs only when that amount is non-zero, so the column is not
                        // empty here. For taxed 100.00, IGV 18.00 and unaffected 50.00, TaxAmount
                        // is 18.00, and the subtotals are 100.00 with 18.00 and 50.00 with 0.00.
                        // string.Format uses the current culture, so the decimal separator follows
                        // the machine settings.
                        xImpuestos = new XElement(cac + "TaxTotal",
                                      new XElement(cbc + "TaxAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(igv))),
                                      new XElement(cac + "TaxSubtotal",
                                          new XElement(cbc + "TaxableAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(Convert.ToDecimal(dtCabecera.Rows[0]["vcMontoGravado"].ToString().Trim())))),
                                          new XElement(cbc + "TaxAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(igv))),
                                          new XElement(cac + "TaxCategory",
                                              new XElement(cbc + "ID",
                                                  new XAttribute("schemeID", "UN/ECE 5305"),
                                                  new XAttribute("schemeName", "Tax Category Identifier"),
                                                  new XAttribute("schemeAgencyName", "United Nations Economic Commission for Europe"),
                                                  "S"),
                                              new XElement(cac + "TaxScheme",
                                                  new XElement(cbc + "ID", new XAttribute("schemeID", "UN/ECE 5305"), new XAttribute("schemeAgencyID", "6"), "1000"),
                                                  new XElement(cbc + "Name", "IGV"),
                                                  new XElement(cbc + "TaxTypeCode", "VAT")))),
                                      new XElement(cac + "TaxSubtotal",
                                          new XElement(cbc + "TaxableAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(montoInafecto))),
                                          new XElement(cbc + "TaxAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", 0d)),
                                          new XElement(cac + "TaxCategory",
                                              new XElement(cbc + "ID",
                                                  new XAttribute("schemeID", "UN/ECE 5305"),
                                                  new XAttribute("schemeName", "Tax Category Identifier"),
                                                  new XAttribute("schemeAgencyName", "United Nations Economic Commission for Europe"),
                                                  "O"),
                                              new XElement(cac + "TaxScheme",
                                                  new XElement(cbc + "ID", new XAttribute("schemeID", "UN/ECE 5305"), new XAttribute("schemeAgencyID", "6"), "9998"),
                                                  new XElement(cbc + "Name", "INA"),
                                                  new XElement(cbc + "TaxTypeCode", "FRE")))));
                    }
                    // This branch and the one above are kept apart by the unaffected test, and at
                    // most one of the first three branches runs. For a taxed base of 200.00 with
                    // IGV 36.00, both the header TaxAmount and the single S subtotal show 36.00.
                    if (montoGravadoAbs > 0 && montoInafecto == 0)
                    {
                        xImpuestos = new XElement(cac + "TaxTotal",
                                      new XElement(cbc + "TaxAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(igv))),
                                      new XElement(cac + "TaxSubtotal",
                                          new XElement(cbc + "TaxableAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(Convert.ToDecimal(dtCabecera.Rows[0]["vcMontoGravado"].ToString().Trim())))),
                                          new XElement(cbc + "TaxAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(igv))),
                                          new XElement(cac + "TaxCategory",
                                              new XElement(cbc + "ID",
                                                  new XAttribute("schemeID", "UN/ECE 5305"),
                                                  new XAttribute("schemeName", "Tax Category Identifier"),
                                                  new XAttribute("schemeAgencyName", "United Nations Economic Commission for Europe"),
                                                  "S"),
                                              new XElement(cac + "TaxScheme",
                                                  new XElement(cbc + "ID", new XAttribute("schemeID", "UN/ECE 5305"), new XAttribute("schemeAgencyID", "6"), "1000"),
                                                  new XElement(cbc + "Name", "IGV"),
                                                  new XElement(cbc + "TaxTypeCode", "VAT")))));
                    }
                    // With only unaffected sales, the header tax is 0.00 and the single subtotal
                    // carries the unaffected base.
                    if (montoInafecto > 0 && montoGravadoAbs == 0)
                    {
                        // The header TaxAmount here is the string 0.00. A format item given a
                        // string writes it unchanged, so the 0.00 pattern has no effect on it.
                        xImpuestos = new XElement(cac + "TaxTotal",
                                      new XElement(cbc + "TaxAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", "0.00")),
                                      new XElement(cac + "TaxSubtotal",
                                          new XElement(cbc + "TaxableAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(montoInafecto))),
                                          new XElement(cbc + "TaxAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", 0d)),
                                          new XElement(cac + "TaxCategory",
                                              new XElement(cbc + "ID",
                                                  new XAttribute("schemeID", "UN/ECE 5305"),
                                                  new XAttribute("schemeName", "Tax Category Identifier"),
                                                  new XAttribute("schemeAgencyName", "United Nations Economic Commission for Europe"),
                                                  "O"),
                                              new XElement(cac + "TaxScheme",
                                                  new XElement(cbc + "ID", new XAttribute("schemeID", "UN/ECE 5305"), new XAttribute("schemeAgencyID", "6"), "9998"),
                                                  new XElement(cbc + "Name", "INA"),
                                                  new XElement(cbc + "TaxTypeCode", "FRE")))));
                    }
                    // This branch must stay after the two-category branch at 436. When the bag tax
                    // is present it replaces the block built there, so the later assignment is the
                    // one that gets added. Moving it earlier would lose the ICBPER subtotals.
                    if (montoGravadoAbs > 0 && montoInafecto > 0 && importeIcbper > 0)
                    {
                        // For taxed 100.00, IGV 18.00, unaffected 50.00 and bag tax 0.50, the
                        // header TaxAmount stays 18.00, the IGV only. Four subtotals follow: S, O,
                        // then 7152 with 0.50 and no TaxableAmount, then 9996 with 0.50 as base
                        // and 0.00 tax.
                        xImpuestos = new XElement(cac + "TaxTotal",
                                      new XElement(cbc + "TaxAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(igv))),
                                      new XElement(cac + "TaxSubtotal",
                                          new XElement(cbc + "TaxableAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(Convert.ToDecimal(dtCabecera.Rows[0]["vcMontoGravado"].ToString().Trim())))),
                                          new XElement(cbc + "TaxAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(igv))),
                                          new XElement(cac + "TaxCategory",
                                              new XElement(cbc + "ID",
                                                  new XAttribute("schemeID", "UN/ECE 5305"),
                                                  new XAttribute("schemeName", "Tax Category Identifier"),
                                                  new XAttribute("schemeAgencyName", "United Nations Economic Commission for Europe"),
                                                  "S"),
                                              new XElement(cac + "TaxScheme",
                                                  new XElement(cbc + "ID", new XAttribute("schemeID", "UN/ECE 5305"), new XAttribute("schemeAgencyID", "6"), "1000"),
                                                  new XElement(cbc + "Name", "IGV"),
                                                  new XElement(cbc + "TaxTypeCode", "VAT")))),
                                      new XElement(cac + "TaxSubtotal",
                                          new XElement(cbc + "TaxableAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(montoInafecto))),
                                          new XElement(cbc + "TaxAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", 0d)),
                                          new XElement(cac + "TaxCategory",
                                              new XElement(cbc + "ID",
                                                  new XAttribute("schemeID", "UN/ECE 5305"),
                                                  new XAttribute("schemeName", "Tax Category Identifier"),
                                                  new XAttribute("schemeAgencyName", "United Nations Economic Commission for Europe"),
                                                  "O"),
                                              new XElement(cac + "TaxScheme",
                                                  new XElement(cbc + "ID", new XAttribute("schemeID", "UN/ECE 5305"), new XAttribute("schemeAgencyID", "6"), "9998"),
                                                  new XElement(cbc + "Name", "INA"),
                                                  new XElement(cbc + "TaxTypeCode", "FRE")))),
                                      new XElement(cac + "TaxSubtotal",
                                          new XElement(cbc + "TaxAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(importeIcbper))),
                                          new XElement(cac + "TaxCategory",
                                              new XElement(cac + "TaxScheme",
                                                  new XElement(cbc + "ID", "7152"),
                                                  new XElement(cbc + "Name", "ICBPER"),
                                                  new XElement(cbc + "TaxTypeCode", "OTH")))),
                                      new XElement(cac + "TaxSubtotal",
                                          new XElement(cbc + "TaxableAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(importeIcbper))),
                                          new XElement(cbc + "TaxAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", "0.00")),
                                          new XElement(cac + "TaxCategory",
                                              new XElement(cac + "TaxScheme",
                                                  new XElement(cbc + "ID", "9996"),
                                                  new XElement(cbc + "Name", "GRA"),
                                                  new XElement(cbc + "TaxTypeCode", "FRE")))));
                    }
                    // This branch overrides the taxed-only block from 467 when a bag tax amount
                    // exists, so its position after that branch matters. The 7152 subtotal carries
                    // the ICBPER amount and the 9996 subtotal repeats it as the taxable base with
                    // zero tax.
                    if (montoGravadoAbs > 0 && montoInafecto == 0 && importeIcbper > 0)
                    {
                        // Same as the branch above without the O subtotal. With taxed 100.00, IGV
                        // 18.00 and bag tax 0.50, the header TaxAmount is 18.00 and the 7152
                        // subtotal is 0.50, so the bag tax is not part of the header figure.
                        xImpuestos = new XElement(cac + "TaxTotal",
                                      new XElement(cbc + "TaxAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(igv))),
                                      new XElement(cac + "TaxSubtotal",
                                          new XElement(cbc + "TaxableAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(Convert.ToDecimal(dtCabecera.Rows[0]["vcMontoGravado"].ToString().Trim())))),
                                          new XElement(cbc + "TaxAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(igv))),
                                          new XElement(cac + "TaxCategory",
                                              new XElement(cbc + "ID",
                                                  new XAttribute("schemeID", "UN/ECE 5305"),
                                                  new XAttribute("schemeName", "Tax Category Identifier"),
                                                  new XAttribute("schemeAgencyName", "United Nations Economic Commission for Europe"),
                                                  "S"),
                                              new XElement(cac + "TaxScheme",
                                                  new XElement(cbc + "ID", new XAttribute("schemeID", "UN/ECE 5305"), new XAttribute("schemeAgencyID", "6"), "1000"),
                                                  new XElement(cbc + "Name", "IGV"),
                                                  new XElement(cbc + "TaxTypeCode", "VAT")))),
                                      new XElement(cac + "TaxSubtotal",
                                          new XElement(cbc + "TaxAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(importeIcbper))),
                                          new XElement(cac + "TaxCategory",
                                              new XElement(cac + "TaxScheme",
                                                  new XElement(cbc + "ID", "7152"),
                                                  new XElement(cbc + "Name", "ICBPER"),
                                                  new XElement(cbc + "TaxTypeCode", "OTH")))),
                                      new XElement(cac + "TaxSubtotal",
                                          new XElement(cbc + "TaxableAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(importeIcbper))),
                                          new XElement(cbc + "TaxAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", "0.00")),
                                          new XElement(cac + "TaxCategory",
                                              new XElement(cac + "TaxScheme",
                                                  new XElement(cbc + "ID", "9996"),
                                                  new XElement(cbc + "Name", "GRA"),
                                                  new XElement(cbc + "TaxTypeCode", "FRE")))));
                    }
                    // When no combination above matched, for example when both taxed and
                    // unaffected amounts are zero, xImpuestos is still null. LINQ to XML ignores a
                    // null content argument, so the document then has no header TaxTotal.
                    objXML.Add(xImpuestos);
                }

                // The totals below are chosen by exact type code. Voided lists and summaries match
                // none of the inner tests, so they get no monetary total.
                if (!cTipoDocumento.Equals("RA") || !cTipoDocumento.Equals("RC"))
                {
                    if (cTipoDocumento == "01" || cTipoDocumento == "03")
                    {
                        // The totals are read from the header table, the same table as dtCabecera.
                        DataTable dtTotales = dsFactura.Tables[0];
                        // These four codes are only tested for being empty or not. None of their
                        // values is written to the file.
                        string codigoGratuito = dtTotales.Rows[0]["cCodigoTipoMontoGratuito"].ToString().Trim();
                        string codigoExonerado = dtTotales.Rows[0]["cCodigoTipoMontoExonerado"].ToString().Trim();
                        string codigoGravado = dtTotales.Rows[0]["cCodigoTipoMontoGravado"].ToString().Trim();
                        string codigoInafecto = dtTotales.Rows[0]["cCodigoTipoMontoInafecto"].ToString().Trim();
                        // Kept as raw text, so it is written as stored, without rounding.
                        string totalInafecto = dtTotales.Rows[0]["vcMontoInafecto"].ToString().Trim();
                        string otrosCargos = dtTotales.Rows[0]["vcOtrosCargos"].ToString().Trim();

                        // Created empty and attached only by one of the branches below. Until then
                        // its Parent is null, and the other-charges test relies on that.
                        XElement xTotales = new XElement(cac + "LegalMonetaryTotal");

                        // An unaffected or exonerated invoice with no taxed or exonerated code
                        // pays the unaffected amount as written in the header.
                        if ((codigoInafecto != "" || dtCabecera.Rows[0]["vcMontoExonerado"].ToString().Trim() != "0") && codigoGravado == "" && codigoExonerado == "")
                        {
                            // Because totalInafecto is a string, the 0.00 pattern does not apply
                            // and the header text is written exactly as stored. The exonerated
                            // test above compares with the text 0, so a stored 0.00 counts as
                            // non-zero.
                            xTotales.Add(new XElement(cbc + "PayableAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", totalInafecto)));
                            objXML.Add(xTotales);
                        }
                        // Free invoices without taxed or exonerated codes pay the absolute header
                        // total and write no line extension.
                        if (codigoGratuito != "" && codigoGravado == "" && codigoExonerado == "")
                        {
                            xTotales.Add(new XElement(cbc + "PayableAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(importeTotal))));
                            objXML.Add(xTotales);
                        }
                        // A taxed code with neither a free nor an exonerated code is the only
                        // invoice case that writes LineExtensionAmount and TaxInclusiveAmount.
                        if (codigoGravado != "" && codigoGratuito == "" && codigoExonerado == "")
                        {
                            string flagGratuitaTotal = dtCabecera.Rows[0]["FlagTransferenciaGratuita"].ToString().Trim();
                            // A free invoice reports zero line extension and zero payable amount,
                            // even when a taxed code is present.
                            if (flagGratuitaTotal == "S")
                            {
                                // Both figures are the string 0.00 and are written unchanged. No
                                // TaxInclusiveAmount is written for a free invoice.
                                xTotales.Add(new XElement(cbc + "LineExtensionAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", "0.00")));
                                xTotales.Add(new XElement(cbc + "PayableAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", "0.00")));
                                objXML.Add(xTotales);
                            }
                            else
                            {
                                // For a normal taxed invoice, the line extension is the taxed base
                                // and the payable amount is the absolute total. For example, a
                                // base of 100.00 with a total of 118.00 pays 118.00.
                                xTotales.Add(new XElement(cbc + "LineExtensionAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(Convert.ToDecimal(objCalculosIGV.vcMontoGravado)))));
                                // importeTotal is already absolute, so TaxInclusiveAmount and
                                // PayableAmount carry the same figure. Invoices write no
                                // TaxExclusiveAmount, unlike the notes below.
                                xTotales.Add(new XElement(cbc + "TaxInclusiveAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", importeTotal)));
                                xTotales.Add(new XElement(cbc + "PayableAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(importeTotal))));
                                objXML.Add(xTotales);
                            }
                        }
                        // When other charges are present and no totals were written above, a
                        // payable amount equal to the total is added.
                        if (otrosCargos != "" && xTotales.Parent == null)
                        {
                            // objXML.Add sets xTotales.Parent, so a null Parent means none of the
                            // branches above attached the totals. This keeps a second
                            // PayableAmount out of a block that is already attached.
                            xTotales.Add(new XElement(cbc + "PayableAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(importeTotal))));
                            objXML.Add(xTotales);
                        }
                    }
                    // Credit note totals are derived from the absolute figures. With a total of
                    // 118.00 and IGV of 18.00, TaxExclusiveAmount is 118.00 - 18.00 = 100.00, and
                    // LineExtensionAmount takes the taxed base from objCalculosIGV.
                    if (cTipoDocumento == "07")
                    {
                        // Credit notes use LegalMonetaryTotal with allowance, charge and prepaid
                        // fixed at 0.00.
                        XElement xTotales = new XElement(cac + "LegalMonetaryTotal",
                                      new XElement(cbc + "LineExtensionAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(Convert.ToDecimal(objCalculosIGV.vcMontoGravado)))),
                                      new XElement(cbc + "TaxExclusiveAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(importeTotal) - Math.Abs(igv))),
                                      new XElement(cbc + "AllowanceTotalAmount", new XAttribute("currencyID", tipomoneda), "0.00"),
                                      new XElement(cbc + "ChargeTotalAmount", new XAttribute("currencyID", tipomoneda), "0.00"),
                                      new XElement(cbc + "PrepaidAmount", new XAttribute("currencyID", tipomoneda), "0.00"),
                                      new XElement(cbc + "PayableAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(importeTotal))));
                        // Appended after the tax block, so the note totals follow TaxTotal.
                        objXML.Add(xTotales);
                    }
                    // Debit totals use the same derivation as credit notes, so a total of 59.00
                    // with IGV of 9.00 gives a TaxExclusiveAmount of 50.00.
                    if (cTipoDocumento == "08")
                    {
                        // Debit notes carry the same figures under RequestedMonetaryTotal.
                        XElement xTotalesSolicitados = new XElement(cac + "RequestedMonetaryTotal",
                                      new XElement(cbc + "LineExtensionAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(Convert.ToDecimal(objCalculosIGV.vcMontoGravado)))),
                                      new XElement(cbc + "TaxExclusiveAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(importeTotal) - Math.Abs(igv))),
                                      new XElement(cbc + "AllowanceTotalAmount", new XAttribute("currencyID", tipomoneda), "0.00"),
                                      new XElement(cbc + "ChargeTotalAmount", new XAttribute("currencyID", tipomoneda), "0.00"),
                                      new XElement(cbc + "PrepaidAmount", new XAttribute("currencyID", tipomoneda), "0.00"),
                                      new XElement(cbc + "PayableAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(importeTotal))));
                        objXML.Add(xTotalesSolicitados);
                    }
                }

                // Declared outside the loop but cleared for every row, so it only ever holds the
                // line built for the current row.
                XElement xLinea = null;
                for (int fila = 0; fila < dtDetalle.Rows.Count; fila++)
                {
                    DataRow row = dtDetalle.Rows[fila];
                    // Without this reset, a row that matches no branch would add the previous
                    // row's element again. Adding an element that already has a parent appends a
                    // copy of it.
                    xLinea = null;

                    // Zero for voided lists and summaries, whose lines never read these prices.
                    decimal precioConIgv = 0;
                    decimal precioSinIgv = 0;
                    if (cTipoDocumento != "RA" && cTipoDocumento != "RC")
                    {
                        // Both unit prices come from dividing the line amounts by the quantity.
                        // For example, 118.00 with tax over a quantity of 2 gives 59.00. A zero
                        // quantity throws DivideByZeroException, which the catch at the end turns
                        // into a false return. A non-numeric quantity fails the same way. Voided
                        // lists and summaries skip this division because their detail columns hold
                        // document references, not amounts.
                        precioConIgv = Convert.ToDecimal(row["vcValorVentaItemCigv"]) / Convert.ToDecimal(row["vcCantidadItem"]);
                        // vcValorVentaUnitarioSigv is divided by the quantity like the amount with
                        // tax, so it is treated as a line total: 100.00 over a quantity of 2 gives
                        // a unit price of 50.00. Convert.ToDecimal on a DBNull cell throws
                        // InvalidCastException.
                        precioSinIgv = Convert.ToDecimal(row["vcValorVentaUnitarioSigv"]) / Convert.ToDecimal(row["vcCantidadItem"]);
                    }

                    // Invoice and receipt lines are built in two steps. First the price and tax
                    // fragments are chosen from the price type and flags, then the InvoiceLine
                    // that wraps them is built.
                    if (cTipoDocumento == "01" || cTipoDocumento == "03")
                    {
                        // Only 01 and 02 are handled. Any other type leaves both fragment arrays
                        // null.
                        string tipoPrecio = row["cTipoPrecio"].ToString().Trim();
                        // If neither price branch runs, PricingReference is written as an empty
                        // element and the null impuestosItem is skipped, so the line has no
                        // TaxTotal.
                        XElement[] precios = null;
                        XElement[] impuestosItem = null;
                        decimal totalItem = 0;

                        // Price type 02 marks a line with no commercial value. Its tax block shows
                        // 0.00 tax at the configured percentage with tier range 00.
                        if (tipoPrecio == "02")
                        {
                            // Both reference prices carry the same price with tax. The first has
                            // the fixed code 01 and the second the row's own type, which is 02 on
                            // this path.
                            precios = new XElement[]
                            {
                                new XElement(cac + "AlternativeConditionPrice",
                                    new XElement(cbc + "PriceAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(precioConIgv))),
                                    new XElement(cbc + "PriceTypeCode",
                                        new XAttribute("listName", "SUNAT:Indicador de Tipo de Precio"),
                                        new XAttribute("listAgencyName", "PE:SUNAT"),
                                        new XAttribute("listURI", "urn:pe:gob:sunat:cpe:see:gem:catalogos:catalogo16"),
                                        "01")),
                                new XElement(cac + "AlternativeConditionPrice",
                                    new XElement(cbc + "PriceAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(precioConIgv))),
                                    new XElement(cbc + "PriceTypeCode",
                                        new XAttribute("listName", "Tipo de Precio"),
                                        new XAttribute("listAgencyName", "PE:SUNAT"),
                                        new XAttribute("listURI", "urn:pe:gob:sunat:cpe:see:gem:catalogos:catalogo16"),
                                        row["cTipoPrecio"].ToString().Trim()))
                            };
                            // The tax is 0.00 while Percent still shows the header rate. Here
                            // Percent sits in TaxSubtotal and the category ID is VAT, unlike the
                            // 01 branches, which put Percent inside TaxCategory.
                            impuestosItem = new XElement[]
                            {
                                new XElement(cac + "TaxTotal",
                                    new XElement(cbc + "TaxAmount", new XAttribute("currencyID", tipomoneda), "0.00"),
                                    new XElement(cac + "TaxSubtotal",
                                        new XElement(cbc + "TaxableAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(Convert.ToDecimal(row["vcValorVentaUnitarioSigv"])))),
                                        new XElement(cbc + "TaxAmount", new XAttribute("currencyID", tipomoneda), "0.00"),
                                        new XElement(cbc + "Percent", string.Format("{0:0.00}", porceImpuesto)),
                                        new XElement(cac + "TaxCategory",
                                            new XElement(cbc + "ID", "VAT"),
                                            new XElement(cbc + "TaxExemptionReasonCode", row["cCodigoRazonTributo"].ToString().Trim()),
                                            new XElement(cbc + "TierRange", "00"),
                                            new XElement(cac + "TaxScheme",
                                                new XElement(cbc + "ID", "1000"),
                                                new XElement(cbc + "Name", "IGV"),
                                                new XElement(cbc + "TaxTypeCode", "VAT")))))
                            };
                        }

                        // The branches below are separate ifs, so several may run for one row. The
                        // last matching assignment of precios and impuestosItem is the one used.
                        if (tipoPrecio == "01")
                        {
                            // Both flags are read without trimming and compared exactly with N and
                            // S. A padded value such as N followed by a space matches no branch
                            // and leaves the fragments null.
                            string flagInafecto = row["flag_inafecto"].ToString();
                            string flagGratuitaItem = row["FlagTransferenciaGratuitaD"].ToString();

                            // Lines that are not marked unaffected take their tax scheme from the
                            // row. The category becomes O with 0% when the tax name is INA, and S
                            // at the header percentage otherwise.
                            if (flagInafecto == "N")
                            {
                                // The line tax is the amount with tax minus the amount without.
                                // For example, 118.00 - 100.00 gives 18.00.
                                decimal igvItem = Convert.ToDecimal(row["vcValorVentaItemCigv"]) - Convert.ToDecimal(row["vcValorVentaUnitarioSigv"]);
                                // True only when the trimmed tax name is exactly INA.
                                bool esInafecto = row["cNombreTributo"].ToString().Trim() == "INA";
                                precios = new XElement[]
                                {
                                    new XElement(cac + "AlternativeConditionPrice",
                                        new XElement(cbc + "PriceAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(precioConIgv))),
                                        new XElement(cbc + "PriceTypeCode",
                                            new XAttribute("listName", "Tipo de Precio"),
                                            new XAttribute("listAgencyName", "PE:SUNAT"),
                                            new XAttribute("listURI", "urn:pe:gob:sunat:cpe:see:gem:catalogos:catalogo16"),
                                            row["cTipoPrecio"].ToString().Trim()))
                                };
                                // For 118.00 with tax and 100.00 without, TaxAmount is 18.00 on a
                                // base of 100.00. If the tax name is INA, the category becomes O
                                // with Percent 0.00 while the 18.00 stays.
                                impuestosItem = new XElement[]
                                {
                                    new XElement(cac + "TaxTotal",
                                        new XElement(cbc + "TaxAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(igvItem))),
                                        new XElement(cac + "TaxSubtotal",
                                            new XElement(cbc + "TaxableAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(Convert.ToDecimal(row["vcValorVentaUnitarioSigv"])))),
                                            new XElement(cbc + "TaxAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(igvItem))),
                                            new XElement(cac + "TaxCategory",
                                                new XElement(cbc + "ID", esInafecto ? "O" : "S"),
                                                new XElement(cbc + "Percent", string.Format("{0:0.00}", esInafecto ? 0m : porceImpuesto)),
                                                new XElement(cbc + "TaxExemptionReasonCode", row["cCodigoRazonTributo"].ToString().Trim()),
                                                new XElement(cac + "TaxScheme",
                                                    new XElement(cbc + "ID", row["cCodigoTributo"].ToString().Trim()),
                                                    new XElement(cbc + "Name", row["cNombreTributo"].ToString().Trim()),
                                                    new XElement(cbc + "TaxTypeCode", row["cCodigoTributoInternacional"].ToString().Trim())))))
                                };
                            }
                            // Lines marked unaffected always use category O, reason 30 and scheme
                            // 9998 INA, with zero tax.
                            if (flagInafecto == "S")
                            {
                                // Here the tax name only sets Percent: INA gives 0.00 and any
                                // other name the header rate, while the tax stays 0.00.
                                bool esInafecto = row["cNombreTributo"].ToString().Trim() == "INA";
                                precios = new XElement[]
                                {
                                    new XElement(cac + "AlternativeConditionPrice",
                                        new XElement(cbc + "PriceAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(precioConIgv))),
                                        new XElement(cbc + "PriceTypeCode",
                                            new XAttribute("listName", "Tipo de Precio"),
                                            new XAttribute("listAgencyName", "PE:SUNAT"),
                                            new XAttribute("listURI", "urn:pe:gob:sunat:cpe:see:gem:catalogos:catalogo16"),
                                            row["cTipoPrecio"].ToString().Trim()))
                                };
                                impuestosItem = new XElement[]
                                {
                                    new XElement(cac + "TaxTotal",
                                        new XElement(cbc + "TaxAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", "0.00")),
                                        new XElement(cac + "TaxSubtotal",
                                            new XElement(cbc + "TaxableAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(Convert.ToDecimal(row["vcValorVentaUnitarioSigv"])))),
                                            new XElement(cbc + "TaxAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", "0.00")),
                                            new XElement(cac + "TaxCategory",
                                                new XElement(cbc + "ID", "O"),
                                                new XElement(cbc + "Percent", string.Format("{0:0.00}", esInafecto ? 0m : porceImpuesto)),
                                                new XElement(cbc + "TaxExemptionReasonCode", "30"),
                                                new XElement(cac + "TaxScheme",
                                                    new XElement(cbc + "ID", "9998"),
                                                    new XElement(cbc + "Name", "INA"),
                                                    new XElement(cbc + "TaxTypeCode", "FRE")))))
                                };
                            }
                            // A paid, taxable line is forced to scheme 1000 IGV with category S.
                            // This replaces the row-driven block built at 719.
                            if (flagGratuitaItem == "N" && flagInafecto == "N")
                            {
                                // Runs after the flagInafecto N branch with the same data, so for
                                // a paid line it overwrites the row-driven tax scheme with 1000
                                // IGV and the header percentage.
                                decimal igvItem = Convert.ToDecimal(row["vcValorVentaItemCigv"]) - Convert.ToDecimal(row["vcValorVentaUnitarioSigv"]);
                                precios = new XElement[]
                                {
                                    new XElement(cac + "AlternativeConditionPrice",
                                        new XElement(cbc + "PriceAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(precioConIgv))),
                                        new XElement(cbc + "PriceTypeCode",
                                            new XAttribute("listName", "Tipo de Precio"),
                                            new XAttribute("listAgencyName", "PE:SUNAT"),
                                            new XAttribute("listURI", "urn:pe:gob:sunat:cpe:see:gem:catalogos:catalogo16"),
                                            row["cTipoPrecio"].ToString().Trim()))
                                };
                                // For a paid line of 59.00 with tax and 50.00 without, TaxAmount
                                // is 9.00 on a base of 50.00.
                                impuestosItem = new XElement[]
                                {
                                    new XElement(cac + "TaxTotal",
                                        new XElement(cbc + "TaxAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(igvItem))),
                                        new XElement(cac + "TaxSubtotal",
                                            new XElement(cbc + "TaxableAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(Convert.ToDecimal(row["vcValorVentaUnitarioSigv"])))),
                                            new XElement(cbc + "TaxAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(igvItem))),
                                            new XElement(cac + "TaxCategory",
                                                new XElement(cbc + "ID", "S"),
                                                new XElement(cbc + "Percent", string.Format("{0:0.00}", porceImpuesto)),
                                                new XElement(cbc + "TaxExemptionReasonCode", row["cCodigoRazonTributo"].ToString().Trim()),
                                                new XElement(cac + "TaxScheme",
                                                    new XElement(cbc + "ID", "1000"),
                                                    new XElement(cbc + "Name", "IGV"),
                                                    new XElement(cbc + "TaxTypeCode", "VAT")))))
                                };
                            }
                            // A free taxable line uses reason 11 and scheme 9996 GRA, and the
                            // price type is written as 02 regardless of the row.
                            if (flagGratuitaItem == "S" && flagInafecto == "N")
                            {
                                // This branch also overwrites the row-driven block. The tax is
                                // still computed from the row amounts, so a free line of 118.00
                                // with tax and 100.00 without reports 18.00 under scheme 9996.
                                decimal igvItem = Convert.ToDecimal(row["vcValorVentaItemCigv"]) - Convert.ToDecimal(row["vcValorVentaUnitarioSigv"]);
                                precios = new XElement[]
                                {
                                    new XElement(cac + "AlternativeConditionPrice",
                                        new XElement(cbc + "PriceAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(precioConIgv))),
                                        new XElement(cbc + "PriceTypeCode",
                                            new XAttribute("listName", "Tipo de Precio"),
                                            new XAttribute("listAgencyName", "PE:SUNAT"),
                                            new XAttribute("listURI", "urn:pe:gob:sunat:cpe:see:gem:catalogos:catalogo16"),
                                            "02"))
                                };
                                // This TaxCategory has no ID element. Percent is the header rate
                                // and the reason code is fixed.
                                impuestosItem = new XElement[]
                                {
                                    new XElement(cac + "TaxTotal",
                                        new XElement(cbc + "TaxAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(igvItem))),
                                        new XElement(cac + "TaxSubtotal",
                                            new XElement(cbc + "TaxableAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(Convert.ToDecimal(row["vcValorVentaUnitarioSigv"])))),
                                            new XElement(cbc + "TaxAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(igvItem))),
                                            new XElement(cac + "TaxCategory",
                                                new XElement(cbc + "Percent", string.Format("{0:0.00}", porceImpuesto)),
                                                new XElement(cbc + "TaxExemptionReasonCode", "11"),
                                                new XElement(cac + "TaxScheme",
                                                    new XElement(cbc + "ID", "9996"),
                                                    new XElement(cbc + "Name", "GRA"),
                                                    new XElement(cbc + "TaxTypeCode", "FRE")))))
                                };
                            }
                        }

                        // The bag-tax line is recognized only by this exact, case-sensitive
                        // description. Its line value and price are written as 0.00.
                        if (row["vcDescripcionItem"].ToString().Equals("ICBPER BOLSA PLASTICA"))
                        {
                            // The bag-tax line is chosen by description alone, whatever the price
                            // type and flags. The quantity is formatted with two decimals, and the
                            // fragments built above for the row are still attached.
                            xLinea = new XElement(cac + "InvoiceLine",
                                          new XElement(cbc + "ID", fila + 1),
                                          new XElement(cbc + "InvoicedQuantity",
                                              new XAttribute("unitCode", row["cUnidadMedida"].ToString().Trim()),
                                              new XAttribute("unitCodeListID", "UN/ECE rec 20"),
                                              new XAttribute("unitCodeListAgencyName", "United Nations Economic Commission for Europe"),
                                              string.Format("{0:0.00}", Convert.ToDecimal(row["vcCantidadItem"]))),
                                          new XElement(cbc + "LineExtensionAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", "0.00")),
                                          new XElement(cac + "PricingReference", precios),
                                          impuestosItem,
                                          new XElement(cac + "Item",
                                              new XElement(cbc + "Description", new XCData(row["vcDescripcionItem"].ToString().Trim())),
                                              new XElement(cac + "SellersItemIdentification", new XElement(cbc + "ID", row["cOrdenItem"].ToString().Trim()))),
                                          new XElement(cac + "Price",
                                              new XElement(cbc + "PriceAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", "0.00"))));
                        }
                        else
                        {
                            // Read again, untrimmed, for the line layout. The fragment code above
                            // used separate reads of the same columns.
                            string flagGratuitaItem = row["FlagTransferenciaGratuitaD"].ToString();
                            string flagInafecto = row["flag_inafecto"].ToString();

                            // Both later branches reassign xLinea, so this line survives only when
                            // the free flag is neither N nor S.
                            if (flagInafecto == "S")
                            {
                                // An unaffected line's value is quantity times unit value. For
                                // example, 3 × 10.50 gives 31.50.
                                totalItem = Convert.ToDecimal(row["vcCantidadItem"].ToString().Trim()) * Convert.ToDecimal(row["vcValorUnitario"].ToString().Trim());
                                // The Price is the raw vcValorUnitario text, written unrounded,
                                // while LineExtensionAmount is the product formatted with two
                                // decimals.
                                xLinea = new XElement(cac + "InvoiceLine",
                                              new XElement(cbc + "ID", fila + 1),
                                              new XElement(cbc + "InvoicedQuantity",
                                                  new XAttribute("unitCode", row["cUnidadMedida"].ToString().Trim()),
                                                  new XAttribute("unitCodeListID", "UN/ECE rec 20"),
                                                  new XAttribute("unitCodeListAgencyName", "United Nations Economic Commission for Europe"),
                                                  string.Format("{0:0.00}", Convert.ToDecimal(row["vcCantidadItem"]))),
                                              new XElement(cbc + "LineExtensionAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(totalItem))),
                                              new XElement(cac + "PricingReference", precios),
                                              impuestosItem,
                                              new XElement(cac + "Item",
                                                  new XElement(cbc + "Description", new XCData(row["vcDescripcionItem"].ToString().Trim())),
                                                  new XElement(cac + "SellersItemIdentification", new XElement(cbc + "ID", row["cOrdenItem"].ToString().Trim()))),
                                              new XElement(cac + "Price",
                                                  new XElement(cbc + "PriceAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", row["vcValorUnitario"].ToString().Trim()))));
                            }
                            // For a row with flag_inafecto "S" and the free flag "N", this branch
                            // runs after the one at 864 and replaces its line. The last matching
                            // branch decides which InvoiceLine is added.
                            if (flagGratuitaItem == "N")
                            {
                                // LineExtensionAmount is the row's amount without tax, and Price
                                // is that amount divided by the quantity: 100.00 for 4 units gives
                                // a price of 25.00.
                                xLinea = new XElement(cac + "InvoiceLine",
                                              new XElement(cbc + "ID", fila + 1),
                                              new XElement(cbc + "InvoicedQuantity",
                                                  new XAttribute("unitCode", row["cUnidadMedida"].ToString().Trim()),
                                                  new XAttribute("unitCodeListID", "UN/ECE rec 20"),
                                                  new XAttribute("unitCodeListAgencyName", "United Nations Economic Commission for Europe"),
                                                  string.Format("{0:0.00}", Convert.ToDecimal(row["vcCantidadItem"]))),
                                              new XElement(cbc + "LineExtensionAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(Convert.ToDecimal(row["vcValorVentaUnitarioSigv"])))),
                                              new XElement(cac + "PricingReference", precios),
                                              impuestosItem,
                                              new XElement(cac + "Item",
                                                  new XElement(cbc + "Description", new XCData(row["vcDescripcionItem"].ToString().Trim())),
                                                  new XElement(cac + "SellersItemIdentification", new XElement(cbc + "ID", row["cOrdenItem"].ToString().Trim()))),
                                              new XElement(cac + "Price",
                                                  new XElement(cbc + "PriceAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(precioSinIgv)))));
                            }
                            // A free line reports zero line value and zero price. The reference
                            // price in precios still carries the price with tax.
                            if (flagGratuitaItem == "S")
                            {
                                xLinea = new XElement(cac + "InvoiceLine",
                                              new XElement(cbc + "ID", fila + 1),
                                              new XElement(cbc + "InvoicedQuantity",
                                                  new XAttribute("unitCode", row["cUnidadMedida"].ToString().Trim()),
                                                  new XAttribute("unitCodeListID", "UN/ECE rec 20"),
                                                  new XAttribute("unitCodeListAgencyName", "United Nations Economic Commission for Europe"),
                                                  string.Format("{0:0.00}", Convert.ToDecimal(row["vcCantidadItem"]))),
                                              new XElement(cbc + "LineExtensionAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", "0.00")),
                                              new XElement(cac + "PricingReference", precios),
                                              impuestosItem,
                                              new XElement(cac + "Item",
                                                  new XElement(cbc + "Description", new XCData(row["vcDescripcionItem"].ToString().Trim())),
                                                  new XElement(cac + "SellersItemIdentification", new XElement(cbc + "ID", row["cOrdenItem"].ToString().Trim()))),
                                              new XElement(cac + "Price",
                                                  new XElement(cbc + "PriceAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", "0.00"))));
                            }
                        }
                    }

                    // Credit note lines are built in one step from the row, without the price-type
                    // and flag logic of invoices.
                    if (cTipoDocumento == "07")
                    {
                        // The line tax is the row's amount with tax minus its amount without:
                        // 59.00 minus 50.00 gives 9.00.
                        decimal igvItem = Convert.ToDecimal(row["vcValorVentaItemCigv"]) - Convert.ToDecimal(row["vcValorVentaUnitarioSigv"]);
                        // Both LineExtensionAmount and TaxableAmount show this absolute amount
                        // without tax.
                        decimal valorVentaItem = Math.Abs(Convert.ToDecimal(row["vcValorVentaUnitarioSigv"]));
                        // Credit note lines keep the row's quantity and unit as given, always use
                        // IGV category S, and use price type 01.
                        xLinea = new XElement(cac + "CreditNoteLine",
                                      new XElement(cbc + "ID", fila + 1),
                                      new XElement(cbc + "CreditedQuantity",
                                          new XAttribute("unitCode", row["cUnidadMedida"].ToString().Trim()),
                                          row["vcCantidadItem"].ToString().Trim()),
                                      new XElement(cbc + "LineExtensionAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", valorVentaItem)),
                                      new XElement(cac + "PricingReference",
                                          new XElement(cac + "AlternativeConditionPrice",
                                              new XElement(cbc + "PriceAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(precioConIgv))),
                                              new XElement(cbc + "PriceTypeCode",
                                                  new XAttribute("listName", "Tipo de Precio"),
                                                  new XAttribute("listAgencyName", "PE:SUNAT"),
                                                  new XAttribute("listURI", "urn:pe:gob:sunat:cpe:see:gem:catalogos:catalogo16"),
                                                  "01"))),
                                      new XElement(cac + "TaxTotal",
                                          new XElement(cbc + "TaxAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(igvItem))),
                                          new XElement(cac + "TaxSubtotal",
                                              new XElement(cbc + "TaxableAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(Convert.ToDecimal(row["vcValorVentaUnitarioSigv"])))),
                                              new XElement(cbc + "TaxAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(igvItem))),
                                              new XElement(cac + "TaxCategory",
                                                  new XElement(cbc + "ID", "S"),
                                                  new XElement(cbc + "Percent", string.Format("{0:0.00}", porceImpuesto)),
                                                  new XElement(cbc + "TaxExemptionReasonCode", row["cCodigoRazonTributo"].ToString().Trim()),
                                                  new XElement(cac + "TaxScheme",
                                                      new XElement(cbc + "ID", "1000"),
                                                      new XElement(cbc + "Name", "IGV"),
                                                      new XElement(cbc + "TaxTypeCode", "VAT"))))),
                                      new XElement(cac + "Item",
                                          new XElement(cbc + "Description", new XCData(row["vcDescripcionItem"].ToString().Trim())),
                                          new XElement(cac + "SellersItemIdentification", new XElement(cbc + "ID", row["cOrdenItem"].ToString().Trim()))),
                                      new XElement(cac + "Price",
                                          new XElement(cbc + "PriceAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(precioSinIgv)))));
                    }

                    // Debit lines use the same derivation as credit lines. Only the element names
                    // and the fixed quantity differ.
                    if (cTipoDocumento == "08")
                    {
                        decimal igvItem = Convert.ToDecimal(row["vcValorVentaItemCigv"]) - Convert.ToDecimal(row["vcValorVentaUnitarioSigv"]);
                        decimal valorVentaItem = Math.Abs(Convert.ToDecimal(row["vcValorVentaUnitarioSigv"]));
                        // Debit note lines always state one unit of NIU. The amounts come from the
                        // row totals.
                        xLinea = new XElement(cac + "DebitNoteLine",
                                      new XElement(cbc + "ID", fila + 1),
                                      new XElement(cbc + "DebitedQuantity",
                                          new XAttribute("unitCode", "NIU"),
                                          "1.0"),
                                      new XElement(cbc + "LineExtensionAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(valorVentaItem))),
                                      new XElement(cac + "PricingReference",
                                          new XElement(cac + "AlternativeConditionPrice",
                                              new XElement(cbc + "PriceAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(precioConIgv))),
                                              new XElement(cbc + "PriceTypeCode",
                                                  new XAttribute("listName", "Tipo de Precio"),
                                                  new XAttribute("listAgencyName", "PE:SUNAT"),
                                                  new XAttribute("listURI", "urn:pe:gob:sunat:cpe:see:gem:catalogos:catalogo16"),
                                                  "01"))),
                                      new XElement(cac + "TaxTotal",
                                          new XElement(cbc + "TaxAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(igvItem))),
                                          new XElement(cac + "TaxSubtotal",
                                              new XElement(cbc + "TaxableAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(Convert.ToDecimal(row["vcValorVentaUnitarioSigv"])))),
                                              new XElement(cbc + "TaxAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(igvItem))),
                                              new XElement(cac + "TaxCategory",
                                                  new XElement(cbc + "ID", "S"),
                                                  new XElement(cbc + "Percent", string.Format("{0:0.00}", porceImpuesto)),
                                                  new XElement(cbc + "TaxExemptionReasonCode", row["cCodigoRazonTributo"].ToString().Trim()),
                                                  new XElement(cac + "TaxScheme",
                                                      new XElement(cbc + "ID", "1000"),
                                                      new XElement(cbc + "Name", "IGV"),
                                                      new XElement(cbc + "TaxTypeCode", "VAT"))))),
                                      new XElement(cac + "Item",
                                          new XElement(cbc + "Description", new XCData(row["vcDescripcionItem"].ToString().Trim())),
                                          new XElement(cac + "SellersItemIdentification", new XElement(cbc + "ID", row["cOrdenItem"].ToString().Trim()))),
                                      new XElement(cac + "Price",
                                          new XElement(cbc + "PriceAmount", new XAttribute("currencyID", tipomoneda), string.Format("{0:0.00}", Math.Abs(precioSinIgv)))));
                    }

                    // Voided lines take their fields from reused detail columns: cOrdenItem is the
                    // line number, cUnidadMedida the document type and vcDescripcionItem the void
                    // reason.
                    if (cTipoDocumento == "RA")
                    {
                        // For voided lists, vcCantidadItem holds the document as series and number
                        // joined by a hyphen. A value without a hyphen leaves one part, so index 1
                        // throws and the whole generation returns false.
                        string[] partesDocumento = row["vcCantidadItem"].ToString().Trim().Split('-');
                        // LineID is the stored cOrdenItem, not fila + 1, so the caller decides the
                        // numbering. For B001-45 the serial is B001 and the number is 45. A value
                        // with more hyphens keeps only the first two parts.
                        xLinea = new XElement(sac + "VoidedDocumentsLine",
                                      new XElement(cbc + "LineID", row["cOrdenItem"].ToString().Trim().Trim()),
                                      new XElement(cbc + "DocumentTypeCode", row["cUnidadMedida"].ToString().Trim().Trim()),
                                      new XElement(sac + "DocumentSerialID", partesDocumento[0].Trim()),
                                      new XElement(sac + "DocumentNumberID", partesDocumento[1].Trim()),
                                      new XElement(sac + "VoidReasonDescription", row["vcDescripcionItem"].ToString().Trim()));
                    }

                    if (cTipoDocumento == "RC")
                    {
                        // For summaries the detail columns carry other data. vcDescripcionItem is
                        // the series, vcCantidadItem the first number, cUnidadMedida the last
                        // number and cOrdenItem the document type. The lookup key is built from
                        // those pieces.
                        HDocumentoBL objHDocumentoBL = new HDocumentoBL();
                        HDocumentoBE objHDocumentoBE = new HDocumentoBE();
                        ((BaseBE)objHDocumentoBE).TipoConsulta = "08";
                        // For series B001 with numbers 1 to 25, this key is B001-1 and the next
                        // one is B001-25.
                        objHDocumentoBE.vcFirmaDigital = row["vcDescripcionItem"].ToString().Trim() + "-" + row["vcCantidadItem"].ToString().Trim();
                        objHDocumentoBE.vcFR_SIG = row["vcDescripcionItem"].ToString().Trim() + "-" + row["cUnidadMedida"].ToString().Trim();
                        // The document type for the lookup comes from cOrdenItem, the same column
                        // written as DocumentTypeCode.
                        objHDocumentoBE.cTipoDocumentoEmisor = row["cOrdenItem"].ToString().Trim();
                        objHDocumentoBE.dtFechaCreacion = DateTime.Now;
                        objHDocumentoBE.dtFechaEnvioEMail = DateTime.Now;
                        objHDocumentoBE.dtFechaProceso = DateTime.Now;
                        // One lookup runs per detail row, so a summary with many rows issues that
                        // many calls.
                        List<HDocumentoBE> lstDocumentos = objHDocumentoBL.fnGetHDocumento(objHDocumentoBE);

                        // Created per row, so each summary line carries only its own payments and
                        // charges.
                        List<XElement> lstPagos = new List<XElement>();
                        List<XElement> lstCargos = new List<XElement>();
                        // The IGV setting is read as a whole percentage and divided by 100. A
                        // setting of 18 gives 0.18. A missing key throws, and a value in the wrong
                        // culture format fails to convert.
                        decimal tasaIGV = Convert.ToDecimal(ConfigurationSettings.AppSettings["IGV"].ToString().Trim()) / 100;
                        // Both start at zero for every row. A row whose lookup does not return
                        // exactly one document keeps these zeros.
                        decimal igvResumen = 0;
                        decimal totalResumen = 0;

                        // Amounts are taken only when the lookup returns exactly one document.
                        // With no match or several, no BillingPayment or AllowanceCharge is
                        // written, and the line total and IGV stay 0.00.
                        if (lstDocumentos.Count == 1 && lstDocumentos != null)
                        {
                            // Each amount below is compared as text with 0.000 and then converted.
                            // A non-numeric stored value throws, and the whole generation returns
                            // false.
                            HDocumentoBE documento = lstDocumentos[0];

                            // The comparison is against the text "0.000" with three decimals. Any
                            // other spelling of zero, such as "0" or "0.00", takes the amount
                            // branch and writes 0.00 there.
                            if (documento.vcMontoGravado.Trim() != "0.000")
                            {
                                // The currency is fixed at PEN whatever the header currency.
                                // InstructionID 01 carries the taxed amount, 02 the exonerated and
                                // 03 the unaffected, and all three are always written, with 0.00
                                // when the amount is zero.
                                lstPagos.Add(new XElement(sac + "BillingPayment",
                                                 new XElement(cbc + "PaidAmount", new XAttribute("currencyID", "PEN"), string.Format("{0:0.00}", Math.Abs(Convert.ToDecimal(documento.vcMontoGravado)))),
                                                 new XElement(cbc + "InstructionID", "01")));
                                // The tax is computed from the taxed base at the configured rate,
                                // not read from the stored document. For a base of 100.00 at 18,
                                // the IGV is 18.00 and the running total becomes 118.00.
                                igvResumen = Math.Abs(Convert.ToDecimal(documento.vcMontoGravado)) * tasaIGV;
                                // Assigned rather than added, which fits the single document read
                                // per row. The IGV is not rounded here, but string.Format rounds
                                // it to two decimals when it is written.
                                totalResumen += Math.Abs(Convert.ToDecimal(documento.vcMontoGravado)) + igvResumen;
                            }
                            else
                            {
                                lstPagos.Add(new XElement(sac + "BillingPayment",
                                                 new XElement(cbc + "PaidAmount", new XAttribute("currencyID", "PEN"), "0.00"),
                                                 new XElement(cbc + "InstructionID", "01")));
                            }

                            // Exonerated amounts get no tax of their own. They only add to the
                            // line total.
                            if (documento.vcMontoExonerado.Trim() != "0.000")
                            {
                                lstPagos.Add(new XElement(sac + "BillingPayment",
                                                 new XElement(cbc + "PaidAmount", new XAttribute("currencyID", "PEN"), string.Format("{0:0.00}", Math.Abs(Convert.ToDecimal(documento.vcMontoExonerado)))),
                                                 new XElement(cbc + "InstructionID", "02")));
                                // Exonerated, unaffected and other-charge amounts are added to the
                                // line total without tax. Taxed 100 plus exonerated 20 plus
                                // unaffected 5 gives 18 + 125 = 143.00.
                                totalResumen += Math.Abs(Convert.ToDecimal(documento.vcMontoExonerado));
                            }
                            else
                            {
                                lstPagos.Add(new XElement(sac + "BillingPayment",
                                                 new XElement(cbc + "PaidAmount", new XAttribute("currencyID", "PEN"), "0.00"),
                                                 new XElement(cbc + "InstructionID", "02")));
                            }

                            if (documento.vcMontoInafecto.Trim() != "0.000")
                            {
                                // This amount is written with its stored sign, while its addition
                                // to the line total uses the absolute value.
                                lstPagos.Add(new XElement(sac + "BillingPayment",
                                                 new XElement(cbc + "PaidAmount", new XAttribute("currencyID", "PEN"), string.Format("{0:0.00}", Convert.ToDecimal(documento.vcMontoInafecto))),
                                                 new XElement(cbc + "InstructionID", "03")));
                                totalResumen += Math.Abs(Convert.ToDecimal(documento.vcMontoInafecto));
                            }
                            else
                            {
                                lstPagos.Add(new XElement(sac + "BillingPayment",
                                                 new XElement(cbc + "PaidAmount", new XAttribute("currencyID", "PEN"), "0.00"),
                                                 new XElement(cbc + "InstructionID", "03")));
                            }

                            // Other charges are written only when they are neither "0.000" nor
                            // empty. An empty value writes no AllowanceCharge, while "0.000"
                            // writes one with 0.00.
                            if (documento.vcOtrosCargos.Trim() != "0.000")
                            {
                                if (documento.vcOtrosCargos.Trim() != "")
                                {
                                    // The charge is written with its stored sign and added to the
                                    // total as an absolute value. Other charges of 10.00 raise the
                                    // earlier example's 143.00 to 153.00.
                                    lstCargos.Add(new XElement(cac + "AllowanceCharge",
                                                      new XElement(cbc + "ChargeIndicator", "true"),
                                                      new XElement(cbc + "Amount", new XAttribute("currencyID", "PEN"), string.Format("{0:0.00}", Convert.ToDecimal(documento.vcOtrosCargos)))));
                                    totalResumen += Math.Abs(Convert.ToDecimal(documento.vcOtrosCargos));
                                }
                            }
                            else
                            {
                                lstCargos.Add(new XElement(cac + "AllowanceCharge",
                                                  new XElement(cbc + "ChargeIndicator", "true"),
                                                  new XElement(cbc + "Amount", new XAttribute("currencyID", "PEN"), "0.00")));
                            }
                        }

                        // Each summary line always carries three TaxTotal blocks. ISC and OTROS
                        // are fixed at 0.00, and only IGV takes the computed value.
                        XElement[] impuestosResumen = new XElement[]
                        {
                            new XElement(cac + "TaxTotal",
                                new XElement(cbc + "TaxAmount", new XAttribute("currencyID", "PEN"), "0.00"),
                                new XElement(cac + "TaxSubtotal",
                                    new XElement(cbc + "TaxAmount", new XAttribute("currencyID", "PEN"), "0.00"),
                                    new XElement(cac + "TaxCategory",
                                        new XElement(cac + "TaxScheme",
                                            new XElement(cbc + "ID", "2000"),
                                            new XElement(cbc + "Name", "ISC"),
                                            new XElement(cbc + "TaxTypeCode", "EXC"))))),
                            new XElement(cac + "TaxTotal",
                                new XElement(cbc + "TaxAmount", new XAttribute("currencyID", "PEN"), string.Format("{0:0.00}", igvResumen)),
                                new XElement(cac + "TaxSubtotal",
                                    new XElement(cbc + "TaxAmount", new XAttribute("currencyID", "PEN"), string.Format("{0:0.00}", igvResumen)),
                                    new XElement(cac + "TaxCategory",
                                        new XElement(cac + "TaxScheme",
                                            new XElement(cbc + "ID", "1000"),
                                            new XElement(cbc + "Name", "IGV"),
                                            new XElement(cbc + "TaxTypeCode", "VAT"))))),
                            new XElement(cac + "TaxTotal",
                                new XElement(cbc + "TaxAmount", new XAttribute("currencyID", "PEN"), "0.00"),
                                new XElement(cac + "TaxSubtotal",
                                    new XElement(cbc + "TaxAmount", new XAttribute("currencyID", "PEN"), "0.00"),
                                    new XElement(cac + "TaxCategory",
                                        new XElement(cac + "TaxScheme",
                                            new XElement(cbc + "ID", "9999"),
                                            new XElement(cbc + "Name", "OTROS"),
                                            new XElement(cbc + "TaxTypeCode", "OTH")))))
                        };

                        // LineID numbers summary lines from 1 in detail-row order. Voided lines
                        // use cOrdenItem instead.
                        xLinea = new XElement(sac + "SummaryDocumentsLine",
                                      new XElement(cbc + "LineID", fila + 1),
                                      new XElement(cbc + "DocumentTypeCode", row["cOrdenItem"].ToString().Trim()),
                                      new XElement(sac + "DocumentSerialID", row["vcDescripcionItem"].ToString().Trim()),
                                      new XElement(sac + "StartDocumentNumberID", row["vcCantidadItem"].ToString().Trim()),
                                      new XElement(sac + "EndDocumentNumberID", row["cUnidadMedida"].ToString().Trim()),
                                      new XElement(sac + "TotalAmount", new XAttribute("currencyID", "PEN"), string.Format("{0:0.00}", Math.Abs(totalResumen))),
                                      lstPagos,
                                      lstCargos,
                                      impuestosResumen);
                    }

                    // Each line is appended after the monetary totals, in row order. A null
                    // xLinea, from a row no branch handled, is skipped.
                    objXML.Add(xLinea);
                }

                // The root joins the document only after every block is built, so Save writes the
                // declaration and the finished root together.
                objXMLDocument1.Add(objXML);
                // The output path is the XML folder setting plus the file name with an .XML
                // extension. Saving replaces an existing file of that name.
                string rutaxml = ConfigurationSettings.AppSettings["XML"].ToString().Trim() + "\\" + filename + ".XML";
                // A missing XML setting throws NullReferenceException at ToString, and a folder
                // that does not exist makes Save fail. Both end in the catch.
                objXMLDocument1.Save(rutaxml);


            // Signing reads the saved file, so it must come after Save. The document number is
            // passed in two argument positions.
            FirmarXML(dtCabecera.Rows[0]["cRucEmisor"].ToString().Trim(), rutaxml, filename, dtCabecera.Rows[0]["cNumeroDocumento"].ToString().Trim(), dtCabecera.Rows[0]["cTipoDocumentoEmisor"].ToString().Trim(), dtCabecera.Rows[0]["cNumeroDocumento"].ToString().Trim());



          
                // Reached only after FirmarXML returns without throwing.
                flagXML = true;
          } catch (Exception error)  {
                // Any exception from reading, building, saving or signing ends here with a message
                // box and a false result. A file saved before a signing failure stays on disk.
                MessageBox.Show("Error Generar XML " + error.Message);
          
                // The message uses only error.Message, so the exception type and stack trace are
                // not shown.
                flagXML = false;
            }

            // The single exit point. Callers see only true or false, never the exception.
            return flagXML;
        }

    }
}
