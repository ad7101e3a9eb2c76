/*
 * Runs the HCliente_Mnt stored procedure for client records and maps each returned row into a new
 * HClienteBE through EntityMapper. Every method binds the same seven parameters through
 * GetPropiedades, and @Tipo, taken from TipoConsulta, chooses the action. The insert/update method
 * sets "02" and the delete method "03", while fnGetHCliente passes whatever TipoConsulta the
 * caller set.
 */
using Microsoft.Practices.EnterpriseLibrary.Data;
using System;
using System.Collections.Generic;
using System.Data;
using System.Data.SqlClient;
using System.Data.Common;
using BRITELIX;


namespace SPMDL
{
    public class HClienteDL
    {
        /// <summary>
        /// Built from the default database configuration when the instance is created and shared by
        /// every call on that instance.
        /// </summary>
        private Database db = DatabaseFactory.CreateDatabase();

        /// <summary>
        /// Adds the seven input parameters from the entity's properties as they are and returns the
        /// same command, so it can go straight to ExecuteReader.
        /// </summary>
        public DbCommand GetPropiedades(DbCommand cmd, HClienteBE oEntity)
        {
            db.AddInParameter(cmd, "@IdCliente", DbType.Int32, oEntity.IdCliente);
            db.AddInParameter(cmd, "@cRuc", DbType.String, oEntity.cRuc);
            db.AddInParameter(cmd, "@vcRazonSocial", DbType.String, oEntity.vcRazonSocial);
            db.AddInParameter(cmd, "@vcLogin", DbType.String, oEntity.vcLogin);
            db.AddInParameter(cmd, "@vcPassword", DbType.String, oEntity.vcPassword);
            db.AddInParameter(cmd, "@cEstado", DbType.String, oEntity.cEstado);
            db.AddInParameter(cmd, "@Tipo", DbType.String, oEntity.TipoConsulta);
            return cmd;
        }

        /// <summary>
        /// TipoConsulta must already be set by the caller; a result set with no rows yields an
        /// empty list.
        /// </summary>
        public List<HClienteBE> fnGetHCliente(HClienteBE oEntity)
        {

            DbCommand cmd = db.GetStoredProcCommand("HCliente_Mnt");
            List<HClienteBE> lista = new List<HClienteBE>();
            try
            {
                using (IDataReader dr = db.ExecuteReader(GetPropiedades(cmd, oEntity)))
                {
                    while (dr.Read())
                    {
                        // A fresh entity per row keeps list items distinct; reusing one object
                        // would fill the list with the same instance, holding the last row's
                        // values.
                        oEntity = new HClienteBE();
                        lista.Add((HClienteBE)new EntityMapper(dr, oEntity).FillEntity());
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
        public List<HClienteBE> fnInsUpdHCliente(HClienteBE oEntity)
        {
            // Overwrites the caller's TipoConsulta before binding, so the passed-in object is
            // changed as well.
            oEntity.TipoConsulta = "02";
            DbCommand cmd = db.GetStoredProcCommand("HCliente_Mnt");
            List<HClienteBE> lista = new List<HClienteBE>();
            try
            {
                using (IDataReader dr = db.ExecuteReader(GetPropiedades(cmd, oEntity)))
                {
                    while (dr.Read())
                    {
                        oEntity = new HClienteBE();
                        lista.Add((HClienteBE)new EntityMapper(dr, oEntity).FillEntity());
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
        public List<HClienteBE> fnDelHCliente(HClienteBE oEntity)
        {
            // Same flow as the insert/update method; only the @Tipo value differs.
            oEntity.TipoConsulta = "03";
            DbCommand cmd = db.GetStoredProcCommand("HCliente_Mnt");
            List<HClienteBE> lista = new List<HClienteBE>();
            try
            {
                using (IDataReader dr = db.ExecuteReader(GetPropiedades(cmd, oEntity)))
                {
                    while (dr.Read())
                    {
                        oEntity = new HClienteBE();
                        lista.Add((HClienteBE)new EntityMapper(dr, oEntity).FillEntity());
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
    }
}
