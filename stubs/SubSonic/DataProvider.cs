// Stand-in for SubSonic 2 (outside code, not served): a provider is a named connection string.
// Connections go to SQL Server through SqlClient, or to the SQL Server stand-in (stubs/SqlServer)
// when the connection string names it.
using System;
using System.Collections.Generic;
using System.Data;
using System.Configuration;
using System.Data.Common;
using System.Data.SqlClient;

namespace SubSonic
{
    public class DataProvider
    {
        public DataProvider(string name) { Name = name; }

        public string Name { get; private set; }

        private string defaultConnectionString;

        /// <summary>The string set with SetDefaultConnectionString, else the config file's connection string named as the provider.</summary>
        public string DefaultConnectionString
        {
            get
            {
                if (!string.IsNullOrEmpty(defaultConnectionString)) return defaultConnectionString;
                var setting = ConfigurationManager.ConnectionStrings[Name];
                return setting == null ? null : setting.ConnectionString;
            }
        }

        public void SetDefaultConnectionString(string defaultConnectionString)
        {
            this.defaultConnectionString = defaultConnectionString;
        }

        public DbConnection CreateConnection()
        {
            if (string.IsNullOrEmpty(DefaultConnectionString))
                throw new InvalidOperationException("No connection string for provider " + Name);
            var cn = DataService.CreateConnection(DefaultConnectionString);
            cn.Open();
            return cn;
        }

        public DataSet ExecuteDataSet(string sql, IList<KeyValuePair<string, object>> parameters)
        {
            using (var cn = CreateConnection())
            using (var cmd = Command(cn, sql, parameters))
            {
                var ds = new DataSet();
                using (var reader = cmd.ExecuteReader())
                {
                    var table = new DataTable();
                    table.Load(reader);
                    ds.Tables.Add(table);
                }
                return ds;
            }
        }

        /// <summary>The statement that reads the key the last INSERT on this connection generated.</summary>
        public string IdentityQuery()
        {
            return SqlServerStandIn.StandIn.Handles(DefaultConnectionString) ? "SELECT last_insert_rowid()" : "SELECT SCOPE_IDENTITY()";
        }

        public object ExecuteScalar(string sql, IList<KeyValuePair<string, object>> parameters)
        {
            using (var cn = CreateConnection())
            using (var cmd = Command(cn, sql, parameters))
                return cmd.ExecuteScalar();
        }

        public int ExecuteQuery(string sql, IList<KeyValuePair<string, object>> parameters)
        {
            using (var cn = CreateConnection())
            using (var cmd = Command(cn, sql, parameters))
                return cmd.ExecuteNonQuery();
        }

        private static DbCommand Command(DbConnection cn, string sql, IList<KeyValuePair<string, object>> parameters)
        {
            var cmd = cn.CreateCommand();
            cmd.CommandText = sql;
            if (parameters != null)
                foreach (var p in parameters)
                {
                    var dp = cmd.CreateParameter();
                    dp.ParameterName = p.Key;
                    dp.Value = p.Value ?? DBNull.Value;
                    cmd.Parameters.Add(dp);
                }
            return cmd;
        }
    }

    /// <summary>SubSonic 2 names its SQL Server provider class SqlDataProvider.</summary>
    public class SqlDataProvider : DataProvider
    {
        public SqlDataProvider(string name) : base(name) { }
    }

    public static class DataService
    {
        private static readonly Dictionary<string, DataProvider> providers = new Dictionary<string, DataProvider>(StringComparer.OrdinalIgnoreCase);

        /// <summary>Creates the (closed) connection for a connection string.</summary>
        public static DbConnection CreateConnection(string connectionString)
        {
            if (SqlServerStandIn.StandIn.Handles(connectionString)) return SqlServerStandIn.StandIn.Open(connectionString);
            return new SqlConnection(connectionString);
        }

        public static DataProvider GetInstance(string providerName)
        {
            lock (providers)
            {
                DataProvider p;
                if (!providers.TryGetValue(providerName, out p))
                    providers[providerName] = p = new SqlDataProvider(providerName);
                return p;
            }
        }
    }
}
