/*
 * Entity for a client contact detail, linked to a client through IdCliente and holding a contact
 * name, an email and a state code. The constructor sets both ids to -1 and every string to empty,
 * so the strings read as empty rather than null until a caller assigns null.
 */
namespace BRITELIX
{
    public class DClienteBE : BaseBE
    {
        private int _IdDetalle;
        [System.ComponentModel.Description("IdDetalle")]
        public int IdDetalle { get { return _IdDetalle; } set { _IdDetalle = value; } }

        /// <summary>
        /// IdCliente matches the property of the same name on HClienteBE, which also starts at -1.
        /// </summary>
        private int _IdCliente;
        [System.ComponentModel.Description("IdCliente")]
        public int IdCliente { get { return _IdCliente; } set { _IdCliente = value; } }

        private string _vcNombreContacto;
        [System.ComponentModel.Description("vcNombreContacto")]
        public string vcNombreContacto { get { return _vcNombreContacto; } set { _vcNombreContacto = value; } }

        private string _vcEmailContacto;
        [System.ComponentModel.Description("vcEmailContacto")]
        public string vcEmailContacto { get { return _vcEmailContacto; } set { _vcEmailContacto = value; } }

        private string _cEstado;
        [System.ComponentModel.Description("cEstado")]
        public string cEstado { get { return _cEstado; } set { _cEstado = value; } }

        public DClienteBE()
        {
            _IdDetalle = -1;
            _IdCliente = -1;
            _vcNombreContacto = string.Empty;
            _vcEmailContacto = string.Empty;
            _cEstado = string.Empty;
        }
    }
}
