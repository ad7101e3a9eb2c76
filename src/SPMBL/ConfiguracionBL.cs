/*
 * Business-layer pass-through for configuration records: every method hands the entity unchanged
 * to one ConfiguracionDL and returns its list as is, with no checks here.
 */
using BRITELIX;
using SPMDL;
using System.Collections.Generic;

namespace SPMBL
{
    public class ConfiguracionBL
    {
        /// <summary>
        /// Created with each ConfiguracionBL, so all calls on one instance share it.
        /// </summary>
        ConfiguracionDL oConfiguracionDL = new ConfiguracionDL();

        public List<ConfiguracionBE> fnGetConfiguracion(ConfiguracionBE oEntity)
        {
            return oConfiguracionDL.fnGetConfiguracion(oEntity);
        }

        public List<ConfiguracionBE> fnInsUpdConfiguracion(ConfiguracionBE oEntity)
        {
            return oConfiguracionDL.fnInsUpdConfiguracion(oEntity);
        }

        public List<ConfiguracionBE> fnDelConfiguracion(ConfiguracionBE oEntity)
        {
            return oConfiguracionDL.fnDelConfiguracion(oEntity);
        }
    }
}
