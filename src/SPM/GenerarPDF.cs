/*
 * Turns an electronic sales document held in a DataSet into an A4 PDF, writes it to a fixed folder
 * and returns the file's bytes. Row 0 of the first table supplies every header value and total,
 * and each row of the second table becomes one line of the item grid. The page is built top to
 * bottom from nested iTextSharp tables: the issuer block and document box, then the customer and
 * date box, then the item grid, then a footer with the amount in words, a QR code built from the
 * signature column and the totals. The document type code 01, 03, 07 or 08 decides the titles, the
 * identity label and whether reference rows appear.
 */
using System;
using System.Collections.Generic;
using System.IO;
using System.Data;
using System.Drawing;
using System.Data.SqlClient;

using iTextSharp.text;
using iTextSharp.text.pdf;
using iTextSharp.text.html;
using iTextSharp.text.pdf.qrcode;

using Image = iTextSharp.text.Image;
using Rectangle = iTextSharp.text.Rectangle;

namespace SPM
{
    /// <summary>
    /// Holds no state. Each call builds its own fonts, tables and file handles, so separate calls
    /// share only the output folder, and two calls with the same file name write to the same path.
    /// </summary>
    public class GenerarPDF
    {
        /// <summary>
        /// Returns the bytes of the written PDF, or null when the header table has no rows, and in
        /// that case no file is touched. The caller's filename becomes the base name, with ".pdf"
        /// appended. An unparsable date or amount throws, and the caller gets no result.
        /// </summary>
        public byte[] fnGeneraPDF(string filename, DataSet dsFactura)
        {
            byte[] bArreglo = null;

            // Tables are taken by position, so a DataSet with fewer than two tables throws
            // IndexOutOfRangeException before the row check below runs.
            DataTable dtFactCabecera = dsFactura.Tables[0];
            DataTable dtFactDetalle = dsFactura.Tables[1];

            #region [Detalle de la Factura]

            // Only the first header row is read, and any further rows are ignored.
            if (dtFactCabecera != null && dtFactCabecera.Rows.Count > 0)
            {
                // Each column must exist under these names or the row indexer throws. A DBNull
                // value turns into an empty string through ToString, and an empty string later
                // fails Convert.ToDecimal for the amount columns.
                String codigodocumento = dtFactCabecera.Rows[0]["cNumeroDocumento"].ToString();
                String str_monto_letras = dtFactCabecera.Rows[0]["MontoLetra"].ToString();
                String vcImporteTotal = dtFactCabecera.Rows[0]["vcImporteTotal"].ToString();
                String vcMontoGravado = dtFactCabecera.Rows[0]["vcMontoGravado"].ToString();
                String vcMontoInafecto = dtFactCabecera.Rows[0]["vcMontoInafecto"].ToString();
                String vcMontoDescuento = dtFactCabecera.Rows[0]["vcMontoDescuento"].ToString();
                String vcIGV = dtFactCabecera.Rows[0]["vcIGV"].ToString();
                String tipodocumento13 = "";
                String strFirma = dtFactCabecera.Rows[0]["vcFirmaDigital"].ToString();
                String nro_autorizacion_sunat = dtFactCabecera.Rows[0]["NUMERO_RESOLUCION_SUNAT"].ToString();
                String documento_descripcion = "";
                String vcTipoDocumentoModifica = dtFactCabecera.Rows[0]["vcTipoDocumentoModifica"].ToString();
                String cTipoDocumentoEmisor = dtFactCabecera.Rows[0]["cTipoDocumentoEmisor"].ToString();
                String cRazonSocialAdquiriente = dtFactCabecera.Rows[0]["vcRazonSocialAdquiriente"].ToString();
                String cDireccionAdquiriente = dtFactCabecera.Rows[0]["vcDireccionAdquiriente"].ToString();
                String cNroReferencia = dtFactCabecera.Rows[0]["cNroReferencia"].ToString();
                String cOrdenCompra = dtFactCabecera.Rows[0]["vcOrdenCompra"].ToString();
                String cRucAdquiriente = dtFactCabecera.Rows[0]["vcRucAdquiriente"].ToString();
                String cFechaEmision = dtFactCabecera.Rows[0]["cFechaEmision"].ToString();
                // Parsed with the current thread culture. A string that does not parse throws
                // FormatException before any file is created, and ToShortDateString then keeps
                // only the date part in that culture's pattern.
                DateTime FEC_FACTURACION = Convert.ToDateTime(cFechaEmision);
                String cFecha = FEC_FACTURACION.ToShortDateString();
                String cMoneda = dtFactCabecera.Rows[0]["cTipoMoneda"].ToString();
                // The issuer type picks the identity label printed beside the customer number: 01
                // gives RUC and 03 gives DNI. A code outside 01, 03, 07 and 08 leaves both strings
                // empty.
                if (cTipoDocumentoEmisor.Equals("01"))
                {
                    tipodocumento13 = "RUC";
                    documento_descripcion = "FACTURA ELECTRÓNICA";
                }
                if (cTipoDocumentoEmisor.Equals("03"))
                {
                    tipodocumento13 = "DNI";
                    documento_descripcion = "BOLETA ELECTRÓNICA";
                }
                // For a credit note the label follows the type of the modified document. A
                // modified type other than 01 or 03 leaves the label empty here, while the
                // debit-note branch below falls back to RUC.
                if (cTipoDocumentoEmisor.Equals("07"))
                {
                    if (vcTipoDocumentoModifica.Equals("03"))
                        tipodocumento13 = "DNI";
                    if (vcTipoDocumentoModifica.Equals("01"))
                        tipodocumento13 = "RUC";
                    documento_descripcion = "NOTA CRÉDITO ELECTRÓNICA";
                }
                // For a debit note, a modified type of "03" gives "DNI" and any other modified
                // type ends as "RUC".
                if (cTipoDocumentoEmisor.Equals("08"))
                {
                    if (vcTipoDocumentoModifica.Equals("03"))
                        tipodocumento13 = "DNI";
                    else if (vcTipoDocumentoModifica.Equals("01"))
                        tipodocumento13 = "RUC";
                    else
                        tipodocumento13 = "RUC";
                    documento_descripcion = "NOTA DÉBITO ELECTRÓNICA";
                }
                // The reference number and reason are read for every type, but they are printed
                // only for codes 07 and 08.
                String vcSerieNumeroDocumentoModifica = dtFactCabecera.Rows[0]["vcSerieNumeroDocumentoModifica"].ToString();
                String vcMotivoSustento = dtFactCabecera.Rows[0]["vcMotivoSustento"].ToString();
                // A blank ICBPER value is replaced by "0" so the later Convert.ToDecimal succeeds.
                // The other amount columns have no such default and throw on blank input.
                String IMPORTE_ICBPER = dtFactCabecera.Rows[0]["IMPORTE_ICBPER"].ToString().Trim() == "" ? "0" : dtFactCabecera.Rows[0]["IMPORTE_ICBPER"].ToString();
                // A4 page with 25-point left and right margins and 30-point top and bottom
                // margins. The footer line is measured from this page rectangle, not from the
                // margins.
                Document Doc = new Document(PageSize.A4, 25F, 25F, 30F, 30F);
                // The path is a fixed folder on drive C plus the caller's name, so filename
                // "F001-123" becomes F001-123.pdf in that folder. The folder must already exist,
                // or the FileStream below throws DirectoryNotFoundException.
                string FileNamePDF = "C:\\Torberio-Data\\CPE\\PDF\\" + filename + ".pdf";
                GC.Collect();
                // An earlier file with the same name is removed first. If another process holds
                // that file open, File.Delete throws IOException and nothing is built.
                if (File.Exists(FileNamePDF)) { File.Delete(FileNamePDF); }

                // The FileStream is closed by Doc.Close() through the writer, and the finally
                // block below also releases it if the build stops early, leaving a partly
                // written file.
                FileStream fsPDF = new FileStream(FileNamePDF, FileMode.Create);
                try
                {
                // The writer must be bound to the document before Doc.Open(). Everything added
                // after that point is streamed into fsPDF.
                PdfWriter PDFWriter = PdfWriter.GetInstance(Doc, fsPDF);

                // In the third argument, 1 is the bold style and 0 is normal. Sizes are in points.
                iTextSharp.text.Font FontCab = FontFactory.GetFont("Arial", 12, 1);
                iTextSharp.text.Font FontCabVar = FontFactory.GetFont("Arial", 10, 1);
                iTextSharp.text.Font FontCabVarSecond = FontFactory.GetFont("Arial", 8, 1);

                iTextSharp.text.Font FontImageBy = FontFactory.GetFont("Arial", 6, 1);

                iTextSharp.text.Font FontDocCap = FontFactory.GetFont("Arial", 14, 1, BaseColor.BLACK);
                iTextSharp.text.Font FontTitulos = FontFactory.GetFont("Arial", 8, 1);
                iTextSharp.text.Font FontTexto = FontFactory.GetFont("Arial", 8, 0);
                iTextSharp.text.Font FontTextoAzul = FontFactory.GetFont("Arial", 8, 0, BaseColor.BLUE);
                Decimal Sumatoria = 0;
                iTextSharp.text.Font fontImgSign = FontFactory.GetFont("Arial", 6, 0);
                iTextSharp.text.Font fonthwcode = FontFactory.GetFont("Arial", 8, 1);
                BaseColor Gris = iTextSharp.text.html.WebColors.GetRGBColor("#EEEEEE");

                Rectangle page = PDFWriter.PageSize;
                // Content can be added only after Open. The page rectangle captured just above is
                // later used to place the footer text.
                Doc.Open();

                // Top band with three columns in a 100:320:100 ratio, about 19%, 62% and 19% of
                // the text width. It holds the logo, the issuer block and the document identity
                // box, in that order.
                PdfPTable tblCabecera = new PdfPTable(3);
                tblCabecera.HorizontalAlignment = Element.ALIGN_LEFT;
                tblCabecera.WidthPercentage = 100;
                tblCabecera.SpacingAfter = 30f;
                tblCabecera.SetWidths(new float[] { 100, 320, 100 });
                tblCabecera.DefaultCell.Border = Rectangle.NO_BORDER;
                PdfPCell pd_cabecera = null;




                // The bitmap comes from the project resources and is handed to iTextSharp
                // re-encoded as JPEG.
                System.Drawing.Bitmap bmp = Properties.Resources.sb2;
                Image Logo = Image.GetInstance(bmp, System.Drawing.Imaging.ImageFormat.Jpeg);
                // Scaling by 150 / width * 100 percent makes the logo 150 points wide whatever its
                // pixel size. A 600-wide bitmap gives 25%, which is 150 points. Width is a float,
                // so the division is not truncated.
                Logo.ScalePercent((150f / Logo.Width * 100f));
                PdfPCell cellImagen0 = new PdfPCell(Logo);
                cellImagen0.Border = Rectangle.NO_BORDER;
                tblCabecera.AddCell(cellImagen0);
                // The middle cell is a one-column table of borderless centered rows: an empty row,
                // an empty cell, the issuer name and address text, then two more empty cells that
                // pad the block vertically.
                PdfPTable tdblFactura1 = new PdfPTable(1);
                tdblFactura1.DefaultCell.Border = Rectangle.NO_BORDER;
                PdfPCell cab1 = new PdfPCell(new Phrase(""));
                cab1.HorizontalAlignment = Element.ALIGN_CENTER;
                cab1.PaddingLeft = 10f;
                cab1.Border = Rectangle.NO_BORDER;
                tdblFactura1.AddCell(cab1);
                PdfPCell cab2 = new PdfPCell();
                cab2.HorizontalAlignment = Element.ALIGN_CENTER;
                cab2.PaddingLeft = 10f;
                cab2.Border = Rectangle.NO_BORDER;
                tdblFactura1.AddCell(cab2);
                cab1 = new PdfPCell(new Phrase("EMPRESA EJEMPLO S.A.C. \nAV. PRINCIPAL NRO. 100 INT. 1 URB. CENTRAL\nCIUDAD - CIUDAD - DISTRITO", FontTexto));
                cab1.HorizontalAlignment = Element.ALIGN_CENTER;
                cab1.PaddingLeft = 10f;
                cab1.Border = Rectangle.NO_BORDER;
                tdblFactura1.AddCell(cab1);
                cab1 = new PdfPCell();
                cab1.HorizontalAlignment = Element.ALIGN_CENTER;
                cab1.PaddingLeft = 10f;
                cab1.Border = Rectangle.NO_BORDER;
                tdblFactura1.AddCell(cab1);
                cab1 = new PdfPCell();
                cab1.HorizontalAlignment = Element.ALIGN_CENTER;
                cab1.PaddingLeft = 10f;
                cab1.Border = Rectangle.NO_BORDER;
                tdblFactura1.AddCell(cab1);

                // The nested table is wrapped in a cell so that padding can add 10 points on its
                // left and below it.
                pd_cabecera = new PdfPCell(tdblFactura1);
                pd_cabecera.Border = Rectangle.NO_BORDER;
                pd_cabecera.HorizontalAlignment = Element.ALIGN_CENTER;
                pd_cabecera.PaddingLeft = 10f;
                pd_cabecera.PaddingBottom = 10f;
                tblCabecera.AddCell(pd_cabecera);



                // The right cell is a bordered box holding the issuer tax number, a title row
                // chosen by the type code, and the document number. For a code outside 01, 03, 07
                // and 08 no title row is added, so the box has only two rows.
                PdfPTable tdblHeaderColor = new PdfPTable(1);
                tdblHeaderColor.SetWidths(new int[] { 50 });
                cab2 = new PdfPCell(new Phrase("RUC 20000000001", FontCabVar));
                cab2.HorizontalAlignment = Element.ALIGN_CENTER;
                tdblHeaderColor.AddCell(cab2);
                if (cTipoDocumentoEmisor == "01")
                {
                    cab1 = new PdfPCell(new Phrase("FACTURA ELECTRÓNICA", FontCabVarSecond));
                    cab1.HorizontalAlignment = Element.ALIGN_CENTER;
                    tdblHeaderColor.AddCell(cab1);
                }
                if (cTipoDocumentoEmisor == "03")
                {
                    cab1 = new PdfPCell(new Phrase("BOLETA ELECTRÓNICA", FontCabVarSecond));
                    cab1.HorizontalAlignment = Element.ALIGN_CENTER;
                    tdblHeaderColor.AddCell(cab1);
                }
                if (cTipoDocumentoEmisor == "07")
                {
                    cab1 = new PdfPCell(new Phrase("NOTA DE CRÉDITO ELECTRÓNICA", FontCabVarSecond));
                    cab1.HorizontalAlignment = Element.ALIGN_CENTER;
                    tdblHeaderColor.AddCell(cab1);
                }
                if (cTipoDocumentoEmisor == "08")
                {
                    cab1 = new PdfPCell(new Phrase("NOTA DE DÉBITO ELECTRÓNICA", FontCabVarSecond));
                    cab1.HorizontalAlignment = Element.ALIGN_CENTER;
                    tdblHeaderColor.AddCell(cab1);
                }

                cab2 = new PdfPCell(new Phrase(codigodocumento, FontCabVarSecond));
                cab2.HorizontalAlignment = Element.ALIGN_CENTER;
                tdblHeaderColor.AddCell(cab2);
                tblCabecera.AddCell(tdblHeaderColor);

                // Customer band with four columns in a 50:220:50:80 ratio (12.5%, 55%, 12.5% and
                // 20%). It pairs a label column with a value column twice.
                PdfPTable tblCabeceraWidths = new PdfPTable(4);
                tblCabeceraWidths.HorizontalAlignment = Element.ALIGN_LEFT;
                tblCabeceraWidths.WidthPercentage = 100;
                tblCabeceraWidths.SetWidths(new float[] { 50f, 220f, 50f, 80f });
                tblCabeceraWidths.DefaultCell.Border = Rectangle.BOX;
                tblCabeceraWidths.SpacingAfter = 10f;
                //pdCell0
                tdblHeaderColor = new PdfPTable(1);
                tdblHeaderColor.DefaultCell.Border = iTextSharp.text.Rectangle.BOX;
                PdfPCell pdCell0 = new PdfPCell();
                tdblHeaderColor.AddCell(pdCell0);
                pd_cabecera = new PdfPCell(new Phrase("Cliente   :", FontCabVarSecond));
                pd_cabecera.Border = Rectangle.LEFT_BORDER | Rectangle.RIGHT_BORDER;
                pd_cabecera.HorizontalAlignment = Element.ALIGN_RIGHT;

                tdblHeaderColor.AddCell(pd_cabecera);
                pd_cabecera = new PdfPCell(new Phrase("Direccion :", FontCabVarSecond));
                pd_cabecera.Border = Rectangle.LEFT_BORDER | Rectangle.RIGHT_BORDER;
                pd_cabecera.HorizontalAlignment = Element.ALIGN_RIGHT;
                tdblHeaderColor.AddCell(pd_cabecera);
                // Credit and debit notes add two label rows here. The value column below adds the
                // matching two rows under the same condition, which keeps labels and values
                // aligned. Changing one condition without the other shifts every following row.
                if (cTipoDocumentoEmisor.Equals("08") || cTipoDocumentoEmisor.Equals("07"))
                {
                    pd_cabecera = new PdfPCell(new Phrase("Nro Doc Ref  :", FontCabVarSecond));
                    pd_cabecera.Border = Rectangle.LEFT_BORDER | Rectangle.RIGHT_BORDER;
                    pd_cabecera.HorizontalAlignment = Element.ALIGN_RIGHT;
                    tdblHeaderColor.AddCell(pd_cabecera);

                    pd_cabecera = new PdfPCell(new Phrase("Observacion :", FontCabVarSecond));
                    pd_cabecera.Border = Rectangle.LEFT_BORDER | Rectangle.RIGHT_BORDER;
                    pd_cabecera.HorizontalAlignment = Element.ALIGN_RIGHT;
                    tdblHeaderColor.AddCell(pd_cabecera);
                }
                PdfPCell pdCell0_2 = new PdfPCell(tdblHeaderColor);
                pdCell0_2.PaddingBottom = 10f;
                // A 10-point bottom padding on each wrapper cell leaves space under the last row
                // inside the bordered column.
                tblCabeceraWidths.AddCell(pdCell0_2);



                //pdCell0
                tdblHeaderColor = new PdfPTable(1);
                tdblHeaderColor.DefaultCell.Border = iTextSharp.text.Rectangle.BOX;
                pdCell0 = new PdfPCell();
                tdblHeaderColor.AddCell(pdCell0);

                // Values are printed as read. A long name or address wraps inside the 55% column,
                // and because the two nested tables size their rows independently, that row grows
                // taller than its label on the left.
                pd_cabecera = new PdfPCell(new Phrase(cRazonSocialAdquiriente, FontTexto));
                pd_cabecera.Border = Rectangle.LEFT_BORDER | Rectangle.RIGHT_BORDER;
                pd_cabecera.HorizontalAlignment = Element.ALIGN_LEFT;
                tdblHeaderColor.AddCell(pd_cabecera);
                pd_cabecera = new PdfPCell(new Phrase(cDireccionAdquiriente, FontTexto));
                pd_cabecera.Border = Rectangle.LEFT_BORDER | Rectangle.RIGHT_BORDER;
                pd_cabecera.HorizontalAlignment = Element.ALIGN_LEFT;
                tdblHeaderColor.AddCell(pd_cabecera);
                if (cTipoDocumentoEmisor.Equals("08") || cTipoDocumentoEmisor.Equals("07"))
                {
                    pd_cabecera = new PdfPCell(new Phrase(vcSerieNumeroDocumentoModifica, FontTexto));
                    pd_cabecera.Border = Rectangle.LEFT_BORDER | Rectangle.RIGHT_BORDER;
                    pd_cabecera.HorizontalAlignment = Element.ALIGN_LEFT;
                    tdblHeaderColor.AddCell(pd_cabecera);

                    pd_cabecera = new PdfPCell(new Phrase(vcMotivoSustento, FontTexto));
                    pd_cabecera.Border = Rectangle.LEFT_BORDER | Rectangle.RIGHT_BORDER;
                    pd_cabecera.HorizontalAlignment = Element.ALIGN_LEFT;
                    tdblHeaderColor.AddCell(pd_cabecera);
                }
                pdCell0_2 = new PdfPCell(tdblHeaderColor);
                pdCell0_2.PaddingBottom = 10f;
                tblCabeceraWidths.AddCell(pdCell0_2);








                tdblHeaderColor = new PdfPTable(1);
                tdblHeaderColor.DefaultCell.Border = iTextSharp.text.Rectangle.BOX;
                pdCell0 = new PdfPCell();
                tdblHeaderColor.AddCell(pdCell0);

                pd_cabecera = new PdfPCell(new Phrase("Fecha : ", FontCabVarSecond));
                pd_cabecera.Border = Rectangle.LEFT_BORDER | Rectangle.RIGHT_BORDER;
                pd_cabecera.HorizontalAlignment = Element.ALIGN_RIGHT;
                tdblHeaderColor.AddCell(pd_cabecera);
                // The label comes from the type mapping above, for example "RUC : " on an invoice.
                // When the mapping left it empty, the cell shows only " : ".
                pd_cabecera = new PdfPCell(new Phrase(tipodocumento13 + " : ", FontCabVarSecond));
                pd_cabecera.Border = Rectangle.LEFT_BORDER | Rectangle.RIGHT_BORDER;
                pd_cabecera.HorizontalAlignment = Element.ALIGN_RIGHT;
                tdblHeaderColor.AddCell(pd_cabecera);
                pd_cabecera = new PdfPCell(new Phrase("OC: ", FontCabVarSecond));
                pd_cabecera.Border = Rectangle.LEFT_BORDER | Rectangle.RIGHT_BORDER;
                pd_cabecera.HorizontalAlignment = Element.ALIGN_RIGHT;
                tdblHeaderColor.AddCell(pd_cabecera);

                pdCell0_2 = new PdfPCell(tdblHeaderColor);
                pdCell0_2.PaddingBottom = 10f;
                tblCabeceraWidths.AddCell(pdCell0_2);

                tdblHeaderColor = new PdfPTable(1);
                tdblHeaderColor.DefaultCell.Border = iTextSharp.text.Rectangle.BOX;
                pdCell0 = new PdfPCell();
                tdblHeaderColor.AddCell(pdCell0);
                pd_cabecera = new PdfPCell(new Phrase(cFecha.Replace("12:00:00 a.m.", ""), FontTexto));
                pd_cabecera.Border = Rectangle.LEFT_BORDER | Rectangle.RIGHT_BORDER;
                pd_cabecera.HorizontalAlignment = Element.ALIGN_LEFT;
                tdblHeaderColor.AddCell(pd_cabecera);
                // The value rows follow the order of the labels to their left: date, customer
                // number, purchase order.
                pd_cabecera = new PdfPCell(new Phrase(cRucAdquiriente, FontTexto));
                pd_cabecera.Border = Rectangle.LEFT_BORDER | Rectangle.RIGHT_BORDER;
                pd_cabecera.HorizontalAlignment = Element.ALIGN_LEFT;
                tdblHeaderColor.AddCell(pd_cabecera);
                pd_cabecera = new PdfPCell(new Phrase(cOrdenCompra, FontTexto));
                pd_cabecera.Border = Rectangle.LEFT_BORDER | Rectangle.RIGHT_BORDER;
                pd_cabecera.HorizontalAlignment = Element.ALIGN_LEFT;
                tdblHeaderColor.AddCell(pd_cabecera);

                pdCell0_2 = new PdfPCell(tdblHeaderColor);
                pdCell0_2.PaddingBottom = 10f;
                tblCabeceraWidths.AddCell(pdCell0_2);
                // iTextSharp lays out a PdfPTable when it is added to the document. Both header
                // tables are therefore added only once they are complete, since cells added later
                // would not reach the page already written.
                Doc.Add(tblCabecera);
                Doc.Add(tblCabeceraWidths);

                // Item grid with seven columns in a 20:40:8:10:10:10:10 ratio. These sum to 108,
                // so the description column gets about 37% and each numeric column about 9%.
                // Header cells use the bold font and keep full boxes.
                PdfPTable tableHeaderDetail = new PdfPTable(7);
                tableHeaderDetail.HorizontalAlignment = Element.ALIGN_LEFT;
                tableHeaderDetail.WidthPercentage = 100;
                tableHeaderDetail.SetWidths(new float[] { 20, 40, 8, 10, 10, 10, 10 });
                tableHeaderDetail.SpacingAfter = 40f;
                tableHeaderDetail.DefaultCell.Border = Rectangle.BOX;




                //Cabecera de la Tabla

                PdfPCell hcell;
                hcell = new PdfPCell(new Phrase("Código", FontTitulos));
                hcell.HorizontalAlignment = Element.ALIGN_CENTER;
                tableHeaderDetail.AddCell(hcell);

                hcell = new PdfPCell(new Phrase("Producto", FontTitulos));
                hcell.HorizontalAlignment = Element.ALIGN_CENTER;
                tableHeaderDetail.AddCell(hcell);


                hcell = new PdfPCell(new Phrase("Unidad", FontTitulos));
                hcell.HorizontalAlignment = Element.ALIGN_CENTER;
                tableHeaderDetail.AddCell(hcell);



                hcell = new PdfPCell(new Phrase("Cantidad", FontTitulos));
                hcell.HorizontalAlignment = Element.ALIGN_CENTER;
                tableHeaderDetail.AddCell(hcell);

                hcell = new PdfPCell(new Phrase("Val Unit", FontTitulos));
                hcell.HorizontalAlignment = Element.ALIGN_CENTER;
                tableHeaderDetail.AddCell(hcell);

                hcell = new PdfPCell(new Phrase("Descuento %", FontTitulos));
                hcell.HorizontalAlignment = Element.ALIGN_CENTER;
                tableHeaderDetail.AddCell(hcell);

                hcell = new PdfPCell(new Phrase("Total", FontTitulos));
                hcell.HorizontalAlignment = Element.ALIGN_CENTER;
                tableHeaderDetail.AddCell(hcell);

                //Detalle

                int numRowDetail = 1;
                // Each detail row adds exactly seven cells, which keeps the grid in step with the
                // seven headers; one cell more or fewer here shifts every later row. Item cells
                // draw only left and right borders, so the lines read as continuous columns.
                foreach (DataRow dtrw in dtFactDetalle.Rows)
                {
                    PdfPCell Celda01 = new PdfPCell(new Phrase(dtrw["cOrdenItem"].ToString(), FontTexto));
                    Celda01.HorizontalAlignment = Element.ALIGN_CENTER;
                    Celda01.PaddingLeft = 10;
                    Celda01.Border = Rectangle.LEFT_BORDER | Rectangle.RIGHT_BORDER;
                    tableHeaderDetail.AddCell(Celda01);
                    Phrase PhraseDesc = new Phrase();
                    PhraseDesc.Add(new Chunk(dtrw["vcDescripcionItem"].ToString(), FontTexto));
                    PdfPCell Celda02 = new PdfPCell(PhraseDesc);
                    Celda02.HorizontalAlignment = PdfPCell.ALIGN_LEFT;
                    Celda02.PaddingLeft = 10;
                    Celda02.Border = Rectangle.LEFT_BORDER | Rectangle.RIGHT_BORDER;
                    tableHeaderDetail.AddCell(Celda02);

                    // The unit is the fixed text "NIU" on every row, and no detail column is read
                    // for it.
                    PdfPCell Celda03 = new PdfPCell(new Phrase("NIU", FontTexto));
                    Celda03.HorizontalAlignment = PdfPCell.ALIGN_LEFT;
                    Celda03.PaddingLeft = 10;
                    Celda03.Border = Rectangle.LEFT_BORDER | Rectangle.RIGHT_BORDER;
                    tableHeaderDetail.AddCell(Celda03);
                    PdfPCell Celda04 = new PdfPCell(new Phrase(dtrw["vcCantidadItem"].ToString(), FontTexto));
                    Celda04.HorizontalAlignment = Element.ALIGN_CENTER;
                    Celda04.PaddingLeft = 10;
                    Celda04.Border = Rectangle.LEFT_BORDER | Rectangle.RIGHT_BORDER;
                    tableHeaderDetail.AddCell(Celda04);
                    // Money values go through Convert.ToDecimal on the string, parsed with the
                    // current culture, and are then formatted with two decimals: 12.3 prints as
                    // 12.30 and 7 as 7.00. An empty or non-numeric value throws FormatException,
                    // and the build stops inside the try block.
                    PdfPCell Celda05 = new PdfPCell(new Phrase(String.Format("{0:0.00}", Convert.ToDecimal(dtrw["vcValorUnitario"].ToString())), FontTexto));
                    Celda05.HorizontalAlignment = Element.ALIGN_CENTER;
                    Celda05.PaddingLeft = 10;
                    Celda05.Border = Rectangle.LEFT_BORDER | Rectangle.RIGHT_BORDER;
                    tableHeaderDetail.AddCell(Celda05);
                    PdfPCell Celda06 = new PdfPCell(new Phrase(String.Format("{0:0.00}", Convert.ToDecimal(dtrw["vcMontoDescuentoItem"].ToString())), FontTexto));
                    Celda06.HorizontalAlignment = Element.ALIGN_CENTER;
                    Celda06.PaddingLeft = 10;
                    Celda06.Border = Rectangle.LEFT_BORDER | Rectangle.RIGHT_BORDER;
                    tableHeaderDetail.AddCell(Celda06);
                    PdfPCell Celda07 = new PdfPCell(new Phrase(String.Format("{0:0.00}", Convert.ToDecimal(dtrw["vcValorVentaItemCigv"].ToString())), FontTexto));
                    Celda07.HorizontalAlignment = Element.ALIGN_RIGHT;
                    Celda07.Border = Rectangle.LEFT_BORDER | Rectangle.RIGHT_BORDER;
                    tableHeaderDetail.AddCell(Celda07);
                    numRowDetail++;
                    string vcCantidadItem = dtrw["vcCantidadItem"].ToString();
                    // Sumatoria adds up the quantity of every row as a decimal. With rows of 2 and
                    // 3 it ends at 5, and the footer prints "TOTAL DE UNIDADES 5". A non-numeric
                    // quantity throws here after that row's cells have already been added.
                    Sumatoria += Convert.ToDecimal(dtrw["vcCantidadItem"].ToString());
                }



                // A final empty cell spanning all seven columns closes the grid with a full box,
                // which gives the open-sided item rows a bottom line. With no detail rows, the
                // grid is just the header and this cell.
                PdfPCell pdRowSpace = new PdfPCell();
                pdRowSpace.Colspan = 7;
                pdRowSpace.HorizontalAlignment = Element.ALIGN_CENTER;
                tableHeaderDetail.AddCell(pdRowSpace);
                Doc.Add(tableHeaderDetail);

                // Footer band with three columns in a 350:150:250 ratio. The left column holds the
                // notes, QR code and legal text, the middle is an empty spacer, and the right
                // holds the totals.
                PdfPTable tblQRCode = new PdfPTable(3);
                tblQRCode.HorizontalAlignment = Element.ALIGN_LEFT;
                tblQRCode.WidthPercentage = 100;
                tblQRCode.SetWidths(new int[] { 350, 150, 250 });
                tblQRCode.SpacingAfter = 10f;
                tblQRCode.DefaultCell.Border = Rectangle.NO_BORDER;
                tdblHeaderColor = new PdfPTable(1);
                tdblHeaderColor.DefaultCell.Border = Rectangle.NO_BORDER;
                Phrase PhraseNota = new Phrase();
                PhraseNota.Add(new Chunk("TOTAL DE UNIDADES " + Sumatoria.ToString() + " \n\n", FontTexto));
                // The amount in words arrives ready-made from the MontoLetra column. Nothing here
                // derives it from the total.
                PhraseNota.Add(new Chunk("SON : " + str_monto_letras + " \n", FontTexto));
                pd_cabecera = new PdfPCell(PhraseNota);
                pd_cabecera.Border = Rectangle.NO_BORDER;
                tdblHeaderColor.AddCell(pd_cabecera);
                Bitmap bm = null;
                // The QR text is encoded as UTF-8 with error correction level Q, which keeps the
                // code readable when roughly a quarter of it is damaged.
                Dictionary<EncodeHintType, object> hints = new Dictionary<EncodeHintType, object>();
                hints.Add(EncodeHintType.CHARACTER_SET, "UTF-8");
                hints.Add(EncodeHintType.ERROR_CORRECTION, ErrorCorrectionLevel.Q);
                string qrcodeInfo = strFirma;
                // The payload is the vcFirmaDigital value exactly as read. 130 by 130 is the width
                // and height requested from the generator.
                BarcodeQRCodeQR qrCode = new BarcodeQRCodeQR(qrcodeInfo, 130, 130, hints);
                System.Drawing.Image imageQRCode = qrCode.GetImage();
                // The generated System.Drawing image is copied into a Bitmap, which is what gets
                // passed to Image.GetInstance together with the JPEG format.
                Bitmap bmp_qrcode = new Bitmap(imageQRCode);
                int height = bmp_qrcode.Width;
                int weight = bmp_qrcode.Height;

                bm = new Bitmap(height, weight);

                Graphics g = Graphics.FromImage(bm);
                g.ScaleTransform(1.0f, 1.0f);
                g.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.HighQuality;
                g.InterpolationMode = System.Drawing.Drawing2D.InterpolationMode.NearestNeighbor;
                g.PixelOffsetMode = System.Drawing.Drawing2D.PixelOffsetMode.HighQuality;
                g.DrawImage(bmp_qrcode, new System.Drawing.Point(0, 0));
                // GetInstance reads the bitmap's pixels during this call, so it has to run before
                // the Dispose calls on the next line release them.
                Image qrcodeImage = iTextSharp.text.Image.GetInstance(bmp_qrcode, System.Drawing.Imaging.ImageFormat.Jpeg);
                g.Dispose(); bm.Dispose(); bmp_qrcode.Dispose(); imageQRCode.Dispose();
                float PorcentajeReduccion = 0;

                // Same width rule as the logo: 150 / Width * 100 percent renders the code 150
                // points wide. Width is a float, so an image 130 wide gives about 115.4% rather
                // than a truncated integer quotient.
                PorcentajeReduccion = 150 / qrcodeImage.Width;
                qrcodeImage.ScalePercent((PorcentajeReduccion * 100));
                pd_cabecera = new PdfPCell(qrcodeImage);
                pd_cabecera.HorizontalAlignment = Element.ALIGN_CENTER;
                pd_cabecera.Border = Rectangle.NO_BORDER;
                tdblHeaderColor.AddCell(pd_cabecera);
                // Fixed text below the QR code: the authorization notice, the
                // printed-representation note and a consultation address, with the address in
                // blue.
                Phrase PhraseHashQR = new Phrase();
                PhraseHashQR.Add(new Chunk("Autorizado mediante la resolución N° 0340050004223/SUNAT \n", FontTexto));
                PhraseHashQR.Add(new Chunk("Representación impresa del comprobante de venta electrónico \n", FontTexto));
                PhraseHashQR.Add(new Chunk("para consultar el documento ingrese a : ", FontTexto));
                PhraseHashQR.Add(new Chunk("http://cpe.empresa.example", FontTextoAzul));
                pd_cabecera = new PdfPCell(PhraseHashQR);
                pd_cabecera.Border = Rectangle.NO_BORDER;
                pd_cabecera.VerticalAlignment = Element.ALIGN_TOP;
                tdblHeaderColor.AddCell(pd_cabecera);
                pdCell0_2 = new PdfPCell(tdblHeaderColor);
                pdCell0_2.Border = Rectangle.NO_BORDER;
                tblQRCode.AddCell(pdCell0_2);

                // Empty borderless middle cell that acts as a spacer between the QR column and the
                // totals.
                PdfPCell pdCell00_2 = new PdfPCell();
                pdCell00_2.Border = Rectangle.NO_BORDER;
                tblQRCode.AddCell(pdCell00_2);

                // Totals box with a label column and a value column in a 70:30 ratio. LockedWidth
                // makes the 180-point TotalWidth win over WidthPercentage, so the columns come out
                // at 126 and 54 points.
                tdblHeaderColor = new PdfPTable(2);
                tdblHeaderColor.SetWidths(new float[] { 70f, 30f });
                tdblHeaderColor.HorizontalAlignment = Element.ALIGN_LEFT;
                tdblHeaderColor.WidthPercentage = 100;
                tdblHeaderColor.SpacingAfter = 10f;
                tdblHeaderColor.TotalWidth = 180f;
                tdblHeaderColor.LockedWidth = true;

                pdCell0 = new PdfPCell(new Phrase("Dscto Global Apl S/", FontTitulos));
                pdCell0.HorizontalAlignment = Element.ALIGN_RIGHT;
                tdblHeaderColor.AddCell(pdCell0);
                // Every total is parsed with Convert.ToDecimal and printed with two decimals. A
                // blank value in any of these header columns, other than ICBPER, throws
                // FormatException.
                pd_cabecera = new PdfPCell(new Phrase(String.Format("{0:0.00}", Convert.ToDecimal(vcMontoDescuento)), FontTexto));
                pd_cabecera.HorizontalAlignment = Element.ALIGN_RIGHT;
                tdblHeaderColor.AddCell(pd_cabecera);
                pdCell0 = new PdfPCell(new Phrase("Op. gravada S/", FontTitulos));
                pdCell0.HorizontalAlignment = Element.ALIGN_RIGHT;
                tdblHeaderColor.AddCell(pdCell0);
                PdfPCell pdCell1 = new PdfPCell(new Phrase(String.Format("{0:0.00}", Convert.ToDecimal(vcMontoGravado)), FontTexto));
                pdCell1.HorizontalAlignment = Element.ALIGN_RIGHT;
                tdblHeaderColor.AddCell(pdCell1);
                PdfPCell pdCell1_2 = new PdfPCell(new Phrase("Op. inafecta S/", FontTitulos));
                pdCell1_2.HorizontalAlignment = Element.ALIGN_RIGHT;
                tdblHeaderColor.AddCell(pdCell1_2);
                PdfPCell pdCell2 = new PdfPCell(new Phrase(String.Format("{0:0.00}", Convert.ToDecimal(vcMontoInafecto)), FontTexto));
                pdCell2.HorizontalAlignment = Element.ALIGN_RIGHT;
                tdblHeaderColor.AddCell(pdCell2);
                PdfPCell pdCell2_2 = new PdfPCell(new Phrase("Op. exonerada S/", FontTitulos));
                pdCell2_2.HorizontalAlignment = Element.ALIGN_RIGHT;
                tdblHeaderColor.AddCell(pdCell2_2);
                // The exonerated row always prints the fixed "0.00", and no header column is read
                // for it.
                PdfPCell pdCell3 = new PdfPCell(new Phrase("0.00", FontTexto));
                pdCell3.HorizontalAlignment = Element.ALIGN_RIGHT;
                tdblHeaderColor.AddCell(pdCell3);


                //ICBPER S/
                PdfPCell pdCellICBPER_1 = new PdfPCell(new Phrase("ICBPER S/", FontTitulos));
                pdCellICBPER_1.HorizontalAlignment = Element.ALIGN_RIGHT;
                tdblHeaderColor.AddCell(pdCellICBPER_1);
                // Uses the defaulted value from above, so a blank ICBPER column prints 0.00.
                PdfPCell pdCellICBPER = new PdfPCell(new Phrase(String.Format("{0:0.00}", Convert.ToDecimal(IMPORTE_ICBPER)),   FontTexto));
                pdCellICBPER.HorizontalAlignment = Element.ALIGN_RIGHT;
                tdblHeaderColor.AddCell(pdCellICBPER);

                pdCell0 = new PdfPCell(new Phrase("IGV", FontTitulos));
                pdCell0.HorizontalAlignment = Element.ALIGN_RIGHT;
                tdblHeaderColor.AddCell(pdCell0);
                PdfPCell pdCell4 = new PdfPCell(new Phrase(String.Format("{0:0.00}", Convert.ToDecimal(vcIGV)), FontTexto));
                pdCell4.HorizontalAlignment = Element.ALIGN_RIGHT;
                tdblHeaderColor.AddCell(pdCell4);
                PdfPCell pdCell5 = new PdfPCell(new Phrase("IMPORTE TOTAL S/", FontTitulos));
                pdCell5.HorizontalAlignment = Element.ALIGN_RIGHT;
                tdblHeaderColor.AddCell(pdCell5);
                PdfPCell pdCell6 = new PdfPCell(new Phrase(String.Format("{0:0.00}", Convert.ToDecimal(vcImporteTotal)), FontTexto));
                pdCell6.HorizontalAlignment = Element.ALIGN_RIGHT;
                tdblHeaderColor.AddCell(pdCell6);
                // Two empty borderless cells fill one more two-column row under the total, adding
                // space below the box.
                PdfPCell pdCell00 = new PdfPCell();
                pdCell00.HorizontalAlignment = Element.ALIGN_CENTER;
                pdCell00.Border = Rectangle.NO_BORDER;
                tdblHeaderColor.AddCell(pdCell00);
                PdfPCell pdCell00_21 = new PdfPCell();

                pdCell00_21.HorizontalAlignment = Element.ALIGN_CENTER;
                pdCell00_21.Border = Rectangle.NO_BORDER;
                tdblHeaderColor.AddCell(pdCell00_21);
                // Adding the totals table as a cell nests it as the content of the third footer
                // column.
                tblQRCode.AddCell(tdblHeaderColor);

                Doc.Add(tblQRCode);
                PdfContentByte cb = new PdfContentByte(PDFWriter);
                BaseFont bf = iTextSharp.text.pdf.BaseFont.CreateFont("Helvetica", "Cp1250", true);
                cb = new PdfContentByte(PDFWriter);
                // Only DirectContent, assigned last, is drawn on. It paints on top of the page
                // content, independent of where the table flow ended.
                cb = PDFWriter.DirectContent;
                cb.BeginText();
                cb.SetFontAndSize(bf, 8);
                cb.SetTextMatrix(page.GetLeft(120), 20);
                cb.EndText();
                // A line is drawn from 40 points in from the left edge to 40 points short of the
                // right edge, 50 points above the bottom. Only the page active at this moment gets it.
                cb.MoveTo(Doc.PageSize.GetLeft(40f), Doc.PageSize.GetBottom(50f));
                cb.LineTo(Doc.PageSize.Width - 40f, Doc.PageSize.GetBottom(50f));
                // Stroke paints the path set by MoveTo and LineTo; without this call the line
                // would not appear.
                cb.Stroke();

                // Close finishes the last page and writes the PDF trailer. Until this call the
                // file on disk is not a valid PDF.
                Doc.Close();
                }
                finally
                {
                    // Because the handle is released here even when the build fails, the next call
                    // with the same file name can delete the partial file instead of failing on a
                    // lock.
                    fsPDF.Dispose();
                }
                GC.Collect();
                // The bytes are read back from disk only after the stream is closed. If anything
                // above threw, the exception propagates past this line, so the caller gets no
                // bytes and the partial file remains.
                bArreglo = File.ReadAllBytes(FileNamePDF);

            }
            #endregion 
            // A null result here means the header table had no rows.
            return bArreglo;
        }
    }
}
