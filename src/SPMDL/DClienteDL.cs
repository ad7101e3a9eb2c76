/*
 * Reads and writes DClienteBE records through the DCliente_Mnt stored procedure. GetPropiedades
 * binds the entity's six fields onto a new command, and each list method executes it with a reader
 * and turns every row into a fresh DClienteBE filled by EntityMapper. The @Tipo code decides which
 * action runs: fnGetDCliente passes the caller's value, and the other two fix it at "02" or "03".
 */
using System;
using System.Collections.Generic;
using System.Data;
using System.Data.Common;
using Microsoft.Practices.EnterpriseLibrary.Data;
using BRITELIX;

namespace SPMDL
{
    public class DClienteDL
    {
        /// <summary>
        /// Each DClienteDL owns one Database object built from configuration, and every method on
        /// that instance uses it.
        /// </summary>
        private Database db = DatabaseFactory.CreateDatabase();

        /// <summary>
        /// Binds fields by name, so each string must match a parameter of DCliente_Mnt. It mutates
        /// the command it receives and returns that same command.
        /// </summary>
        public DbCommand GetPropiedades(DbCommand cmd, DClienteBE oEntity)
        {
            db.AddInParameter(cmd, "@IdDetalle", DbType.Int32, oEntity.IdDetalle);
            db.AddInParameter(cmd, "@IdCliente", DbType.Int32, oEntity.IdCliente);
            db.AddInParameter(cmd, "@vcNombreContacto", DbType.String, oEntity.vcNombreContacto);
            db.AddInParameter(cmd, "@vcEmailContacto", DbType.String, oEntity.vcEmailContacto);
            db.AddInParameter(cmd, "@cEstado", DbType.String, oEntity.cEstado);
            // fnGetDCliente leaves TipoConsulta as the caller set it, so an unset value reaches
            // the procedure unchanged.
            db.AddInParameter(cmd, "@Tipo", DbType.String, oEntity.TipoConsulta);
            return cmd;
        }

        public List<DClienteBE> fnGetDCliente(DClienteBE oEntity)
        {
            DbCommand oCommand = db.GetStoredProcCommand("DCliente_Mnt");
            List<DClienteBE> lstObj = new List<DClienteBE>();

            try
            {
                // The using block closes and releases the reader even when mapping throws. The
                // explicit Close inside it only runs on the normal path.
                using (IDataReader ObjReader = db.ExecuteReader(GetPropiedades(oCommand, oEntity)))
                {
                    while (ObjReader.Read())
                    {
                        oEntity = new DClienteBE();
                        lstObj.Add(new EntityMapper(ObjReader, oEntity).FillEntity() as DClienteBE);
                    }
                    ObjReader.Close();
                }
            }
            catch (Exception ex)
            {
                // Failures from the database or from mapping reach the caller, and no partial list
                // is returned.
                throw ex;
            }
            return lstObj;
        }

        public List<DClienteBE> fnInsUpdDCliente(DClienteBE oEntity)
        {
            // The caller's entity keeps TipoConsulta set to "02" after this returns.
            oEntity.TipoConsulta = "02";
            DbCommand oCommand = db.GetStoredProcCommand("DCliente_Mnt");
            List<DClienteBE> lstObj = new List<DClienteBE>();

            try
            {
                using (IDataReader ObjReader = db.ExecuteReader(GetPropiedades(oCommand, oEntity)))
                {
                    while (ObjReader.Read())
                    {
                        oEntity = new DClienteBE();
                        lstObj.Add(new EntityMapper(ObjReader, oEntity).FillEntity() as DClienteBE);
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

        public List<DClienteBE> fnDelDCliente(DClienteBE oEntity)
        {
            oEntity.TipoConsulta = "03";
            DbCommand oCommand = db.GetStoredProcCommand("DCliente_Mnt");
            List<DClienteBE> lstObj = new List<DClienteBE>();

            try
            {
                using (IDataReader ObjReader = db.ExecuteReader(GetPropiedades(oCommand, oEntity)))
                {
                    while (ObjReader.Read())
                    {
                        oEntity = new DClienteBE();
                        lstObj.Add(new EntityMapper(ObjReader, oEntity).FillEntity() as DClienteBE);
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
