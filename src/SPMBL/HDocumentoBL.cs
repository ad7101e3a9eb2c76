/*
 * Routes HDocumentoBE operations to HDocumentoDL and builds a new data-layer object on every call,
 * so no state is held between calls. Read, save and delete use the default Enterprise Library
 * database.
 */
using BRITELIX;
using SPMDL;
using System;
using System.Collections.Generic;

namespace SPMBL
{
    public class HDocumentoBL
    {
        public List<HDocumentoBE> fnGetHDocumento(HDocumentoBE oEntity)
        {
            // Read, save and delete construct the data layer on the configured database; only
            // ActualizarArchivos passes a caller-supplied value.
            return new HDocumentoDL(Microsoft.Practices.EnterpriseLibrary.Data.DatabaseFactory.CreateDatabase().ConnectionString).fnGetHDocumento(oEntity);
        }

        public List<HDocumentoBE> fnInsUpdHDocumento(HDocumentoBE oEntity)
        {
            return new HDocumentoDL(Microsoft.Practices.EnterpriseLibrary.Data.DatabaseFactory.CreateDatabase().ConnectionString).fnInsUpdHDocumento(oEntity);
        }

        public List<HDocumentoBE> fnDelHDocumento(HDocumentoBE oEntity)
        {
            return new HDocumentoDL(Microsoft.Practices.EnterpriseLibrary.Data.DatabaseFactory.CreateDatabase().ConnectionString).fnDelHDocumento(oEntity);
        }

        /// <summary>
        /// Cadena is read from the entity before the data layer is called, so a null entity throws
        /// NullReferenceException here. The data layer's Boolean is returned unchanged.
        /// </summary>
        public Boolean ActualizarArchivos(HDocumentoBE oEntity)
        {
            return new HDocumentoDL(oEntity.Cadena).ActualizarArchivos(oEntity);
        }
    }
}
