/*
 * Forwards reads, saves and deletes of HClienteBE entities to one HClienteDL per instance and
 * returns its lists unchanged; nothing is validated or filtered at this layer.
 */
using BRITELIX;
using SPMDL;
using System.Collections.Generic;

namespace SPMBL
{
    public class HClienteBL
    {
        HClienteDL oHClienteDL = new HClienteDL();

        public List<HClienteBE> fnGetHCliente(HClienteBE oEntity)
        {
            return oHClienteDL.fnGetHCliente(oEntity);
        }

        public List<HClienteBE> fnInsUpdHCliente(HClienteBE oEntity)
        {
            return oHClienteDL.fnInsUpdHCliente(oEntity);
        }

        public List<HClienteBE> fnDelHCliente(HClienteBE oEntity)
        {
            return oHClienteDL.fnDelHCliente(oEntity);
        }
    }
}
