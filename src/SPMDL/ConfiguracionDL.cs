/*
 * Reads and writes ConfiguracionBE records through the single stored procedure Configuracion_Mnt.
 * Each list method creates a new command, has GetPropiedades bind the entity's fields, reads the
 * result rows and maps each row into a new ConfiguracionBE with EntityMapper. The three methods
 * differ only in @Tipo: fnGetConfiguracion sends the caller's TipoConsulta, and the other two
 * force "02" or "03".
 */
using System;
using System.Collections.Generic;
using System.Data;
using System.Data.Common;
using Microsoft.Practices.EnterpriseLibrary.Data;
using BRITELIX;

namespace SPMDL
{
    public class ConfiguracionDL
    {
        /// <summary>
        /// Created once per ConfiguracionDL instance from the configured default database and
        /// shared by all its methods.
        /// </summary>
        private Database db = DatabaseFactory.CreateDatabase();

        /// <summary>
        /// Appends six input parameters to cmd and returns the same command, so the call can sit
        /// inside ExecuteReader. Nothing checks for names already present, so bind each new command
        /// only once.
        /// </summary>
        public DbCommand GetPropiedades(DbCommand cmd, ConfiguracionBE oEntity)
        {
            db.AddInParameter(cmd, "@IdTabla", DbType.Int32, oEntity.IdTabla);
            db.AddInParameter(cmd, "@IdItem", DbType.Int32, oEntity.IdItem);
            db.AddInParameter(cmd, "@vcValor", DbType.String, oEntity.vcValor);
            db.AddInParameter(cmd, "@vcAbreviatura", DbType.String, oEntity.vcAbreviatura);
            db.AddInParameter(cmd, "@bEstado", DbType.Object, oEntity.bEstado);
            db.AddInParameter(cmd, "@Tipo", DbType.String, oEntity.TipoConsulta);
            return cmd;
        }

        public List<ConfiguracionBE> fnGetConfiguracion(ConfiguracionBE oEntity)
        {
            DbCommand oCommand = db.GetStoredProcCommand("Configuracion_Mnt");
            List<ConfiguracionBE> lstObj = new List<ConfiguracionBE>();

            try
            {
                using (IDataReader ObjReader = db.ExecuteReader(GetPropiedades(oCommand, oEntity)))
                {
                    while (ObjReader.Read())
                    {
                        // A new ConfiguracionBE per row means no row is mapped into the caller's
                        // entity or into an earlier row's object.
                        oEntity = new ConfiguracionBE();
                        // The as cast gives null rather than an exception when FillEntity returns
                        // another type, which would leave a null list element.
                        lstObj.Add(new EntityMapper(ObjReader, oEntity).FillEntity() as ConfiguracionBE);
                    }
                    ObjReader.Close();
                }
            }
            catch (Exception ex)
            {
                throw ex;
            }
            // When the procedure returns no rows the list is empty, never null.
            return lstObj;
        }

        public List<ConfiguracionBE> fnInsUpdConfiguracion(ConfiguracionBE oEntity)
        {
            oEntity.TipoConsulta = "02";
            DbCommand oCommand = db.GetStoredProcCommand("Configuracion_Mnt");
            List<ConfiguracionBE> lstObj = new List<ConfiguracionBE>();

            try
            {
                using (IDataReader ObjReader = db.ExecuteReader(GetPropiedades(oCommand, oEntity)))
                {
                    while (ObjReader.Read())
                    {
                        oEntity = new ConfiguracionBE();
                        lstObj.Add(new EntityMapper(ObjReader, oEntity).FillEntity() as ConfiguracionBE);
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

        public List<ConfiguracionBE> fnDelConfiguracion(ConfiguracionBE oEntity)
        {
            // Writes "03" into the caller's own entity before binding, so the caller sees
            // TipoConsulta changed after the call.
            oEntity.TipoConsulta = "03";
            DbCommand oCommand = db.GetStoredProcCommand("Configuracion_Mnt");
            List<ConfiguracionBE> lstObj = new List<ConfiguracionBE>();

            try
            {
                using (IDataReader ObjReader = db.ExecuteReader(GetPropiedades(oCommand, oEntity)))
                {
                    while (ObjReader.Read())
                    {
                        oEntity = new ConfiguracionBE();
                        lstObj.Add(new EntityMapper(ObjReader, oEntity).FillEntity() as ConfiguracionBE);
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
