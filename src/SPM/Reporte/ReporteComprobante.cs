// The printed electronic document (invoice, receipt, note) that 006 shows for a sale: the document's
// fields from the table "Cabecera", one line per row of "Detalle", the document's totals at the end.
using System.Drawing;
using DevExpress.XtraReports.UI;

namespace SPM.Reporte
{
    /// <summary>
    /// Builds its whole layout in code in the constructor. Subclasses only pass the title and the
    /// header fields to print.
    /// </summary>
    public class ReporteComprobante : XtraReport
    {
        const float Ancho = 650f;

        protected ReporteComprobante(string titulo, params string[] cabecera)
        {
            DisplayName = titulo;
            // Binds the report to the "Cabecera" table, which the header and footer labels read
            // through their "Cabecera." binding paths.
            DataMember = "Cabecera";
            var header = new ReportHeaderBand { Name = "ReportHeader" };
            Poner(header, new XRLabel { Name = "lbTitulo", Text = titulo }, 0, Ancho, true);
            foreach (var campo in cabecera) Linea(header, campo);

            var lineas = new DetailReportBand { Name = "DetailReport", DataMember = "Detalle" };
            var titulos = new XRTableRow();
            var celdas = new XRTableRow();
            // Each column's heading is its field name with underscores as spaces, so
            // "precio_unitario" prints as "precio unitario". Heading and value cells are added in
            // the same order, which keeps them aligned.
            foreach (var campo in new[] { "codigo_producto", "producto", "codigo_unimed", "cantidad", "precio_unitario", "importe_total" })
            {
                titulos.Cells.Add(new XRTableCell { Text = campo.Replace('_', ' ') });
                var celda = new XRTableCell { Name = "cell_" + campo };
                celda.DataBindings.Add("Text", null, campo);
                celdas.Cells.Add(celda);
            }
            var cabeza = new ReportHeaderBand { Name = "DetalleHeader" };
            var tablaTitulos = new XRTable(); tablaTitulos.Rows.Add(titulos);
            Poner(cabeza, tablaTitulos, 0, Ancho, true);
            var fila = new DetailBand { Name = "DetalleDetail" };
            var tablaCeldas = new XRTable(); tablaCeldas.Rows.Add(celdas);
            Poner(fila, tablaCeldas, 0, Ancho, true);
            lineas.Bands.AddRange(new Band[] { cabeza, fila });

            var footer = new ReportFooterBand { Name = "ReportFooter" };
            foreach (var campo in new[] { "importe_subtotal", "importe_igv", "importe_total" }) Linea(footer, campo);
            // The top-level Detail band stays empty. The item lines come from the "Detalle" band
            // placed after it.
            Bands.AddRange(new Band[] { header, new DetailBand { Name = "Detail" }, lineas, footer });
        }

        static void Linea(Band banda, string campo)
        {
            Poner(banda, new XRLabel { Text = campo.Replace('_', ' ') + ":" }, 0, 200, true);
            var valor = new XRLabel { Name = "lb_" + campo };
            valor.DataBindings.Add("Text", null, "Cabecera." + campo);
            // Placed beside the caption added just above it, from 200 to 650, so caption and value
            // fill one 20-unit line.
            Poner(banda, valor, 200, Ancho - 200, false);
        }

        /// <summary>Puts the control on a new line of the band, or beside the last one.</summary>
        static void Poner(Band banda, XRControl c, float x, float ancho, bool nuevaLinea)
        {
            // A new line goes at the band's current height, and that height then grows by 20. A
            // control placed beside goes 20 above that height, on the row the previous call added,
            // so that call must come first.
            c.LocationFloat = new DevExpress.Utils.PointFloat(x, nuevaLinea ? banda.HeightF : banda.HeightF - 20);
            c.SizeF = new SizeF(ancho, 20);
            banda.Controls.Add(c);
            if (nuevaLinea) banda.HeightF += 20;
        }
    }
}
