/*
 * Plain data holder: a code and an amount kept as text, plus a decimal total.
 */
namespace SOLLAZA
{
    public class ClassCalculosIGV
    {
        public string vcCodigoTipoMontoGravado { get; set; }
        public string vcMontoGravado { get; set; }
        public decimal total { get; set; }        
    }
}
