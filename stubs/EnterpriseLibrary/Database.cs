// Stand-in for Enterprise Library Data (not served): Database, Sql.SqlDatabase and DatabaseFactory,
// only the members that 004_SPMDL and 006 call, handing every call on to System.Data.SqlClient.
using System;
using System.Configuration;
using System.Data;
using System.Data.Common;
using System.Data.SqlClient;

namespace Microsoft.Practices.EnterpriseLibrary.Data
{
    public abstract class Database
    {
        protected Database(string connectionString) { ConnectionString = connectionString; }

        public string ConnectionString { get; }

        public DbConnection CreateConnection() => new SqlConnection(ConnectionString);

        public DbCommand GetStoredProcCommand(string storedProcedureName) =>
            new SqlCommand(storedProcedureName) { CommandType = CommandType.StoredProcedure };

        public DbCommand GetSqlStringCommand(string query) =>
            new SqlCommand(query) { CommandType = CommandType.Text };

        public void AddInParameter(DbCommand command, string name, DbType dbType, object value)
        {
            DbParameter parameter = command.CreateParameter();
            parameter.ParameterName = name;
            parameter.DbType = dbType;
            parameter.Direction = ParameterDirection.Input;
            parameter.Value = value ?? DBNull.Value;
            command.Parameters.Add(parameter);
        }

        /// <summary>The reader owns its connection: closing it closes the connection.</summary>
        public IDataReader ExecuteReader(DbCommand command)
        {
            DbConnection connection = CreateConnection();
            command.Connection = connection;
            connection.Open();
            try { return command.ExecuteReader(CommandBehavior.CloseConnection); }
            catch { connection.Dispose(); throw; }
        }

        public int ExecuteNonQuery(DbCommand command)
        {
            using (DbConnection connection = CreateConnection())
            {
                command.Connection = connection;
                connection.Open();
                return command.ExecuteNonQuery();
            }
        }

        public DataSet ExecuteDataSet(DbCommand command)
        {
            using (DbConnection connection = CreateConnection())
            {
                command.Connection = connection;
                var dataSet = new DataSet();
                using (var adapter = new SqlDataAdapter((SqlCommand)command)) adapter.Fill(dataSet);
                return dataSet;
            }
        }
    }

    public static class DatabaseFactory
    {
        /// <summary>The default database: the first connection string of the program's own
        /// configuration file (those that machine.config defines, LocalSqlServer and
        /// Mono's LocalSqliteServer, are skipped).</summary>
        public static Database CreateDatabase()
        {
            // Unlike Enterprise Library, which takes the database named by the defaultDatabase
            // attribute of its dataConfiguration section, this stub reads no such section and uses
            // the first other non-empty connection string it meets.
            foreach (ConnectionStringSettings settings in ConfigurationManager.ConnectionStrings)
                if (settings.Name != "LocalSqlServer" && settings.Name != "LocalSqliteServer" && !string.IsNullOrEmpty(settings.ConnectionString))
                    return new Sql.SqlDatabase(settings.ConnectionString);
            throw new ConfigurationErrorsException("No connection string is configured for the default database.");
        }
    }
}

namespace Microsoft.Practices.EnterpriseLibrary.Data.Sql
{
    public class SqlDatabase : Database
    {
        public SqlDatabase(string connectionString) : base(connectionString) { }
    }
}
