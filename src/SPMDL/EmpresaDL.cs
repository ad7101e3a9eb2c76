/*
 * Reads and writes EmpresaBE company records through the Empresa_Mnt stored procedure.
 * GetPropiedades copies eighteen entity fields plus @Tipo onto a new command, covering identity,
 * credentials, key values, location, file paths, mail settings and a logo image. Each list method
 * reads the rows and maps each one into a new EmpresaBE with EntityMapper. fnGetEmpresa sends the
 * caller's TipoConsulta, and the other two force "02" or "03".
 */
using System;
using System.Collections.Generic;
using System.Data;
using System.Data.Common;
using Microsoft.Practices.EnterpriseLibrary.Data;
using BRITELIX;

namespace SPMDL
{
    public class EmpresaDL
    {
        /// <summary>
        /// Built from the configured default database when an EmpresaDL is constructed and shared
        /// by its three list methods.
        /// </summary>
        private Database db = DatabaseFactory.CreateDatabase();

        /// <summary>
        /// Returns the command it was given after adding nineteen parameters. Every name must match
        /// an Empresa_Mnt parameter, and calling it again on the same command would duplicate them.
        /// </summary>
        public DbCommand GetPropiedades(DbCommand cmd, EmpresaBE oEntity)
        {
            db.AddInParameter(cmd, "@cRuc", DbType.String, oEntity.cRuc);
            db.AddInParameter(cmd, "@vcRazonSocial", DbType.String, oEntity.vcRazonSocial);
            db.AddInParameter(cmd, "@vcLogin", DbType.String, oEntity.vcLogin);
            db.AddInParameter(cmd, "@vcPassword", DbType.String, oEntity.vcPassword);
            // Key values are passed as plain string parameters; no encryption or signing happens
            // in this class.
            db.AddInParameter(cmd, "@vcLlaveEncripcion", DbType.String, oEntity.vcLlaveEncripcion);
            db.AddInParameter(cmd, "@vcLlaveFirmado", DbType.String, oEntity.vcLlaveFirmado);
            db.AddInParameter(cmd, "@cEstado", DbType.String, oEntity.cEstado);
            db.AddInParameter(cmd, "@cUbigeo", DbType.String, oEntity.cUbigeo);
            db.AddInParameter(cmd, "@vcDistrito", DbType.String, oEntity.vcDistrito);
            db.AddInParameter(cmd, "@vcProvincia", DbType.String, oEntity.vcProvincia);
            db.AddInParameter(cmd, "@vcDepartamento", DbType.String, oEntity.vcDepartamento);
            db.AddInParameter(cmd, "@vcRutaLogo", DbType.String, oEntity.vcRutaLogo);
            db.AddInParameter(cmd, "@vcRutaCertificado", DbType.String, oEntity.vcRutaCertificado);
            db.AddInParameter(cmd, "@vcNumeroResolucion", DbType.String, oEntity.vcNumeroResolucion);
            db.AddInParameter(cmd, "@vcCorreo", DbType.String, oEntity.vcCorreo);
            db.AddInParameter(cmd, "@vcClaveCorreo", DbType.String, oEntity.vcClaveCorreo);
            // The logo image is the only parameter bound as DbType.Binary, while the path fields
            // beside it stay strings.
            db.AddInParameter(cmd, "@vcImagenLogo", DbType.Binary, oEntity.vcImagenLogo);
            db.AddInParameter(cmd, "@cAdmin", DbType.String, oEntity.cAdmin);
            db.AddInParameter(cmd, "@Tipo", DbType.String, oEntity.TipoConsulta);
            return cmd;
        }

        public List<EmpresaBE> fnGetEmpresa(EmpresaBE oEntity)
        {
            DbCommand oCommand = db.GetStoredProcCommand("Empresa_Mnt");
            List<EmpresaBE> lstObj = new List<EmpresaBE>();

            try
            {
                using (IDataReader ObjReader = db.ExecuteReader(GetPropiedades(oCommand, oEntity)))
                {
                    while (ObjReader.Read())
                    {
                        // Mapping into a new EmpresaBE per row keeps the caller's query entity
                        // unchanged by the results.
                        oEntity = new EmpresaBE();
                        lstObj.Add(new EntityMapper(ObjReader, oEntity).FillEntity() as EmpresaBE);
                    }
                    ObjReader.Close();
                }
            }
            catch (Exception ex)
            {
                throw ex;
            }
            // No matching rows yields an empty list rather than null.
            return lstObj;
        }

        public List<EmpresaBE> fnInsUpdEmpresa(EmpresaBE oEntity)
        {
            // Sets "02" on the caller's entity itself, so the caller sees the changed TipoConsulta
            // after the call.
            oEntity.TipoConsulta = "02";
            DbCommand oCommand = db.GetStoredProcCommand("Empresa_Mnt");
            List<EmpresaBE> lstObj = new List<EmpresaBE>();

            try
            {
                using (IDataReader ObjReader = db.ExecuteReader(GetPropiedades(oCommand, oEntity)))
                {
                    while (ObjReader.Read())
                    {
                        oEntity = new EmpresaBE();
                        lstObj.Add(new EntityMapper(ObjReader, oEntity).FillEntity() as EmpresaBE);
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

        public List<EmpresaBE> fnDelEmpresa(EmpresaBE oEntity)
        {
            // Forces @Tipo to "03" on the caller's entity before the parameters are bound.
            oEntity.TipoConsulta = "03";
            DbCommand oCommand = db.GetStoredProcCommand("Empresa_Mnt");
            List<EmpresaBE> lstObj = new List<EmpresaBE>();

            try
            {
                using (IDataReader ObjReader = db.ExecuteReader(GetPropiedades(oCommand, oEntity)))
                {
                    while (ObjReader.Read())
                    {
                        oEntity = new EmpresaBE();
                        lstObj.Add(new EntityMapper(ObjReader, oEntity).FillEntity() as EmpresaBE);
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
