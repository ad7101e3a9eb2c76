/*
 * Entity pairing a cRuc value and a business name with one login: user name, password, profile and
 * state. The constructor sets every string to empty, so each property reads as empty rather than
 * null until assigned.
 */
namespace BRITELIX
{
    public class DEmpresaBE : BaseBE
    {
        private string _vcLogin;
        [System.ComponentModel.Description("vcLogin")]
        public string vcLogin { get { return _vcLogin; } set { _vcLogin = value; } }
        private string _cRuc;
        [System.ComponentModel.Description("cRuc")]
        public string cRuc { get { return _cRuc; } set { _cRuc = value; } }
        private string _vcPassword;
        [System.ComponentModel.Description("vcPassword")]
        public string vcPassword { get { return _vcPassword; } set { _vcPassword = value; } }
        private string _cPerfil;
        [System.ComponentModel.Description("cPerfil")]
        public string cPerfil { get { return _cPerfil; } set { _cPerfil = value; } }
        private string _cEstado;
        [System.ComponentModel.Description("cEstado")]
        public string cEstado { get { return _cEstado; } set { _cEstado = value; } }
        private string _vcRazonSocial;
        [System.ComponentModel.Description("vcRazonSocial")]
        public string vcRazonSocial { get { return _vcRazonSocial; } set { _vcRazonSocial = value; } }

        /// <summary>
        /// All six fields are assigned here, and none depends on another, so their order does not
        /// matter.
        /// </summary>
        public DEmpresaBE()
        {
            _vcRazonSocial =  string.Empty;
            _vcLogin =  string.Empty;
            _cRuc =  string.Empty;
            _vcPassword =  string.Empty;
            _cPerfil =  string.Empty;
            _cEstado =  string.Empty;
        }
    }
}
