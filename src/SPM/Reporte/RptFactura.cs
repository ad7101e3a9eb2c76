// The printed electronic invoice or receipt (documents 067 and 068), see ReporteComprobante.
namespace SPM.Reporte
{
    public class RptFactura : ReporteComprobante
    {
        public RptFactura() : base("Comprobante electrónico", "documento", "fecha_emision", "persona", "numero_identidad", "direccion_entrega", "moneda", "forma_pago", "glosa") { }
    }
}
