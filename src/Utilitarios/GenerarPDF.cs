/*
 * Builds a printed PDF version of one sales document and returns its bytes. It reads the
 * document's header row from HDocumento by id. It turns the document type code into on-page
 * labels, then lays out with iTextSharp a header, a customer block, a lines table filled from a
 * second query on DDocumento, and a footer with totals and a QR code. The PDF is written to a file
 * named from vcNomArchivo in a fixed folder and read back from disk. The same connection string
 * serves both queries, and each connection is opened and closed around a single Fill.
 */
using System;
using System.Collections.Generic;
using System.Text;
using System.Data;
using System.Data.SqlClient;

using iTextSharp.text;
using iTextSharp.text.html;
using iTextSharp.text.pdf;
using iTextSharp.text.pdf.qrcode;

namespace Utilitarios
{
    /// <summary>
    /// Stateless holder for the one generation method; every call works only on its arguments and
    /// local objects.
    /// </summary>
    public class GenerarPDF
    {
        /// <summary>
        /// Returns the finished PDF as bytes, or null when no header row matches IdTransaccion. As
        /// a side effect it creates or overwrites a PDF file on disk, and that file stays there
        /// after the call.
        /// </summary>
        public byte[] fnGeneraPDF(int IdTransaccion, String conexion)
        {

            // Stays null unless the header query returns at least one row, so null is the "not
            // found" result.
            byte[] x = null;

            StringBuilder sb = new StringBuilder();
            // Header query. Besides raw columns it computes several display values in SQL, so the
            // C# side only calls ToString on them.
            sb.Append("SELECT T1.IDDocumento,");
            // Style 103 renders the issue date as dd/mm/yyyy; this alias is the date shown in the
            // customer block.
            sb.Append("Convert(Varchar(10),T1.cFechaEmision,103) As cFechaEmision,");
            // Pipe-separated QR payload. The parts are the fixed prefix, the document type, and
            // the number with its hyphen turned into a pipe (so F001-123 becomes F001|123). Then
            // come the absolute value of total minus taxable amount, the absolute total, the date
            // in SQL Server's default varchar format, the buyer document type and the buyer id,
            // plus a trailing pipe. Example: total 118.00 and taxable 100.00 give the amount
            // fields 18.00|118.00.
            sb.Append("('20000000001|' + T1.cTipoDocumentoEmisor + '|' + REPLACE(T1.cNumeroDocumento,'-','|') + '|' + CONVERT(VARCHAR,ABS(cast(T1.vcImporteTotal as decimal(10,2)) - cast(T1.vcMontoGravado as decimal(10,2)))) + '|' + CONVERT(VARCHAR,ABS(cast(T1.vcImporteTotal as decimal(10,2)))) + '|' + Convert(Varchar,t1.cFechaEmision) + '|' + T1.cTipoDocumentoAdquiriente + '|' + t1.vcRucAdquiriente + '|') As vcFirmaDigital,");
            sb.Append("T1.vcRazonSocialEmisor,");
            sb.Append("T1.vcNombreComercialEmisor,");
            sb.Append("T1.cRucEmisor,");
            sb.Append("T1.cTipoDocumentoEmisor,");
            sb.Append("T1.cNumeroDocumento,");
            sb.Append("T1.cCodigoTipoNota,");
            sb.Append("T1.vcRucAdquiriente,");
            sb.Append("T1.cTipoDocumentoAdquiriente,");
            sb.Append("T1.vcRazonSocialAdquiriente,");
            sb.Append("T1.vcMotivoSustento,");
            sb.Append("T1.cCodigoTipoMontoGravado,");
            sb.Append("T1.vcMontoGravado,");
            sb.Append("T1.cCodigoTipoMontoInafecto,");
            sb.Append("T1.vcMontoInafecto,");
            sb.Append("T1.cCodigoTipoMontoExonerado,");
            sb.Append("T1.vcMontoExonerado,");
            sb.Append("T1.cCodigoTipoMontoGratuito,");
            sb.Append("T1.vcMontoGratuito,");
            // A NULL discount becomes 0 here, so the Convert.ToDecimal in the totals box gets a
            // number instead of an empty string.
            sb.Append("IsNull(T1.vcMontoDescuento,0) As vcMontoDescuento,");
            sb.Append("T1.ArchivoXML,");
            // Tax amount as the signed difference total minus taxable amount, e.g. 118.00 − 100.00
            // = 18.00. Unlike the QR field it is not wrapped in ABS.
            sb.Append("cast(T1.vcImporteTotal as decimal(10,2)) - cast(T1.vcMontoGravado as decimal(10,2)) As vcMontoIGV,");
            sb.Append("T1.vcImporteTotal,");
            sb.Append("SubString(T1.vcSerieNumeroDocumentoModifica,0,5) + '-' + RIGHT('0000000' + Convert(Varchar,Convert(Int,SubString(T1.vcSerieNumeroDocumentoModifica,6,LEN(T1.vcSerieNumeroDocumentoModifica)))),7) As vcSerieNumeroDocumentoModifica,");
            sb.Append("T1.vcTipoDocumentoModifica,");
            sb.Append("T1.vcNomArchivo,");
            // An address that is empty or only spaces prints as a row of dashes. A NULL address
            // falls to the Else branch and stays NULL, which ToString later turns into an empty
            // string.
            sb.Append("Case LEN(Ltrim(Rtrim(T1.vcDireccionAdquiriente)))  When 0 Then '---------' Else T1.vcDireccionAdquiriente End vcDireccionAdquiriente, ");
            sb.Append("T1.cTipoMoneda, ");
            // Amount in words comes from the database function dbo.CantidadConLetra on the
            // absolute total, followed by the currency word. Any currency code other than PEN or
            // USD matches no branch and yields NULL, so the "SON :" line then shows nothing after
            // the colon.
            sb.Append("Case T1.cTipoMoneda When 'PEN' Then dbo.CantidadConLetra(Abs(Convert(Decimal(18,2),T1.vcImporteTotal))) + 'SOLES' ");
            sb.Append("When 'USD' Then dbo.CantidadConLetra(Abs(Convert(Decimal(18,2),T1.vcImporteTotal))) + 'DOLARÉS AMERICANOS' End as MontoLetra, ");
            // Looks up a resolution number for the issuer by matching its RUC in another
            // database's EMPRESAS table; Top(1) keeps at most one value, and no match gives NULL.
            sb.Append("(SELECT Top(1) NUMERO_RESOLUCION_SUNAT FROM torberio_faro.dbo.EMPRESAS T2 With(NoLock) Where T2.RUC = T1.cRucEmisor) As NUMERO_RESOLUCION_SUNAT ");
            // NOLOCK reads do not wait on other transactions' locks, so they can see uncommitted
            // data.
            sb.Append("FROM  HDocumento T1 With(NoLock) ");
            sb.Append("Where 1=1 ");
            // The integer id is appended as text, so the IN list holds exactly one value; only the
            // first returned row is used below.
            sb.Append("And T1.IDDocumento in(" + IdTransaccion + ") ");

            // The connection is opened before the try, so an Open failure throws straight out;
            // once open, the finally below closes it even if Fill fails.
            SqlConnection cnx = new SqlConnection();
            cnx.ConnectionString = conexion;
            SqlCommand com = new SqlCommand(sb.ToString(), cnx);

            com.CommandType = CommandType.Text;

            cnx.Open();
            DataTable dt = new DataTable();

            DataTable dtRecuperaInformacionXML = new DataTable();
            SqlDataAdapter adp = new SqlDataAdapter(com);

            try
            {
                adp.Fill(dtRecuperaInformacionXML);
            }
            finally
            {
                cnx.Close();
            }

            // No matching row skips all PDF work and leads to a null return.
            if ( dtRecuperaInformacionXML != null && dtRecuperaInformacionXML.Rows.Count > 0)
            {

                // Copy of the parameter used to filter the detail query later.
                int IDDocumento = IdTransaccion;
                // Every header field is taken from the first row as a string; DBNull values become
                // empty strings rather than throwing.
                String cNumeroDocumento = dtRecuperaInformacionXML.Rows[0]["cNumeroDocumento"].ToString();
                String MontoLetra = dtRecuperaInformacionXML.Rows[0]["MontoLetra"].ToString();
                String vcImporteTotal = dtRecuperaInformacionXML.Rows[0]["vcImporteTotal"].ToString();
                String vcMontoGravado = dtRecuperaInformacionXML.Rows[0]["vcMontoGravado"].ToString();
                String vcMontoDescuento = dtRecuperaInformacionXML.Rows[0]["vcMontoDescuento"].ToString();
                String vcMontoIGV = dtRecuperaInformacionXML.Rows[0]["vcMontoIGV"].ToString();
                String ruc = "";
                String vcFirmaDigital = dtRecuperaInformacionXML.Rows[0]["vcFirmaDigital"].ToString();
                String NUMERO_RESOLUCION_SUNAT = dtRecuperaInformacionXML.Rows[0]["NUMERO_RESOLUCION_SUNAT"].ToString();
                String cNombreDocumento = "";


                String vcTipoDocumentoModifica = dtRecuperaInformacionXML.Rows[0]["vcTipoDocumentoModifica"].ToString();
                String cTipoDocumentoEmisor = dtRecuperaInformacionXML.Rows[0]["cTipoDocumentoEmisor"].ToString();

                String vcRucAdquiriente = dtRecuperaInformacionXML.Rows[0]["vcRucAdquiriente"].ToString();
                String vcRazonSocialAdquiriente = dtRecuperaInformacionXML.Rows[0]["vcRazonSocialAdquiriente"].ToString();

                String vcDireccionAdquiriente = dtRecuperaInformacionXML.Rows[0]["vcDireccionAdquiriente"].ToString();
                String cFechaEmision = dtRecuperaInformacionXML.Rows[0]["cFechaEmision"].ToString();
                String cTipoMoneda = dtRecuperaInformacionXML.Rows[0]["cTipoMoneda"].ToString();

                String vcNomArchivo = dtRecuperaInformacionXML.Rows[0]["vcNomArchivo"].ToString();

                // The document type code picks the label for the buyer id: 01 uses RUC and 03 uses
                // DNI. Any code outside 01, 03, 07 and 08 leaves the label empty, so the customer
                // block then shows just " : ".
                if (cTipoDocumentoEmisor.Equals("01"))
                {
                    cNombreDocumento = "FACTURA ELECTRÓNICA";
                    ruc = "RUC";
                }

                if (cTipoDocumentoEmisor.Equals("03"))
                {
                    cNombreDocumento = "BOLETA ELECTRÓNICA";
                    ruc = "DNI";
                }

                // For type 07 the label follows the type of the document being modified. A
                // modified type other than 03 or 01 leaves it empty.
                if (cTipoDocumentoEmisor.Equals("07"))
                {
                    cNombreDocumento = "NOTA CRÉDITO ELECTRÓNICA";
                    if (vcTipoDocumentoModifica.Equals("03"))
                        ruc = "DNI";
                    if (vcTipoDocumentoModifica.Equals("01"))
                        ruc = "RUC";
                }

                // For type 08, every modified type except 03 ends up with RUC, including an empty
                // one.
                if (cTipoDocumentoEmisor.Equals("08"))
                {
                    cNombreDocumento = "NOTA DÉBITO ELECTRÓNICA";
                    if (vcTipoDocumentoModifica.Equals("03"))
                        ruc = "DNI";
                    else if (vcTipoDocumentoModifica.Equals("01"))
                        ruc = "RUC";
                    else
                        ruc = "RUC";
                }

                // A4 page with 25-point left and right margins and 30-point top and bottom
                // margins.
                Document document = new Document(iTextSharp.text.PageSize.A4, 25, 25, 30, 30);

                // Ruta donde generar el PDF con su nombre
                String strRutaPDF = "C:\\\\Torberio-Data\\\\CPE\\\\PDF\\\\" + vcNomArchivo + ".pdf";
                // Removes any earlier PDF with the same name, so regenerating a document replaces
                // its file.
                if (System.IO.File.Exists(strRutaPDF))
                    System.IO.File.Delete(strRutaPDF);

                // Binds the document to a file stream. The writer closes that stream when the
                // document is closed, which the later ReadAllBytes depends on.
                PdfWriter writer1 = PdfWriter.GetInstance(document, new System.IO.FileStream(strRutaPDF, System.IO.FileMode.Create));
                // The finally closes the document even when layout or the detail query throws. The
                // exception still propagates, so no bytes are returned in that case.
                try
                {
                // Sizes are in points; the titles run from 6 to 14 and the body text is 8.
                Font titulo0_bold = FontFactory.GetFont("Arial", 12, Font.BOLD);
                Font titulo1_bold = FontFactory.GetFont("Arial", 10, Font.BOLD);
                Font titulo2_bold = FontFactory.GetFont("Arial", 8, Font.BOLD);
                Font titulo3_bold = FontFactory.GetFont("Arial", 6, Font.BOLD);
                Font titulo4_bold = FontFactory.GetFont("Arial", 14, Font.BOLD, BaseColor.BLACK);

                Font concepto_bold = FontFactory.GetFont("Arial", 8, Font.BOLD);
                Font concepto_normal = FontFactory.GetFont("Arial", 8, Font.NORMAL);
                Font concepto_azul = FontFactory.GetFont("Arial", 8, Font.NORMAL, BaseColor.BLUE);

                Font pie_titulo1_normal = FontFactory.GetFont("Arial", 6, Font.NORMAL);


                Font normal = FontFactory.GetFont("Arial", 8, Font.BOLD);









                // Running total of line quantities, filled in the detail loop and printed in the
                // footer.
                decimal countTotalCantidad = 0;




                BaseColor fondoGris = WebColors.GetRGBColor("#EEEEEE");

                Rectangle page = writer1.PageSize;

                // The document must be open before any Add call; tables and fonts can be built
                // earlier, but nothing reaches the page until it is added.
                document.Open();





                // Three-column header row: logo, issuer text block and boxed document identity, in
                // relative widths 100:320:100 across the full text width.
                PdfPTable tableCabecera = new PdfPTable(3);
                tableCabecera.HorizontalAlignment = Element.ALIGN_LEFT;
                tableCabecera.WidthPercentage = 100;
                tableCabecera.SpacingAfter = 30F;
                tableCabecera.SetWidths(new float[] { 100F, 320F, 100F });
                tableCabecera.DefaultCell.Border = Rectangle.NO_BORDER;


                Phrase phrase = null;





                // The logo bitmap comes from the project's embedded resources.
                System.Drawing.Bitmap logo = Utilitarios.Properties.Resources.sb;


                // iTextSharp encodes the bitmap as JPEG into its own image, which is why the
                // bitmap can be disposed on the next line.
                Image gif = Image.GetInstance(logo, System.Drawing.Imaging.ImageFormat.Jpeg);
                logo.Dispose();

                




                // Scales the logo to 150 points wide. Example: a 300-unit-wide image gets 150 /
                // 300 × 100 = 50 percent.
                gif.ScalePercent((150 / gif.Width) * 100);




                PdfPCell cell = new PdfPCell(gif);
                cell.Border = Rectangle.NO_BORDER;
                tableCabecera.AddCell(cell);







                // Middle column is a nested one-column table: an empty row, a blank cell, the
                // fixed issuer name and address, then another blank cell.
                PdfPTable tableHeader = new PdfPTable(1);
                tableHeader.DefaultCell.Border = Rectangle.NO_BORDER;

                PdfPCell cellHeader = new PdfPCell(new Phrase(""));
                cellHeader.HorizontalAlignment = Element.ALIGN_CENTER;
                cellHeader.PaddingLeft = 10;
                cellHeader.Border = Rectangle.NO_BORDER;

                tableHeader.AddCell(cellHeader);

                cellHeader = new PdfPCell();
                cellHeader.HorizontalAlignment = Element.ALIGN_CENTER;
                cellHeader.PaddingLeft = 10;
                cellHeader.Border = Rectangle.NO_BORDER;
                tableHeader.AddCell(cellHeader);


                cellHeader = new PdfPCell(new Phrase("EMPRESA EJEMPLO S.A.C. \nAV. PRINCIPAL NRO. 100\nCIUDAD - PROVINCIA - DISTRITO", concepto_normal));
                cellHeader.HorizontalAlignment = Element.ALIGN_CENTER;
                cellHeader.PaddingLeft = 10;
                cellHeader.Border = Rectangle.NO_BORDER;


                tableHeader.AddCell(cellHeader);


                cellHeader = new PdfPCell();
                cellHeader.HorizontalAlignment = Element.ALIGN_CENTER;
                cellHeader.PaddingLeft = 10;
                cellHeader.Border = Rectangle.NO_BORDER;

                tableHeader.AddCell(cellHeader);












                // Wrapping the nested table in a borderless cell keeps the outer header free of
                // box lines around the issuer block.
                PdfPCell cell2 = new PdfPCell(tableHeader);
                cell2.Border = Rectangle.NO_BORDER;
                cell2.HorizontalAlignment = Element.ALIGN_CENTER;
                cell2.PaddingLeft = 10;
                cell2.PaddingBottom = 10;

                tableCabecera.AddCell(cell2);



                // Right column: a bordered one-column box with the issuer RUC, the document title
                // and its number.
                tableHeader = new PdfPTable(1);

                tableHeader.SetWidths(new int[] { 50 });

                cellHeader = new PdfPCell(new Phrase("RUC " + "20000000001", titulo1_bold));
                cellHeader.HorizontalAlignment = Element.ALIGN_CENTER;
                tableHeader.AddCell(cellHeader);

                // These titles are chosen again from the type code and differ from the earlier
                // labels (the notes read "NOTA DE ..."). An unknown code adds no title row, so the
                // box holds only the RUC and the number.
                if (cTipoDocumentoEmisor == "01")
                {
                    cellHeader = new PdfPCell(new Phrase("FACTURA ELECTRÓNICA", titulo2_bold));
                    cellHeader.HorizontalAlignment = Element.ALIGN_CENTER;
                    tableHeader.AddCell(cellHeader);
                }

                if (cTipoDocumentoEmisor == "03")
                {
                    cellHeader = new PdfPCell(new Phrase("BOLETA ELECTRÓNICA", titulo2_bold));
                    cellHeader.HorizontalAlignment = Element.ALIGN_CENTER;
                    tableHeader.AddCell(cellHeader);
                }

                if (cTipoDocumentoEmisor == "07")
                {
                    cellHeader = new PdfPCell(new Phrase("NOTA DE CRÉDITO ELECTRÓNICA", titulo2_bold));
                    cellHeader.HorizontalAlignment = Element.ALIGN_CENTER;
                    tableHeader.AddCell(cellHeader);
                }
                if (cTipoDocumentoEmisor == "08")
                {
                    cellHeader = new PdfPCell(new Phrase("NOTA DE DÉBITO ELECTRÓNICA", titulo2_bold));
                    cellHeader.HorizontalAlignment = Element.ALIGN_CENTER;
                    tableHeader.AddCell(cellHeader);
                }


                cellHeader = new PdfPCell(new Phrase(cNumeroDocumento, titulo2_bold));
                cellHeader.HorizontalAlignment = Element.ALIGN_CENTER;
                tableHeader.AddCell(cellHeader);



                // Adding the nested table directly as the third cell completes the three-cell
                // header row.
                tableCabecera.AddCell(tableHeader);


                // Customer block laid out as four columns: labels, values, labels, values, in
                // relative widths 50:220:50:80.
                PdfPTable table = new PdfPTable(4);
                table.HorizontalAlignment = Element.ALIGN_LEFT;
                table.WidthPercentage = 100;
                table.SetWidths(new float[] { 50F, 220F, 50F, 80F });
                table.DefaultCell.Border = Rectangle.BOX;
                table.SpacingAfter = 10F;



                tableHeader = new PdfPTable(1);
                tableHeader.DefaultCell.Border = Rectangle.BOX;

                // Each column is a one-column table that opens with an empty cell, so all four
                // columns start with the same blank row and their rows line up: Cliente with name,
                // Direccion with address, Fecha with date, id label with buyer id.
                cellHeader = new PdfPCell();
                tableHeader.AddCell(cellHeader);
                cellHeader = new PdfPCell(new Phrase("Cliente   :", concepto_bold));
                cellHeader.Border = Rectangle.LEFT_BORDER | Rectangle.RIGHT_BORDER;
                cellHeader.HorizontalAlignment = Element.ALIGN_RIGHT;
                tableHeader.AddCell(cellHeader);

                cellHeader = new PdfPCell(new Phrase("Direccion :", concepto_bold));
                cellHeader.Border = Rectangle.LEFT_BORDER | Rectangle.RIGHT_BORDER;
                cellHeader.HorizontalAlignment = Element.ALIGN_RIGHT;
                tableHeader.AddCell(cellHeader);

                cell2 = new PdfPCell(tableHeader);
                cell2.PaddingBottom = 10;
                table.AddCell(cell2);


                tableHeader = new PdfPTable(1);
                tableHeader.DefaultCell.Border = Rectangle.BOX;

                cellHeader = new PdfPCell();
                tableHeader.AddCell(cellHeader);
                cellHeader = new PdfPCell(new Phrase(vcRazonSocialAdquiriente, concepto_normal));
                cellHeader.Border = Rectangle.LEFT_BORDER | Rectangle.RIGHT_BORDER;
                cellHeader.HorizontalAlignment = Element.ALIGN_LEFT;
                tableHeader.AddCell(cellHeader);


                cellHeader = new PdfPCell(new Phrase(vcDireccionAdquiriente, concepto_normal));
                cellHeader.Border = Rectangle.LEFT_BORDER | Rectangle.RIGHT_BORDER;
                cellHeader.HorizontalAlignment = Element.ALIGN_LEFT;
                tableHeader.AddCell(cellHeader);




                cell2 = new PdfPCell(tableHeader);
                cell2.PaddingBottom = 10;
                table.AddCell(cell2);


                tableHeader = new PdfPTable(1);
                tableHeader.DefaultCell.Border = Rectangle.BOX;

                cellHeader = new PdfPCell();
                tableHeader.AddCell(cellHeader);
                cellHeader = new PdfPCell(new Phrase("Fecha : ", concepto_bold));
                cellHeader.Border = Rectangle.LEFT_BORDER | Rectangle.RIGHT_BORDER;
                cellHeader.HorizontalAlignment = Element.ALIGN_RIGHT;
                tableHeader.AddCell(cellHeader);

                // Uses the RUC or DNI label chosen from the type codes earlier.
                cellHeader = new PdfPCell(new Phrase(ruc + " : ", concepto_bold));
                cellHeader.Border = Rectangle.LEFT_BORDER | Rectangle.RIGHT_BORDER;
                cellHeader.HorizontalAlignment = Element.ALIGN_RIGHT;
                tableHeader.AddCell(cellHeader);



                cell2 = new PdfPCell(tableHeader);
                cell2.PaddingBottom = 10;
                table.AddCell(cell2);





                tableHeader = new PdfPTable(1);
                tableHeader.DefaultCell.Border = Rectangle.BOX;

                cellHeader = new PdfPCell();
                tableHeader.AddCell(cellHeader);
                cellHeader = new PdfPCell(new Phrase(cFechaEmision, concepto_normal));
                cellHeader.Border = Rectangle.LEFT_BORDER | Rectangle.RIGHT_BORDER;
                cellHeader.HorizontalAlignment = Element.ALIGN_LEFT;
                tableHeader.AddCell(cellHeader);


                cellHeader = new PdfPCell(new Phrase(vcRucAdquiriente, concepto_normal));
                cellHeader.Border = Rectangle.LEFT_BORDER | Rectangle.RIGHT_BORDER;
                cellHeader.HorizontalAlignment = Element.ALIGN_LEFT;
                tableHeader.AddCell(cellHeader);

                cell2 = new PdfPCell(tableHeader);
                cell2.PaddingBottom = 10;
                table.AddCell(cell2);


                // Header and customer tables are added only now, after both are complete; the page
                // shows them in this Add order.
                document.Add(tableCabecera);

                document.Add(table);

                // Line-items table with seven columns in relative widths 20:40:8:10:10:10:10,
                // starting with a bold title row.
                PdfPTable tableDetalles = new PdfPTable(7);
                tableDetalles.HorizontalAlignment = Element.ALIGN_LEFT;
                tableDetalles.WidthPercentage = 100;
                tableDetalles.SetWidths(new float[] { 20F, 40F, 8F, 10F, 10F, 10F, 10F });
                tableDetalles.SpacingAfter = 40F;
                tableDetalles.DefaultCell.Border = Rectangle.BOX;

                PdfPCell cellHeaderD = new PdfPCell(new Phrase("Código", concepto_bold));
                cellHeaderD.HorizontalAlignment = Element.ALIGN_CENTER;
                tableDetalles.AddCell(cellHeaderD);

                cellHeaderD = new PdfPCell(new Phrase("Producto", concepto_bold));
                cellHeaderD.HorizontalAlignment = Element.ALIGN_CENTER;
                tableDetalles.AddCell(cellHeaderD);

                cellHeaderD = new PdfPCell(new Phrase("Unidad", concepto_bold));
                cellHeaderD.HorizontalAlignment = Element.ALIGN_CENTER;
                tableDetalles.AddCell(cellHeaderD);

                cellHeaderD = new PdfPCell(new Phrase("Cantidad", concepto_bold));
                cellHeaderD.HorizontalAlignment = Element.ALIGN_CENTER;
                tableDetalles.AddCell(cellHeaderD);

                cellHeaderD = new PdfPCell(new Phrase("Val Unit", concepto_bold));
                cellHeaderD.HorizontalAlignment = Element.ALIGN_CENTER;
                tableDetalles.AddCell(cellHeaderD);


                cellHeaderD = new PdfPCell(new Phrase("Descuento %", concepto_bold));
                cellHeaderD.HorizontalAlignment = Element.ALIGN_CENTER;
                tableDetalles.AddCell(cellHeaderD);


                cellHeaderD = new PdfPCell(new Phrase("Total", concepto_bold));
                cellHeaderD.HorizontalAlignment = Element.ALIGN_CENTER;
                tableDetalles.AddCell(cellHeaderD);



                int j = 1;

                // Detail query for the document's lines. Several columns are constants (unit, tax
                // codes); the loop below reads only the order number, description, quantity, unit
                // value, item discount and line total.
                StringBuilder sb3 = new StringBuilder();
                sb3.Append(" SELECT T1.IDDetalle,");
                sb3.Append(" T1.cOrdenItem,");
                sb3.Append(" T1.vcDescripcionItem,");
                sb3.Append(" 'NIU' As cUnidadMedida,");
                sb3.Append(" Convert(Decimal(18,2),T1.vcValorUnitario) As vcValorUnitario,");
                sb3.Append(" 0 As PORC_DESCUENTO, ");
                sb3.Append(" 0 As DESCUENTO, ");
                // Quantity is converted to Decimal here, which the units sum below relies on.
                sb3.Append(" Convert(Decimal(18,2),T1.vcCantidadItem) As vcCantidadItem,");
                sb3.Append(" T1.vcValorVentaUnitarioSigv,");
                sb3.Append(" '01' As cTipoPrecio,");
                sb3.Append(" T1.vcValorVentaItemCigv,");
                sb3.Append(" '0.00' As vcMontoTributoLinea, ");
                sb3.Append(" '0.00' As vcMontoTributoLinea2,");
                sb3.Append(" '10' As cCodigoRazonTributo,");
                sb3.Append(" '1000' As cCodigoTributo,");
                sb3.Append(" 'IGV' As cNombreTributo,");
                sb3.Append(" 'VAT' As cCodigoTributoInternacional,");
                sb3.Append(" '0.00' As bIndicaDescuento,");
                sb3.Append(" T1.vcMontoDescuentoItem As vcMontoDescuentoItem,");
                sb3.Append(" T1.cTipoDocumentoEmisor,");
                sb3.Append(" T1.cNumeroDocumento,");
                sb3.Append(" '' As cCodigoTributo2,");
                sb3.Append(" '' As cNombreTributo2,");
                sb3.Append(" '' As cCodigoTributo3,");
                sb3.Append(" '' As cNombreTributo3,");
                sb3.Append(" '' As cCodigoTributoInternacional2,");
                sb3.Append(" '0.00' As vcMontoTributo2,");
                sb3.Append(" '' As cCodigoTributoInternacional3,");
                sb3.Append(" '0.00' As vcMontoTributo3 ");
                sb3.Append(" FROM DDocumento T1 WITH(NOLOCK) ");
                // Filters by the header's id, so lines are fetched only for a document whose
                // header exists.
                sb3.Append("  WHERE T1.IDDocumento = "+IDDocumento+" ");
                // Lines print in cOrdenItem order.
                sb3.Append("  ORDER BY T1.cOrdenItem ASC ");

                // A fresh connection with the same open, fill and close pattern as the header
                // query. This runs while the PDF is already open, so a failure here leaves a
                // partial file behind.
                cnx = new SqlConnection();
                cnx.ConnectionString = conexion;
                com = new SqlCommand(sb3.ToString(), cnx);
                com.CommandType = CommandType.Text;

                cnx.Open();
                adp = new SqlDataAdapter(com);

                try
                {
                    adp.Fill(dt);
                }
                finally
                {
                    cnx.Close();
                }

                // Each detail row adds exactly seven cells, one full table row. Only left and
                // right borders are drawn, so columns are ruled without lines between items.
                foreach (DataRow row in dt.Rows)
                {

                    // The "Código" column shows the line's cOrdenItem value.
                    PdfPCell cellDetalles = new PdfPCell(new Phrase(row["cOrdenItem"].ToString(), concepto_normal));
                    cellDetalles.HorizontalAlignment = Element.ALIGN_CENTER;
                    cellDetalles.PaddingLeft = 10;
                    cellDetalles.Border = Rectangle.LEFT_BORDER | Rectangle.RIGHT_BORDER;
                    tableDetalles.AddCell(cellDetalles);


                    Phrase miphrase = new Phrase();
                    miphrase.Add(new Chunk(row["vcDescripcionItem"].ToString(), concepto_normal));

                    cellDetalles = new PdfPCell(miphrase);
                    cellDetalles.HorizontalAlignment = Element.ALIGN_LEFT;
                    cellDetalles.PaddingLeft = 10;
                    cellDetalles.Border = Rectangle.LEFT_BORDER | Rectangle.RIGHT_BORDER;
                    tableDetalles.AddCell(cellDetalles);

                    // The unit is always the literal NIU, matching the constant in the query.
                    cellDetalles = new PdfPCell(new Phrase("NIU", concepto_normal));
                    cellDetalles.HorizontalAlignment = Element.ALIGN_LEFT;
                    cellDetalles.PaddingLeft = 10;
                    cellDetalles.Border = Rectangle.LEFT_BORDER | Rectangle.RIGHT_BORDER;
                    tableDetalles.AddCell(cellDetalles);


                    // The quantity prints as the decimal(18,2) value from the query, e.g. 2.00.
                    cellDetalles = new PdfPCell(new Phrase(row["vcCantidadItem"].ToString(), concepto_normal));
                    cellDetalles.HorizontalAlignment = Element.ALIGN_CENTER;
                    cellDetalles.PaddingLeft = 10;
                    cellDetalles.Border = Rectangle.LEFT_BORDER | Rectangle.RIGHT_BORDER;
                    tableDetalles.AddCell(cellDetalles);


                    // The two decimals shown here come from the Convert(Decimal(18,2)) in the
                    // detail query.
                    cellDetalles = new PdfPCell(new Phrase(String.Format("{0:0.00}", row["vcValorUnitario"].ToString()), concepto_normal));
                    cellDetalles.HorizontalAlignment = Element.ALIGN_CENTER;
                    cellDetalles.PaddingLeft = 10;
                    cellDetalles.Border = Rectangle.LEFT_BORDER | Rectangle.RIGHT_BORDER;
                    tableDetalles.AddCell(cellDetalles);

                    cellDetalles = new PdfPCell(new Phrase(String.Format("{0:0.00}", row["vcMontoDescuentoItem"].ToString()), concepto_normal));
                    cellDetalles.HorizontalAlignment = Element.ALIGN_CENTER;
                    cellDetalles.PaddingLeft = 10;
                    cellDetalles.Border = Rectangle.LEFT_BORDER | Rectangle.RIGHT_BORDER;
                    tableDetalles.AddCell(cellDetalles);


                    // The line total is parsed to decimal and printed with group separators and
                    // two decimals. The pattern needs at least two integer digits, so 1234.5
                    // becomes 1,234.50 and 5 becomes 05.00.
                    cellDetalles = new PdfPCell(new Phrase(String.Format("{0:0,0.00}", Convert.ToDecimal(row["vcValorVentaItemCigv"].ToString())), concepto_normal));
                    cellDetalles.HorizontalAlignment = Element.ALIGN_RIGHT;
                    cellDetalles.Border = Rectangle.LEFT_BORDER | Rectangle.RIGHT_BORDER;
                    tableDetalles.AddCell(cellDetalles);


                    j = j + 1;
                    String cantidadTotalRevision = row["vcCantidadItem"].ToString();
                    // The sum of the quantities appears in the footer as "TOTAL DE
                    // UNIDADES".
                    countTotalCantidad = countTotalCantidad + Convert.ToDecimal(row["vcCantidadItem"].ToString());

                }

                // One empty cell spanning all seven columns draws the bottom rule that closes the
                // table, since the item cells have no top or bottom borders.
                PdfPCell cellDetallesFot = new PdfPCell();
                cellDetallesFot.Colspan = 7;
                cellDetallesFot.HorizontalAlignment = Element.ALIGN_CENTER;


                tableDetalles.AddCell(cellDetallesFot);
                document.Add(tableDetalles);



                /* En este recuadro se agrega el pie de la tabla */

                PdfPTable tableFooter = new PdfPTable(3);
                // Footer row in relative widths 350:150:250: a text and QR block on the left, an
                // empty spacer in the middle and the totals box on the right.
                tableFooter.HorizontalAlignment = Element.ALIGN_LEFT;
                tableFooter.WidthPercentage = 100;
                tableFooter.SetWidths(new[] { 350, 150, 250 });
                tableFooter.SpacingAfter = 10F;
                tableFooter.DefaultCell.Border = Rectangle.NO_BORDER;

                tableHeader = new PdfPTable(1);
                tableHeader.DefaultCell.Border = Rectangle.NO_BORDER;


                Phrase phraseFooter = new Phrase();
                // Prints the summed quantity with its decimal scale, e.g. 3.50.
                phraseFooter.Add(new Chunk("TOTAL DE UNIDADES " + countTotalCantidad.ToString() + " \n\n", concepto_normal));
                phraseFooter.Add(new Chunk("SON : " + MontoLetra + " \n", concepto_normal));


                cellHeader = new PdfPCell(phraseFooter);

                cellHeader.Border = Rectangle.NO_BORDER;


                tableHeader.AddCell(cellHeader);


                System.Drawing.Bitmap qrcodeImage = null;

                // UTF-8 handles accented characters in the payload, and error-correction level Q
                // lets the code survive damage to roughly a quarter of it.
                Dictionary<EncodeHintType, object> hints = new Dictionary<EncodeHintType, object>();
                hints.Add(EncodeHintType.CHARACTER_SET, "UTF-8");
                hints.Add(EncodeHintType.ERROR_CORRECTION, ErrorCorrectionLevel.Q);


                // Encodes the SQL-built pipe string as a QR code, requesting a 130 by 130 size.
                BarcodeQRCodeQR qRCode = new BarcodeQRCodeQR(vcFirmaDigital, 130, 130, hints);
                System.Drawing.Image image = qRCode.GetImage();
                // code is your bitmap
                System.Drawing.Bitmap code = new System.Drawing.Bitmap(image);



                int width = code.Width, height = code.Height;

                qrcodeImage = new System.Drawing.Bitmap(width, height);

                System.Drawing.Graphics graphics = System.Drawing.Graphics.FromImage(qrcodeImage);
                graphics.ScaleTransform(1.0F, 1.0F);
                graphics.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.HighQuality;
                graphics.InterpolationMode = System.Drawing.Drawing2D.InterpolationMode.NearestNeighbor;
                graphics.PixelOffsetMode = System.Drawing.Drawing2D.PixelOffsetMode.HighQuality;
                graphics.DrawImage(code, new System.Drawing.Point(0, 0));

                // iTextSharp takes a JPEG-encoded copy of the QR bitmap, so all the GDI+ objects
                // can be disposed right after.
                Image gif1 = Image.GetInstance(code, System.Drawing.Imaging.ImageFormat.Jpeg);
                graphics.Dispose();
                qrcodeImage.Dispose();
                code.Dispose();
                image.Dispose();
                float ancho = 0;

            
                // Same rule as the logo: the QR image is scaled to 150 points wide.
                ancho = 150 / gif1.Width;
                float imagenpdf = ancho * 100;

                gif1.ScalePercent(imagenpdf);

                cellHeader = new PdfPCell(gif1);
                cellHeader.HorizontalAlignment = Element.ALIGN_CENTER;
                cellHeader.Border = Rectangle.NO_BORDER;
                tableHeader.AddCell(cellHeader);

                // Fixed legal and lookup text under the QR code; the link part uses the blue font.
                Phrase phraseQR = new Phrase();
                phraseQR.Add(new Chunk("Autorizado mediante la resolución N° 0340050004223/SUNAT \n", concepto_normal));
                phraseQR.Add(new Chunk("Representación impresa del comprobante de venta electrónico \n", concepto_normal));
                phraseQR.Add(new Chunk("para consultar el documento ingrese a : ", concepto_normal));
                phraseQR.Add(new Chunk("http://cpe.tienda.example", concepto_azul));
                cellHeader = new PdfPCell(phraseQR);
                cellHeader.Border = Rectangle.NO_BORDER;
                cellHeader.VerticalAlignment = Element.ALIGN_TOP;
                tableHeader.AddCell(cellHeader);





                // The left footer block becomes the first of the footer's three cells.
                cell2 = new PdfPCell(tableHeader);
                cell2.Border = Rectangle.NO_BORDER;
                tableFooter.AddCell(cell2);



                // An empty middle cell keeps the totals box in the right-hand column.
                cell2 = new PdfPCell();
                cell2.Border = Rectangle.NO_BORDER;
                tableFooter.AddCell(cell2);

                // Totals box fixed at 150 points wide. LockedWidth makes TotalWidth override the
                // percentage, and the two columns split it evenly.
                tableHeader = new PdfPTable(2);
                tableHeader.SetWidths(new[] { 30f, 30f });
                tableHeader.HorizontalAlignment = Element.ALIGN_LEFT;
                tableHeader.WidthPercentage = 100;
                tableHeader.SpacingAfter = 10F;
                tableHeader.TotalWidth = 150F;
                tableHeader.LockedWidth = true;

                cellHeader = new PdfPCell(new Phrase("Dscto Global Apl", concepto_bold));
                cellHeader.HorizontalAlignment = Element.ALIGN_RIGHT;
                tableHeader.AddCell(cellHeader);


                // Global discount comes from the header query, where IsNull turns a missing value
                // into 0.
                cellHeader = new PdfPCell(new Phrase(String.Format("{0:0,0.00}", Convert.ToDecimal(vcMontoDescuento)), concepto_normal));
                cellHeader.HorizontalAlignment = Element.ALIGN_RIGHT;
                tableHeader.AddCell(cellHeader);

                cellHeader = new PdfPCell(new Phrase("Op. gravada", concepto_bold));
                cellHeader.HorizontalAlignment = Element.ALIGN_RIGHT;
                tableHeader.AddCell(cellHeader);

                // The taxable amount is stored as text in the database and parsed here for
                // display.
                cellHeader = new PdfPCell(new Phrase(String.Format("{0:0,0.00}", Convert.ToDecimal(vcMontoGravado)), concepto_normal));
                cellHeader.HorizontalAlignment = Element.ALIGN_RIGHT;
                tableHeader.AddCell(cellHeader);

                cellHeader = new PdfPCell(new Phrase("Op. inafecta", concepto_bold));
                cellHeader.HorizontalAlignment = Element.ALIGN_RIGHT;
                tableHeader.AddCell(cellHeader);

                // The non-taxed and exempt rows always print 0.00; the matching columns from the
                // header query are not read.
                cellHeader = new PdfPCell(new Phrase("0.00", concepto_normal));
                cellHeader.HorizontalAlignment = Element.ALIGN_RIGHT;
                tableHeader.AddCell(cellHeader);

                cellHeader = new PdfPCell(new Phrase("Op. exonerada", concepto_bold));
                cellHeader.HorizontalAlignment = Element.ALIGN_RIGHT;
                tableHeader.AddCell(cellHeader);

                cellHeader = new PdfPCell(new Phrase("0.00", concepto_normal));
                cellHeader.HorizontalAlignment = Element.ALIGN_RIGHT;
                tableHeader.AddCell(cellHeader);

                cellHeader = new PdfPCell(new Phrase("IGV", concepto_bold));
                cellHeader.HorizontalAlignment = Element.ALIGN_RIGHT;
                tableHeader.AddCell(cellHeader);

                // Tax comes from the SQL difference, e.g. 118.00 and 100.00 give 18.00.
                cellHeader = new PdfPCell(new Phrase(String.Format("{0:0,0.00}", Convert.ToDecimal(vcMontoIGV)), concepto_normal));
                cellHeader.HorizontalAlignment = Element.ALIGN_RIGHT;
                tableHeader.AddCell(cellHeader);

                cellHeader = new PdfPCell(new Phrase("IMPORTE TOTAL", concepto_bold));
                cellHeader.HorizontalAlignment = Element.ALIGN_RIGHT;
                tableHeader.AddCell(cellHeader);

                // The grand total is printed with the same two-decimal grouped format as the
                // amounts above.
                cellHeader = new PdfPCell(new Phrase(String.Format("{0:0,0.00}", Convert.ToDecimal(vcImporteTotal)), concepto_normal));
                cellHeader.HorizontalAlignment = Element.ALIGN_RIGHT;
                tableHeader.AddCell(cellHeader);

                // Two borderless empty cells add a blank last row to the box.
                cellHeader = new PdfPCell();
                cellHeader.HorizontalAlignment = Element.ALIGN_CENTER;
                cellHeader.Border = Rectangle.NO_BORDER;
                tableHeader.AddCell(cellHeader);

                cellHeader = new PdfPCell();
                cellHeader.HorizontalAlignment = Element.ALIGN_CENTER;
                cellHeader.Border = Rectangle.NO_BORDER;
                tableHeader.AddCell(cellHeader);




                /*le agregamos al footer y lo mostramos */
                tableFooter.AddCell(tableHeader);

                // The footer table follows the items table in the flow.
                document.Add(tableFooter);







                PdfContentByte content = new PdfContentByte(writer1);
                BaseFont bf1 = BaseFont.CreateFont(BaseFont.HELVETICA, "Cp1250", true);

                content = new PdfContentByte(writer1);
                // DirectContent draws at absolute page coordinates, separate from the tables laid
                // out in the flow.
                content = writer1.DirectContent;
                content.BeginText();
                content.SetFontAndSize(bf1, 8);
                content.SetTextMatrix(page.GetLeft(120), 20); //Posiciona from bottom,left.

                content.EndText();





                content.LineTo(document.PageSize.Width - 40, document.PageSize.GetBottom(50));

                content.Stroke();
                }
                finally
                {
                // Closing writes the finished PDF to the file and releases the stream, so the file
                // is complete before it is read back.
                document.Close();
                }

                // Runs a blocking full garbage collection on every successful call.
                System.GC.Collect();



                // The returned bytes are whatever is in the file on disk after Close.
                x = System.IO.File.ReadAllBytes(strRutaPDF);
            }

            // Null when no header row was found; otherwise the PDF bytes.
            return x;
        }

    }
}
