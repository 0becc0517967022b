using System;
using System.Collections.Generic;
using System.Configuration;
using System.Data;
using System.Data.Common;
using System.Data.SqlClient;
using System.IO;
using System.Linq;
using MilaLia.Core.Shared;
using Microsoft.VisualBasic.CompilerServices;
using Mono.Data.Sqlite;
using SqlServerStandIn;

namespace MilaLia.Core
{
    /// <summary>
    /// Runs SQL on the suite's databases. Each BdItem has a connection string, set with
    /// SetConnectionString or taken from the config file's connection string of the same name.
    /// SQL Server is reached through System.Data.SqlClient; BdItem.SQLite is a SQLite file; a
    /// connection string of the form "Data Source=standin:&lt;directory&gt;;Initial Catalog=&lt;db&gt;"
    /// goes to the SQL Server stand-in (stubs/SqlServer). VB code reaches Q, Parameter, EmptyParam
    /// and CanConnectTo unqualified through SQLModule.
    /// </summary>
    public static class SQL
    {
        private static readonly Dictionary<BdItem, string> ConnectionStrings = new Dictionary<BdItem, string>();

        /// <summary>No parameters.</summary>
        public static SqlParameter[] EmptyParam
        {
            get { return new SqlParameter[0]; }
        }

        public static SqlParameter Parameter(string name, object value)
        {
            return new SqlParameter(name, value ?? DBNull.Value);
        }

        public static SqlParameter Parameter<T>(string name, T value)
        {
            return Parameter(name, (object)value);
        }

        public static void SetConnectionString(BdItem bd, string connectionString)
        {
            lock (ConnectionStrings) ConnectionStrings[bd] = connectionString;
        }

        /// <summary>The connection string set for the database, else the config file's, else null.</summary>
        public static string GetConnectionString(BdItem bd)
        {
            lock (ConnectionStrings)
            {
                string cs;
                if (ConnectionStrings.TryGetValue(bd, out cs)) return cs;
            }
            var setting = ConfigurationManager.ConnectionStrings[bd.ToString()];
            return setting == null ? null : setting.ConnectionString;
        }

        /// <summary>The database's name (its catalog), as used in three-part names db.dbo.Table.</summary>
        public static string GetBdName(BdItem bd)
        {
            var cs = GetConnectionString(bd);
            if (string.IsNullOrEmpty(cs)) throw new InvalidOperationException("No connection string for " + bd);
            var b = new DbConnectionStringBuilder { ConnectionString = cs };
            object name;
            if (b.TryGetValue("Initial Catalog", out name) || b.TryGetValue("Database", out name)) return Convert.ToString(name);
            if (b.TryGetValue("Data Source", out name)) return Path.GetFileNameWithoutExtension(Convert.ToString(name));
            return bd.ToString();
        }

        /// <summary>True when a connection to the database opens.</summary>
        public static bool CanConnectTo(BdItem bd)
        {
            try
            {
                using (var c = Connection(bd))
                {
                    c.Open();
                    return true;
                }
            }
            catch (Exception)
            {
                return false;
            }
        }

        /// <summary>A new, closed connection to the database.</summary>
        public static DbConnection Connection(BdItem bd)
        {
            var cs = GetConnectionString(bd);
            if (string.IsNullOrEmpty(cs)) throw new InvalidOperationException("No connection string for " + bd);
            if (StandIn.Handles(cs)) return StandIn.Open(cs);
            if (bd == BdItem.SQLite) return new SqliteConnection(cs);
            return new SqlConnection(cs);
        }

        public static DataTable Q(BdItem bd, string sql)
        {
            return Q(bd, sql, 0, EmptyParam);
        }

        public static DataTable Q(BdItem bd, string sql, SqlParameter[] parameters)
        {
            return Q(bd, sql, 0, parameters);
        }

        public static DataTable Q(BdItem bd, string sql, SqlParameter parameter, params SqlParameter[] parameters)
        {
            return Q(bd, sql, 0, new[] { parameter }.Concat(parameters ?? EmptyParam));
        }

        /// <summary>Runs a query and returns its first result set; timeout in seconds, 0 for the default.</summary>
        public static DataTable Q(BdItem bd, string sql, int timeout, IEnumerable<SqlParameter> parameters)
        {
            using (var c = Connection(bd))
            {
                c.Open();
                using (var cmd = Command(c, sql, timeout, parameters))
                using (var reader = cmd.ExecuteReader())
                {
                    return Fill(reader);
                }
            }
        }

        public static int X(BdItem bd, string sql)
        {
            return X(bd, sql, 0, EmptyParam);
        }

        public static int X(BdItem bd, string sql, SqlParameter[] parameters)
        {
            return X(bd, sql, 0, parameters);
        }

        public static int X(BdItem bd, string sql, SqlParameter parameter, params SqlParameter[] parameters)
        {
            return X(bd, sql, 0, new[] { parameter }.Concat(parameters ?? EmptyParam));
        }

        /// <summary>Runs a statement and returns the rows it touched; timeout in seconds, 0 for the default.</summary>
        public static int X(BdItem bd, string sql, int timeout, IEnumerable<SqlParameter> parameters)
        {
            using (var c = Connection(bd))
            {
                c.Open();
                using (var cmd = Command(c, sql, timeout, parameters))
                {
                    return cmd.ExecuteNonQuery();
                }
            }
        }

        private static DbCommand Command(DbConnection c, string sql, int timeout, IEnumerable<SqlParameter> parameters)
        {
            var cmd = c.CreateCommand();
            cmd.CommandText = sql;
            if (timeout > 0) cmd.CommandTimeout = timeout;
            foreach (var p in parameters ?? EmptyParam)
            {
                if (cmd is SqlCommand)
                {
                    cmd.Parameters.Add(p);
                    continue;
                }
                var copy = cmd.CreateParameter();
                copy.ParameterName = p.ParameterName;
                copy.Value = p.Value ?? DBNull.Value;
                cmd.Parameters.Add(copy);
            }
            return cmd;
        }

        /// <summary>
        /// Reads the rows into a table. A column whose values all have one type gets that type (a
        /// SQLite column may mix them); one that mixes whole and fractional numbers gets the
        /// fractional type, as SQL Server gives such a column one decimal type; one that mixes other
        /// types keeps the reader's type where every value converts to it, else holds objects.
        /// </summary>
        private static DataTable Fill(IDataReader reader)
        {
            var names = new string[reader.FieldCount];
            var declared = new Type[reader.FieldCount];
            for (var i = 0; i < reader.FieldCount; i++)
            {
                names[i] = reader.GetName(i);
                declared[i] = reader.GetFieldType(i) ?? typeof(object);
            }
            var rows = new List<object[]>();
            while (reader.Read())
            {
                var values = new object[reader.FieldCount];
                reader.GetValues(values);
                rows.Add(values);
            }
            var table = new DataTable();
            for (var i = 0; i < names.Length; i++)
            {
                var types = rows.Select(r => r[i]).Where(v => v != null && !(v is DBNull)).Select(v => v.GetType()).Distinct().ToList();
                var type = types.Count == 1 ? types[0] : declared[i];
                var fractional = new[] { typeof(decimal), typeof(double), typeof(float) }.FirstOrDefault(types.Contains);
                if (types.Count > 1 && fractional != null && types.All(t => t == typeof(decimal) || t.IsPrimitive && t != typeof(bool) && t != typeof(char)))
                    type = fractional;
                if (types.Count > 1 && !rows.All(r => Converts(r[i], type))) type = typeof(object);
                var unique = names[i];
                for (var n = 1; table.Columns.Contains(unique); n++) unique = names[i] + n;
                table.Columns.Add(unique, type);
            }
            foreach (var values in rows)
            {
                for (var i = 0; i < values.Length; i++)
                {
                    var type = table.Columns[i].DataType;
                    if (values[i] != null && !(values[i] is DBNull) && type != typeof(object) && values[i].GetType() != type)
                        values[i] = Convert.ChangeType(values[i], type);
                }
                table.Rows.Add(values);
            }
            return table;
        }

        private static bool Converts(object value, Type type)
        {
            if (value == null || value is DBNull || value.GetType() == type) return true;
            try
            {
                Convert.ChangeType(value, type);
                return true;
            }
            catch (Exception)
            {
                return false;
            }
        }
    }
}
