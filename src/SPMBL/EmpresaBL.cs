/*
 * Forwards reads, saves and deletes of EmpresaBE entities to one EmpresaDL per instance and
 * returns its lists unchanged; nothing is validated or filtered at this layer.
 */
using BRITELIX;
using SPMDL;
using System.Collections.Generic;

namespace SPMBL
{
    public class EmpresaBL
    {
        EmpresaDL oEmpresaDL = new EmpresaDL();

        public List<EmpresaBE> fnGetEmpresa(EmpresaBE oEntity)
        {
            return oEmpresaDL.fnGetEmpresa(oEntity);
        }

        public List<EmpresaBE> fnInsUpdEmpresa(EmpresaBE oEntity)
        {
            return oEmpresaDL.fnInsUpdEmpresa(oEntity);
        }

        public List<EmpresaBE> fnDelEmpresa(EmpresaBE oEntity)
        {
            return oEmpresaDL.fnDelEmpresa(oEntity);
        }
    }
}
