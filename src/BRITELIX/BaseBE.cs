/*
 * Base class for the entity classes in this namespace, carrying a TipoConsulta string that the
 * constructor presets to "01".
 */
namespace BRITELIX
{
    public class BaseBE
    {
        private string _tipoConsulta;
        [System.ComponentModel.Description("TipoConsulta")]
        public string TipoConsulta { get { return _tipoConsulta; } set { _tipoConsulta = value; } }

        public BaseBE()
        {
            _tipoConsulta = "01";
        }
    }
}
