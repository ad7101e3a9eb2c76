/*
 * Handles DDocumentoBE line items through the DDocumento_Mnt stored procedure in two styles. The
 * list methods bind every entity field through GetPropiedades, read the rows and map each one into
 * a new DDocumentoBE with EntityMapper. Reads take @Tipo from the caller, and the other two list
 * methods force "02" or "03". The two report methods bind only a few fields themselves and return
 * the first result set as a raw DataTable, so their columns are whatever the procedure produces
 * for the chosen @Tipo.
 */
using System;
using System.Collections.Generic;
using System.Data;
using System.Data.Common;
using Microsoft.Practices.EnterpriseLibrary.Data;
using BRITELIX;

namespace SPMDL
{
    public class DDocumentoDL
    {
        /// <summary>
        /// One Database per DDocumentoDL instance, shared by the list methods and the report
        /// methods.
        /// </summary>
        private Database db = DatabaseFactory.CreateDatabase();

        public DbCommand GetPropiedades(DbCommand cmd, DDocumentoBE oEntity)
        {
            db.AddInParameter(cmd, "@IDDetalle", DbType.Int32, oEntity.IDDetalle);
            db.AddInParameter(cmd, "@cTipoDocumentoEmisor", DbType.String, oEntity.cTipoDocumentoEmisor);
            db.AddInParameter(cmd, "@cNumeroDocumento", DbType.String, oEntity.cNumeroDocumento);
            db.AddInParameter(cmd, "@cOrdenItem", DbType.String, oEntity.cOrdenItem);
            db.AddInParameter(cmd, "@vcDescripcionItem", DbType.String, oEntity.vcDescripcionItem);
            db.AddInParameter(cmd, "@cUnidadMedida", DbType.String, oEntity.cUnidadMedida);
            // Prices, quantities and tax amounts go to the database as strings, exactly as the
            // entity holds them; no numeric parsing or rounding happens in this layer.
            db.AddInParameter(cmd, "@vcValorUnitario", DbType.String, oEntity.vcValorUnitario);
            db.AddInParameter(cmd, "@vcCantidadItem", DbType.String, oEntity.vcCantidadItem);
            db.AddInParameter(cmd, "@vcValorVentaUnitarioSigv", DbType.String, oEntity.vcValorVentaUnitarioSigv);
            db.AddInParameter(cmd, "@cTipoPrecio", DbType.String, oEntity.cTipoPrecio);
            db.AddInParameter(cmd, "@vcValorVentaItemCigv", DbType.String, oEntity.vcValorVentaItemCigv);
            db.AddInParameter(cmd, "@vcMontoTributoLinea", DbType.String, oEntity.vcMontoTributoLinea);
            db.AddInParameter(cmd, "@vcMontoTributoLinea2", DbType.String, oEntity.vcMontoTributoLinea2);
            db.AddInParameter(cmd, "@cCodigoRazonTributo", DbType.String, oEntity.cCodigoRazonTributo);
            db.AddInParameter(cmd, "@cCodigoTributo", DbType.String, oEntity.cCodigoTributo);
            db.AddInParameter(cmd, "@cNombreTributo", DbType.String, oEntity.cNombreTributo);
            db.AddInParameter(cmd, "@cCodigoTributoInternacional", DbType.String, oEntity.cCodigoTributoInternacional);
            // The discount flag is also bound as a string, not as a boolean type.
            db.AddInParameter(cmd, "@bIndicaDescuentoItem", DbType.String, oEntity.bIndicaDescuentoItem);
            db.AddInParameter(cmd, "@vcMontoDescuentoItem", DbType.String, oEntity.vcMontoDescuentoItem);
            db.AddInParameter(cmd, "@cCodigoTributo2", DbType.String, oEntity.cCodigoTributo2);
            db.AddInParameter(cmd, "@cNombreTributo2", DbType.String, oEntity.cNombreTributo2);
            db.AddInParameter(cmd, "@cCodigoTributo3", DbType.String, oEntity.cCodigoTributo3);
            db.AddInParameter(cmd, "@cNombreTributo3", DbType.String, oEntity.cNombreTributo3);
            db.AddInParameter(cmd, "@cCodigoTributoInternacional2", DbType.String, oEntity.cCodigoTributoInternacional2);
            db.AddInParameter(cmd, "@vcMontoTributo2", DbType.String, oEntity.vcMontoTributo2);
            db.AddInParameter(cmd, "@cCodigoTributoInternacional3", DbType.String, oEntity.cCodigoTributoInternacional3);
            db.AddInParameter(cmd, "@vcMontoTributo3", DbType.String, oEntity.vcMontoTributo3);
            db.AddInParameter(cmd, "@Tipo", DbType.String, oEntity.TipoConsulta);
            return cmd;
        }

        public List<DDocumentoBE> fnGetDDocumento(DDocumentoBE oEntity)
        {
            DbCommand oCommand = db.GetStoredProcCommand("DDocumento_Mnt");
            List<DDocumentoBE> lstObj = new List<DDocumentoBE>();

            try
            {
                using (IDataReader ObjReader = db.ExecuteReader(GetPropiedades(oCommand, oEntity)))
                {
                    while (ObjReader.Read())
                    {
                        // Each row is mapped into a brand-new DDocumentoBE, so result data never
                        // overwrites the caller's filter entity.
                        oEntity = new DDocumentoBE();
                        lstObj.Add(new EntityMapper(ObjReader, oEntity).FillEntity() as DDocumentoBE);
                    }
                    ObjReader.Close();
                }
            }
            catch (Exception ex)
            {
                throw ex;
            }
            return lstObj;
        }

        public DataTable fnGetDDocumentoRPTWEB(DDocumentoBE oEntity)
        {
            DbCommand oCommand = db.GetStoredProcCommand("DDocumento_Mnt");            
            db.AddInParameter(oCommand, "@cTipoDocumentoEmisor", DbType.String, oEntity.cTipoDocumentoEmisor);
            db.AddInParameter(oCommand, "@cNumeroDocumento", DbType.String, oEntity.cNumeroDocumento);
            db.AddInParameter(oCommand, "@vcMontoTributo3", DbType.String, oEntity.vcMontoTributo3);
            db.AddInParameter(oCommand, "@vcValorUnitario", DbType.String, oEntity.vcValorUnitario);
            db.AddInParameter(oCommand, "@Tipo", DbType.String, oEntity.TipoConsulta);
            
            // This is only a starting value. A successful call replaces it with the first result
            // table, and it is never returned if the call throws.
            DataTable dtResultado = new DataTable();
            try
            {
                // ExecuteDataSet loads every result set, but only Tables[0] is kept. If the
                // procedure returns no result set at all, this index throws.
                dtResultado = db.ExecuteDataSet(oCommand).Tables[0];
            }
            catch (Exception ex)
            {
                throw ex;
            }
            return dtResultado;

        }

        public DataTable fnGetDDocumentoRPT(DDocumentoBE oEntity)
        {
            DbCommand oCommand = db.GetStoredProcCommand("DDocumento_Mnt");
            db.AddInParameter(oCommand, "@cTipoDocumentoEmisor", DbType.String, oEntity.cTipoDocumentoEmisor);
            db.AddInParameter(oCommand, "@cNumeroDocumento", DbType.String, oEntity.cNumeroDocumento);
            db.AddInParameter(oCommand, "@Tipo", DbType.String, oEntity.TipoConsulta);

            DataTable dtResultado = new DataTable();
            try
            {
                dtResultado = db.ExecuteDataSet(oCommand).Tables[0];
            }
            catch (Exception ex)
            {
                throw ex;
            }
            return dtResultado;

        }

        public List<DDocumentoBE> fnInsUpdDDocumento(DDocumentoBE oEntity)
        {
            // Overwrites the caller's TipoConsulta with "02" before binding.
            oEntity.TipoConsulta = "02";
            DbCommand oCommand = db.GetStoredProcCommand("DDocumento_Mnt");
            List<DDocumentoBE> lstObj = new List<DDocumentoBE>();

            try
            {
                using (IDataReader ObjReader = db.ExecuteReader(GetPropiedades(oCommand, oEntity)))
                {
                    while (ObjReader.Read())
                    {
                        oEntity = new DDocumentoBE();
                        lstObj.Add(new EntityMapper(ObjReader, oEntity).FillEntity() as DDocumentoBE);
                    }
                    ObjReader.Close();
                }
            }
            catch (Exception ex)
            {
                throw ex;
            }
            return lstObj;
        }

        public List<DDocumentoBE> fnDelDDocumento(DDocumentoBE oEntity)
        {
            // Forces @Tipo to "03", and the caller's entity keeps that value afterwards.
            oEntity.TipoConsulta = "03";
            DbCommand oCommand = db.GetStoredProcCommand("DDocumento_Mnt");
            List<DDocumentoBE> lstObj = new List<DDocumentoBE>();

            try
            {
                using (IDataReader ObjReader = db.ExecuteReader(GetPropiedades(oCommand, oEntity)))
                {
                    while (ObjReader.Read())
                    {
                        oEntity = new DDocumentoBE();
                        lstObj.Add(new EntityMapper(ObjReader, oEntity).FillEntity() as DDocumentoBE);
                    }
                    ObjReader.Close();
                }
            }
            catch (Exception ex)
            {
                throw ex;
            }
            return lstObj;
        }
    }
}
