// The printed electronic credit or debit note (documents 069 and 070), with the document it refers to;
// see ReporteComprobante.
namespace SPM.Reporte
{
    public class RptNotas : ReporteComprobante
    {
        public RptNotas() : base("Nota electrónica", "documento", "fecha_emision", "referencia", "persona", "numero_identidad", "direccion_entrega", "moneda", "glosa") { }
    }
}
