/*
 * Entity for a client header: an id, a cRuc value, a business name, login credentials, a state and
 * an EMPRESA string. The constructor sets IdCliente to -1 and the strings to empty, except
 * EMPRESA, which it leaves null.
 */
namespace BRITELIX
{
    public class HClienteBE : BaseBE
    {
        
        private int _IdCliente;
        [System.ComponentModel.Description("IdCliente")]
        public int IdCliente { get { return _IdCliente; } set { _IdCliente = value; } }

        private string _cRuc;
        [System.ComponentModel.Description("cRuc")]
        public string cRuc { get { return _cRuc; } set { _cRuc = value; } }

        private string _vcRazonSocial;
        [System.ComponentModel.Description("vcRazonSocial")]
        public string vcRazonSocial { get { return _vcRazonSocial; } set { _vcRazonSocial = value; } }

        private string _vcLogin;
        [System.ComponentModel.Description("vcLogin")]
        public string vcLogin { get { return _vcLogin; } set { _vcLogin = value; } }

        private string _vcPassword;
        [System.ComponentModel.Description("vcPassword")]
        public string vcPassword { get { return _vcPassword; } set { _vcPassword = value; } }

        private string _cEstado;
        [System.ComponentModel.Description("cEstado")]
        public string cEstado { get { return _cEstado; } set { _cEstado = value; } }

        /// <summary>
        /// EMPRESA is the only string here left null by the constructor, so unlike the others it
        /// must be null-checked before string methods are called on it.
        /// </summary>
        private string _EMPRESA;
        [System.ComponentModel.Description("EMPRESA")]
        public string EMPRESA { get { return _EMPRESA; } set { _EMPRESA = value; } }

        public HClienteBE()
        {
            _IdCliente = -1;
            _cRuc = string.Empty;
            _vcRazonSocial = string.Empty;
            _vcLogin = string.Empty;
            _vcPassword = string.Empty;
            _cEstado = string.Empty;
            _EMPRESA = null;
        }
    }
}
