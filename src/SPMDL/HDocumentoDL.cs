/*
 * Reads and writes tax document rows through the stored procedure HDocumento_Mnt, plus one direct
 * SQL update for the archive and signature. GetPropiedades binds the whole entity, including its
 * TipoConsulta action code, onto a command. The four list methods each build a fresh procedure
 * command, run it through a reader and map every result row to a new entity. The insert, update
 * and delete variants first overwrite TipoConsulta on the caller's object, while fnGetHDocumento
 * sends whatever code the caller set. All methods share the one SqlDatabase built in the
 * constructor.
 */
using Microsoft.Practices.EnterpriseLibrary.Data;
using Microsoft.Practices.EnterpriseLibrary.Data.Sql;
using System;
using System.Collections.Generic;
using System.Data;
using System.Data.SqlClient;
using System.Data.Common;
using BRITELIX;

namespace SPMDL
{
    /// <summary>
    /// Data access for tax documents. It is built on an explicit connection string rather than the
    /// configured default, so separate instances can point at different databases.
    /// </summary>
    public class HDocumentoDL
    {
        /// <summary>
        /// Set once in the constructor and never replaced, so an instance stays bound to the
        /// connection string it was created with.
        /// </summary>
        private SqlDatabase db;
        public HDocumentoDL(string Cadena)
        {
            db = new SqlDatabase(Cadena);
        }

        /// <summary>
        /// Appends the full parameter set on every call, whatever the action code, taking each
        /// value as it currently stands on the entity. Because parameters are appended, it must run
        /// once per new command; every caller here passes a command just created by
        /// GetStoredProcCommand. The same command is returned so it can go straight into
        /// ExecuteReader.
        /// </summary>
        public DbCommand GetPropiedades(DbCommand cmd, HDocumentoBE oEntity)
        {
            db.AddInParameter(cmd, "@IDDocumento", DbType.Int32, oEntity.IDDocumento);
            db.AddInParameter(cmd, "@cFechaEmision", DbType.String, oEntity.cFechaEmision);
            db.AddInParameter(cmd, "@vcFirmaDigital", DbType.String, oEntity.vcFirmaDigital);
            db.AddInParameter(cmd, "@vcFR_SIG", DbType.String, oEntity.vcFR_SIG);
            db.AddInParameter(cmd, "@vcRazonSocialEmisor", DbType.String, oEntity.vcRazonSocialEmisor);
            db.AddInParameter(cmd, "@vcNombreComercialEmisor", DbType.String, oEntity.vcNombreComercialEmisor);
            db.AddInParameter(cmd, "@cRucEmisor", DbType.String, oEntity.cRucEmisor);
            db.AddInParameter(cmd, "@cTipoDocumentoEmisor", DbType.String, oEntity.cTipoDocumentoEmisor);
            db.AddInParameter(cmd, "@cNumeroDocumento", DbType.String, oEntity.cNumeroDocumento);
            db.AddInParameter(cmd, "@cCodigoTipoNota", DbType.String, oEntity.cCodigoTipoNota);
            db.AddInParameter(cmd, "@vcRucAdquiriente", DbType.String, oEntity.vcRucAdquiriente);
            db.AddInParameter(cmd, "@cTipoDocumentoAdquiriente", DbType.String, oEntity.cTipoDocumentoAdquiriente);
            db.AddInParameter(cmd, "@vcRazonSocialAdquiriente", DbType.String, oEntity.vcRazonSocialAdquiriente);
            db.AddInParameter(cmd, "@vcMotivoSustento", DbType.String, oEntity.vcMotivoSustento);
            db.AddInParameter(cmd, "@cCodigoTipoMontoGravado", DbType.String, oEntity.cCodigoTipoMontoGravado);
            db.AddInParameter(cmd, "@vcMontoGravado", DbType.String, oEntity.vcMontoGravado);
            db.AddInParameter(cmd, "@cCodigoTipoMontoInafecto", DbType.String, oEntity.cCodigoTipoMontoInafecto);
            db.AddInParameter(cmd, "@vcMontoInafecto", DbType.String, oEntity.vcMontoInafecto);
            db.AddInParameter(cmd, "@cCodigoTipoMontoExonerado", DbType.String, oEntity.cCodigoTipoMontoExonerado);
            db.AddInParameter(cmd, "@vcMontoExonerado", DbType.String, oEntity.vcMontoExonerado);
            db.AddInParameter(cmd, "@cCodigoTipoMontoGratuito", DbType.String, oEntity.cCodigoTipoMontoGratuito);
            db.AddInParameter(cmd, "@vcMontoGratuito", DbType.String, oEntity.vcMontoGratuito);
            db.AddInParameter(cmd, "@vcImporteTotal", DbType.String, oEntity.vcImporteTotal);
            db.AddInParameter(cmd, "@vcSerieNumeroDocumentoModifica", DbType.String, oEntity.vcSerieNumeroDocumentoModifica);
            db.AddInParameter(cmd, "@vcTipoDocumentoModifica", DbType.String, oEntity.vcTipoDocumentoModifica);
            db.AddInParameter(cmd, "@cTipoMoneda", DbType.String, oEntity.cTipoMoneda);
            db.AddInParameter(cmd, "@cVersionUBL", DbType.String, oEntity.cVersionUBL);
            db.AddInParameter(cmd, "@cVersionEstructuraDocumento", DbType.String, oEntity.cVersionEstructuraDocumento);
            db.AddInParameter(cmd, "@cEstado", DbType.String, oEntity.cEstado);
            db.AddInParameter(cmd, "@cCodigoRespuesta", DbType.String, oEntity.cCodigoRespuesta);
            db.AddInParameter(cmd, "@vcMensajeRespuesta", DbType.String, oEntity.vcMensajeRespuesta);
            // The three dates are bound as DbType.DateTime. Emission date, range bounds and all
            // amounts travel as strings and are never parsed here.
            db.AddInParameter(cmd, "@dtFechaCreacion", DbType.DateTime, oEntity.dtFechaCreacion);
            db.AddInParameter(cmd, "@dtFechaProceso", DbType.DateTime, oEntity.dtFechaProceso);
            db.AddInParameter(cmd, "@dtFechaEnvioEMail", DbType.DateTime, oEntity.dtFechaEnvioEMail);
            db.AddInParameter(cmd, "@vcNomArchivo", DbType.String, oEntity.vcNomArchivo);
            db.AddInParameter(cmd, "@cEstadoArchivo", DbType.String, oEntity.cEstadoArchivo);
            db.AddInParameter(cmd, "@cCodigoResultado", DbType.String, oEntity.cCodigoResultado);
            db.AddInParameter(cmd, "@vcDetalleResultado", DbType.String, oEntity.vcDetalleResultado);
            db.AddInParameter(cmd, "@vcDesde", DbType.String, oEntity.vcDesde);
            db.AddInParameter(cmd, "@vcHasta", DbType.String, oEntity.vcHasta);
            db.AddInParameter(cmd, "@vcDireccionAdquiriente", DbType.String, oEntity.vcDireccionAdquiriente);
            db.AddInParameter(cmd, "@vcOtrosCargos", DbType.String, oEntity.vcOtrosCargos);
            db.AddInParameter(cmd, "@cCodigoTipoMontoDescuento", DbType.String, oEntity.cCodigoTipoMontoDescuento);
            db.AddInParameter(cmd, "@vcMontoDescuento", DbType.String, oEntity.vcMontoDescuento);
            db.AddInParameter(cmd, "@cUbigeo", DbType.String, oEntity.cUbigeo);
            db.AddInParameter(cmd, "@cCorreo", DbType.String, oEntity.cCorreo);
            // The exchange rate is the only numeric value besides the identifier, bound as
            // Decimal.
            db.AddInParameter(cmd, "@nTipCam", DbType.Decimal, oEntity.nTipCam);
            // The four file contents are bound on every call, so even a read sends whatever bytes
            // the entity currently holds.
            db.AddInParameter(cmd, "@ArchivoCDR", DbType.Binary, oEntity.ArchivoCDR);
            db.AddInParameter(cmd, "@ArchivoPDF", DbType.Binary, oEntity.ArchivoPDF);
            db.AddInParameter(cmd, "@ArchivoXML", DbType.Binary, oEntity.ArchivoXML);
            db.AddInParameter(cmd, "@ArchivoZIP", DbType.Binary, oEntity.ArchivoZIP);
            // The only parameter whose name differs from its property: @Tipo carries TipoConsulta,
            // which the write methods overwrite before this binding runs.
            db.AddInParameter(cmd, "@Tipo", DbType.String, oEntity.TipoConsulta);
            return cmd;
        }

        /// <summary>
        /// Action code comes from the caller. Each returned row becomes a new HDocumentoBE, and no
        /// rows gives an empty list.
        /// </summary>
        public List<HDocumentoBE> fnGetHDocumento(HDocumentoBE oEntity)
        {

            // A new command per call keeps parameters from earlier calls from piling up on it.
            DbCommand cmd = db.GetStoredProcCommand("HDocumento_Mnt");
            List<HDocumentoBE> lista = new List<HDocumentoBE>();
            try
            {
                // The using block disposes the reader even when mapping a row throws.
                using (IDataReader dr = db.ExecuteReader(GetPropiedades(cmd, oEntity)))
                {
                    while (dr.Read())
                    {
                        // Reassigning the parameter gives every row its own object, so list
                        // entries never share state. For example, three rows yield three distinct
                        // entities, and the caller's original object is not part of the result.
                        oEntity = new HDocumentoBE();
                        // EntityMapper fills the fresh entity from the reader's current row before
                        // it is added.
                        lista.Add((HDocumentoBE)new EntityMapper(dr, oEntity).FillEntity());
                    }
                    dr.Close();
                }
            }
            catch (Exception ex)
            {
                throw ex;
            }
            // With no rows the loop never runs and an empty list is returned, never null.
            return lista;
        }
        /// <summary>
        /// Insert-or-update: forces code "02" on the caller's entity before binding.
        /// </summary>
        public List<HDocumentoBE> fnInsUpdHDocumento(HDocumentoBE oEntity)
        {
            // The code is written onto the caller's object, so after the call its TipoConsulta
            // reads "02" whatever it held before.
            oEntity.TipoConsulta = "02";
            DbCommand cmd = db.GetStoredProcCommand("HDocumento_Mnt");
            List<HDocumentoBE> lista = new List<HDocumentoBE>();
            try
            {
                using (IDataReader dr = db.ExecuteReader(GetPropiedades(cmd, oEntity)))
                {
                    while (dr.Read())
                    {
                        // The list holds whatever rows the procedure selects after the write,
                        // which may be none.
                        oEntity = new HDocumentoBE();
                        lista.Add((HDocumentoBE)new EntityMapper(dr, oEntity).FillEntity());
                    }
                    dr.Close();
                }
            }
            catch (Exception ex)
            {
                throw ex;
            }
            return lista;
        }
        /// <summary>
        /// Sends the same "02" code as fnInsUpdHDocumento, so the two methods behave identically.
        /// </summary>
        public List<HDocumentoBE> fnUpdHDocumento(HDocumentoBE oEntity)
        {
            // Like the insert-or-update method, this leaves "02" on the caller's entity after
            // returning.
            oEntity.TipoConsulta = "02";
            DbCommand cmd = db.GetStoredProcCommand("HDocumento_Mnt");
            List<HDocumentoBE> lista = new List<HDocumentoBE>();
            try
            {
                using (IDataReader dr = db.ExecuteReader(GetPropiedades(cmd, oEntity)))
                {
                    while (dr.Read())
                    {
                        // Same per-row mapping as the read method, giving a fresh entity for each
                        // returned row.
                        oEntity = new HDocumentoBE();
                        lista.Add((HDocumentoBE)new EntityMapper(dr, oEntity).FillEntity());
                    }
                    dr.Close();
                }
            }
            catch (Exception ex)
            {
                throw ex;
            }
            return lista;
        }
        public List<HDocumentoBE> fnDelHDocumento(HDocumentoBE oEntity)
        {
            // Delete: forces code "03" on the caller's entity.
            oEntity.TipoConsulta = "03";
            DbCommand cmd = db.GetStoredProcCommand("HDocumento_Mnt");
            // The result list is empty if the procedure returns no rows after the delete.
            List<HDocumentoBE> lista = new List<HDocumentoBE>();
            try
            {
                using (IDataReader dr = db.ExecuteReader(GetPropiedades(cmd, oEntity)))
                {
                    while (dr.Read())
                    {
                        // Each row gets its own entity, as in the other list methods.
                        oEntity = new HDocumentoBE();
                        lista.Add((HDocumentoBE)new EntityMapper(dr, oEntity).FillEntity());
                    }
                    dr.Close();
                }
            }
            catch (Exception ex)
            {
                throw ex;
            }
            return lista;
        }
        /// <summary>
        /// Updates only the zipped archive and the signature, using a direct SQL statement instead
        /// of the procedure. Any exception is swallowed and reported as false, so callers see no
        /// error detail.
        /// </summary>
        public bool ActualizarArchivos(HDocumentoBE oEntity)
        {
            // Starts false, so any exception before the assignment below leads to a false result.
            bool OK = false;
            DbConnection cnn = null;
            try
            {
                String vcSQL = String.Empty;
                DbCommand cmd;
                // The connection is created and opened inside the try, so a failure to open is
                // also reported as false, and the finally block still disposes it.
                cnn = db.CreateConnection();
                cnn.Open();
                // Parameters are positional names @1..@3, bound in the order below. The ID in @3
                // selects the row.
                vcSQL = "update dbo.HDocumento WITH (NOLOCK) set ArchivoZIP = @1, vcFirmaDigital = @2 where IDDocumento=@3 ";
                // A text command rather than a stored procedure. The values still travel as bound
                // parameters, not as part of the SQL string.
                cmd = db.GetSqlStringCommand(vcSQL);
                // ADO.NET measures CommandTimeout in seconds, so this value puts no practical time
                // limit on the update.
                cmd.CommandTimeout = 100000000;
                // ArchivoZIP is bound as Binary for the zipped archive column. The signature in @2
                // is a string.
                db.AddInParameter(cmd, "@1", DbType.Binary, oEntity.ArchivoZIP);
                db.AddInParameter(cmd, "@2", DbType.String, oEntity.vcFirmaDigital);
                db.AddInParameter(cmd, "@3", DbType.Int32, oEntity.IDDocumento);
                db.ExecuteNonQuery(cmd);
               // True means the statement ran without error. The affected row count is not
               // checked, so an unmatched IDDocumento still returns true.
               OK = true;
            }
            catch (Exception)
            {
                OK = false;
            }
            finally
            {
                // Runs on success and on failure alike. The null check covers the case where
                // CreateConnection itself threw.
                if (cnn != null) cnn.Dispose();
            }
            // False only when an exception was caught. It does not signal that no row matched.
            return OK;
        }
    }
}
