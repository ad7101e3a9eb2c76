/*
 * Entity for one configuration entry addressed by a table id and an item id, with a value, an
 * abbreviation and a state. The constructor sets both ids to -1 and both strings to empty, so a
 * new instance reads as unset rather than null until a caller fills it.
 */
namespace BRITELIX
{
    public class ConfiguracionBE : BaseBE
    {
        private int _IdTabla;
        [System.ComponentModel.Description("IdTabla")]
        public int IdTabla { get { return _IdTabla; } set { _IdTabla = value; } }

        private int _IdItem;
        [System.ComponentModel.Description("IdItem")]
        public int IdItem { get { return _IdItem; } set { _IdItem = value; } }

        private string _vcValor;
        [System.ComponentModel.Description("vcValor")]
        public string vcValor { get { return _vcValor; } set { _vcValor = value; } }

        private string _vcAbreviatura;
        [System.ComponentModel.Description("vcAbreviatura")]
        public string vcAbreviatura { get { return _vcAbreviatura; } set { _vcAbreviatura = value; } }

        /// <summary>
        /// bEstado is typed object and starts null, so readers must null-check it and cast it to
        /// whatever type was stored in it.
        /// </summary>
        private object _bEstado;
        [System.ComponentModel.Description("bEstado")]
        public object bEstado { get { return _bEstado; } set { _bEstado = value; } }

        public ConfiguracionBE()
        {
            _IdTabla = -1;
            _IdItem = -1;
            _vcValor = string.Empty;
            _vcAbreviatura = string.Empty;
            _bEstado = null;
        }
    }
}
