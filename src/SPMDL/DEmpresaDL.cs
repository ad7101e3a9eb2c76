/*
 * Reads and writes DEmpresaBE records (login, RUC, password, profile and status) through the
 * DEmpresa_Mnt stored procedure. GetPropiedades binds those fields plus @Tipo onto a new command,
 * and each list method reads the rows and maps every one into a new DEmpresaBE with EntityMapper.
 * fnGetDEmpresa keeps the caller's TipoConsulta, while the other two set it to "02" or "03".
 */
using System;
using System.Collections.Generic;
using System.Data;
using System.Data.Common;
using Microsoft.Practices.EnterpriseLibrary.Data;
using BRITELIX;

namespace SPMDL
{
    public class DEmpresaDL
    {
        /// <summary>
        /// A per-instance Database from configuration, used by every method here.
        /// </summary>
        private Database db = DatabaseFactory.CreateDatabase();

        /// <summary>
        /// Adds six parameters and returns the same command. Calling it twice on one command would
        /// add every name a second time.
        /// </summary>
        public DbCommand GetPropiedades(DbCommand cmd, DEmpresaBE oEntity)
        {
            db.AddInParameter(cmd, "@vcLogin", DbType.String, oEntity.vcLogin);
            db.AddInParameter(cmd, "@cRuc", DbType.String, oEntity.cRuc);
            // The password is bound exactly as the entity holds it; no hashing or comparison is
            // done in this class.
            db.AddInParameter(cmd, "@vcPassword", DbType.String, oEntity.vcPassword);
            db.AddInParameter(cmd, "@cPerfil", DbType.String, oEntity.cPerfil);
            db.AddInParameter(cmd, "@cEstado", DbType.String, oEntity.cEstado);
            db.AddInParameter(cmd, "@Tipo", DbType.String, oEntity.TipoConsulta);
            return cmd;
        }

        public List<DEmpresaBE> fnGetDEmpresa(DEmpresaBE oEntity)
        {
            DbCommand oCommand = db.GetStoredProcCommand("DEmpresa_Mnt");
            List<DEmpresaBE> lstObj = new List<DEmpresaBE>();

            try
            {
                using (IDataReader ObjReader = db.ExecuteReader(GetPropiedades(oCommand, oEntity)))
                {
                    while (ObjReader.Read())
                    {
                        // A fresh entity is created for each row, so the caller's argument is
                        // never refilled with result data.
                        oEntity = new DEmpresaBE();
                        lstObj.Add(new EntityMapper(ObjReader, oEntity).FillEntity() as DEmpresaBE);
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

        public List<DEmpresaBE> fnInsUpdDEmpresa(DEmpresaBE oEntity)
        {
            // This mutates the caller's entity, and TipoConsulta stays "02" after the method
            // returns.
            oEntity.TipoConsulta = "02";
            DbCommand oCommand = db.GetStoredProcCommand("DEmpresa_Mnt");
            List<DEmpresaBE> lstObj = new List<DEmpresaBE>();

            try
            {
                using (IDataReader ObjReader = db.ExecuteReader(GetPropiedades(oCommand, oEntity)))
                {
                    while (ObjReader.Read())
                    {
                        oEntity = new DEmpresaBE();
                        lstObj.Add(new EntityMapper(ObjReader, oEntity).FillEntity() as DEmpresaBE);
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

        public List<DEmpresaBE> fnDelDEmpresa(DEmpresaBE oEntity)
        {
            oEntity.TipoConsulta = "03";
            DbCommand oCommand = db.GetStoredProcCommand("DEmpresa_Mnt");
            List<DEmpresaBE> lstObj = new List<DEmpresaBE>();

            try
            {
                using (IDataReader ObjReader = db.ExecuteReader(GetPropiedades(oCommand, oEntity)))
                {
                    while (ObjReader.Read())
                    {
                        oEntity = new DEmpresaBE();
                        lstObj.Add(new EntityMapper(ObjReader, oEntity).FillEntity() as DEmpresaBE);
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
