/*
 * Entity holding a company's identity, login, two key strings, location, logo, certificate path,
 * resolution number, mail account and an admin flag. Every value is a plain field behind a get/set
 * property, with no validation or link between fields. The constructor sets all string fields to
 * empty and leaves only the logo bytes null, so each string reads as empty rather than null until
 * assigned.
 */
namespace BRITELIX
{
    public class EmpresaBE : BaseBE
    {
        private string _cRuc;
        [System.ComponentModel.Description("cRuc")]
        public string cRuc { get { return _cRuc; } set { _cRuc=value; } }

        private string _vcRazonSocial;
        [System.ComponentModel.Description("vcRazonSocial")]
        public string vcRazonSocial { get { return _vcRazonSocial; } set { _vcRazonSocial=value; } }

        private string _vcLogin;
        [System.ComponentModel.Description("vcLogin")]
        public string vcLogin { get { return _vcLogin; } set { _vcLogin=value; } }

        private string _vcPassword;
        [System.ComponentModel.Description("vcPassword")]
        public string vcPassword { get { return _vcPassword; } set { _vcPassword=value; } }

        /// <summary>
        /// vcLlaveEncripcion and vcLlaveFirmado are independent strings; nothing here checks their
        /// format or that both are set together.
        /// </summary>
        private string _vcLlaveEncripcion;
        [System.ComponentModel.Description("vcLlaveEncripcion")]
        public string vcLlaveEncripcion { get { return _vcLlaveEncripcion; } set { _vcLlaveEncripcion=value; } }

        private string _vcLlaveFirmado;
        [System.ComponentModel.Description("vcLlaveFirmado")]
        public string vcLlaveFirmado { get { return _vcLlaveFirmado; } set { _vcLlaveFirmado=value; } }

        private string _cEstado;
        [System.ComponentModel.Description("cEstado")]
        public string cEstado { get { return _cEstado; } set { _cEstado=value; } }

        /// <summary>
        /// cUbigeo and the district, province and department names are stored separately, so
        /// nothing keeps the code and the three names consistent when one of them changes.
        /// </summary>
        private string _cUbigeo;
        [System.ComponentModel.Description("cUbigeo")]
        public string cUbigeo { get { return _cUbigeo; } set { _cUbigeo=value; } }

        private string _vcDistrito;
        [System.ComponentModel.Description("vcDistrito")]
        public string vcDistrito { get { return _vcDistrito; } set { _vcDistrito=value; } }

        private string _vcProvincia;
        [System.ComponentModel.Description("vcProvincia")]
        public string vcProvincia { get { return _vcProvincia; } set { _vcProvincia=value; } }

        private string _vcDepartamento;
        [System.ComponentModel.Description("vcDepartamento")]
        public string vcDepartamento { get { return _vcDepartamento; } set { _vcDepartamento=value; } }

        /// <summary>
        /// vcRutaLogo holds a path while vcImagenLogo holds image bytes; setting one does not load
        /// or update the other.
        /// </summary>
        private string _vcRutaLogo;
        [System.ComponentModel.Description("vcRutaLogo")]
        public string vcRutaLogo { get { return _vcRutaLogo; } set { _vcRutaLogo=value; } }

        private string _vcRutaCertificado;
        [System.ComponentModel.Description("vcRutaCertificado")]
        public string vcRutaCertificado { get { return _vcRutaCertificado; } set { _vcRutaCertificado=value; } }

        private string _vcNumeroResolucion;
        [System.ComponentModel.Description("vcNumeroResolucion")]
        public string vcNumeroResolucion { get { return _vcNumeroResolucion; } set { _vcNumeroResolucion=value; } }

        private string _vcCorreo;
        [System.ComponentModel.Description("vcCorreo")]
        public string vcCorreo { get { return _vcCorreo; } set { _vcCorreo=value; } }

        /// <summary>
        /// vcClaveCorreo goes with vcCorreo and both start empty.
        /// </summary>
        private string _vcClaveCorreo;
        [System.ComponentModel.Description("vcClaveCorreo")]
        public string vcClaveCorreo { get { return _vcClaveCorreo; } set { _vcClaveCorreo=value; } }

        /// <summary>
        /// vcImagenLogo is the only field left null by the constructor, so callers must null-check
        /// it; the getter returns the array itself, so writing into the returned array changes the
        /// bytes this entity holds.
        /// </summary>
        private byte[] _vcImagenLogo;
        [System.ComponentModel.Description("vcImagenLogo")]
        public byte[] vcImagenLogo { get { return _vcImagenLogo; } set { _vcImagenLogo=value; } }

        private string _cAdmin;
        [System.ComponentModel.Description("cAdmin")]
        public string cAdmin { get { return _cAdmin; } set { _cAdmin=value; } }

        /// <summary>
        /// The assignments are independent, so their order has no effect.
        /// </summary>
        public EmpresaBE()
        {
            _cAdmin =  string.Empty;
            _vcImagenLogo = null;
            _vcClaveCorreo  =  string.Empty;
            _vcCorreo  =  string.Empty;
            _cRuc  =  string.Empty;
            _vcRazonSocial  =  string.Empty;
            _vcLogin  =  string.Empty;
            _vcPassword  =  string.Empty;
            _vcLlaveEncripcion  =  string.Empty;
            _vcLlaveFirmado  =  string.Empty;
            _cEstado  =  string.Empty;
            _cUbigeo  =  string.Empty;
            _vcDistrito  =  string.Empty;
            _vcProvincia  =  string.Empty;
            _vcDepartamento  =  string.Empty;
            _vcRutaLogo  =  string.Empty;
            _vcRutaCertificado  =  string.Empty;
            _vcNumeroResolucion  =  string.Empty;
        }
    }
}
