/*
 * Forwards reads, saves and deletes of DClienteBE entities to one DClienteDL per instance and
 * returns its lists unchanged; nothing is validated or filtered at this layer.
 */
using BRITELIX;
using SPMDL;
using System.Collections.Generic;

namespace SPMBL
{
    public class DClienteBL
    {
        DClienteDL oDClienteDL = new DClienteDL();

        public List<DClienteBE> fnGetDCliente(DClienteBE oEntity)
        {
            return oDClienteDL.fnGetDCliente(oEntity);
        }

        public List<DClienteBE> fnInsUpdDCliente(DClienteBE oEntity)
        {
            return oDClienteDL.fnInsUpdDCliente(oEntity);
        }

        public List<DClienteBE> fnDelDCliente(DClienteBE oEntity)
        {
            return oDClienteDL.fnDelDCliente(oEntity);
        }
    }
}
