/*
 * Forwards DDocumentoBE queries and changes to one DDocumentoDL held per instance. Read, save and
 * delete return typed lists, while the two report calls return DataTable results straight from the
 * data layer.
 */
using BRITELIX;
using SPMDL;
using System.Collections.Generic;
using System.Data;

namespace SPMBL
{
    public class DDocumentoBL
    {
        DDocumentoDL oDDocumentoDL = new DDocumentoDL();

        public List<DDocumentoBE> fnGetDDocumento(DDocumentoBE oEntity)
        {
            return oDDocumentoDL.fnGetDDocumento(oEntity);
        }

        /// <summary>
        /// Returns a DataTable rather than entities, so its column layout comes from the data
        /// layer.
        /// </summary>
        public DataTable fnGetDDocumentoRPTWEB(DDocumentoBE oEntity)
        {
            return oDDocumentoDL.fnGetDDocumentoRPTWEB(oEntity);
        }

        public DataTable fnGetDDocumentoRPT(DDocumentoBE oEntity)
        {
            return oDDocumentoDL.fnGetDDocumentoRPT(oEntity);
        }

        public List<DDocumentoBE> fnInsUpdDDocumento(DDocumentoBE oEntity)
        {
            return oDDocumentoDL.fnInsUpdDDocumento(oEntity);
        }

        public List<DDocumentoBE> fnDelDDocumento(DDocumentoBE oEntity)
        {
            return oDDocumentoDL.fnDelDDocumento(oEntity);
        }
    }
}
