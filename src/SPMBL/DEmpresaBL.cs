/*
 * Forwards reads, saves and deletes of DEmpresaBE entities to one DEmpresaDL per instance and
 * returns its lists unchanged; nothing is validated or filtered at this layer.
 */
using BRITELIX;
using SPMDL;
using System.Collections.Generic;

namespace SPMBL
{
    public class DEmpresaBL
    {
        DEmpresaDL oDEmpresaDL = new DEmpresaDL();

        public List<DEmpresaBE> fnGetDEmpresa(DEmpresaBE oEntity)
        {
            return oDEmpresaDL.fnGetDEmpresa(oEntity);
        }

        public List<DEmpresaBE> fnInsUpdDEmpresa(DEmpresaBE oEntity)
        {
            return oDEmpresaDL.fnInsUpdDEmpresa(oEntity);
        }

        public List<DEmpresaBE> fnDelDEmpresa(DEmpresaBE oEntity)
        {
            return oDEmpresaDL.fnDelDEmpresa(oEntity);
        }
    }
}
