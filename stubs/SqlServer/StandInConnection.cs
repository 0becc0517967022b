// Stand-in for SQL Server (see StandIn.cs): a connection to one database file that attaches the
// other databases of the same directory when a statement names them (db.dbo.Table).
using System;
using System.Collections.Generic;
using System.Data;
using System.Data.Common;
using Mono.Data.Sqlite;

namespace SqlServerStandIn
{
    public class StandInConnection : DbConnection
    {
        private readonly string _directory;
        private readonly string _catalog;
        private readonly HashSet<string> _attached = new HashSet<string>(StringComparer.OrdinalIgnoreCase);
        internal readonly SqliteConnection Inner;

        static StandInConnection()
        {
            SqliteFunction.RegisterFunction(typeof(DateDiffFunction));
            SqliteFunction.RegisterFunction(typeof(ConvertFunction));
            SqliteFunction.RegisterFunction(typeof(SortableDateFunction));
        }

        public StandInConnection(string directory, string catalog, string connectionString)
        {
            _directory = directory;
            _catalog = catalog;
            ConnectionString = connectionString;
            Inner = new SqliteConnection("Data Source=" + StandIn.FileOf(directory, catalog));
        }

        public override string ConnectionString { get; set; }
        public override string Database { get { return _catalog; } }
        public override string DataSource { get { return StandIn.Prefix + _directory; } }
        /// <summary>
        /// Reports the SQLite library's version, unlike SqlConnection, whose ServerVersion is the
        /// version string of the SQL Server it is connected to.
        /// </summary>
        public override string ServerVersion { get { return Inner.ServerVersion; } }
        public override ConnectionState State { get { return Inner.State; } }

        public override void Open()
        {
            Inner.Open();
            _attached.Clear();
        }

        public override void Close() { Inner.Close(); }
        /// <summary>
        /// Always throws in this stub, unlike SqlConnection, which switches the open connection to
        /// the named database.
        /// </summary>
        public override void ChangeDatabase(string databaseName) { throw new NotSupportedException(); }
        protected override DbTransaction BeginDbTransaction(IsolationLevel isolationLevel) { return Inner.BeginTransaction(isolationLevel); }
        protected override DbCommand CreateDbCommand() { return new StandInCommand(this); }

        protected override void Dispose(bool disposing)
        {
            if (disposing) Inner.Dispose();
            base.Dispose(disposing);
        }

        /// <summary>The statement as SQLite runs it, with the databases it names attached.</summary>
        internal string Prepare(string sql)
        {
            var conditional = StandIn.IfTableExists(sql);
            if (conditional != null)
            {
                using (var cmd = Inner.CreateCommand())
                {
                    cmd.CommandText = "select count(*) from sqlite_master where type = 'table' and name = @name collate nocase";
                    cmd.Parameters.Add(new SqliteParameter("@name", conditional.Item1));
                    var exists = Convert.ToInt64(cmd.ExecuteScalar()) > 0;
                    sql = exists == conditional.Item3 ? conditional.Item2 : "select 0 where 0";
                }
            }
            var names = new HashSet<string>(StringComparer.OrdinalIgnoreCase);
            var text = StandIn.Rewrite(sql, _catalog, names, table =>
            {
                Attach(names);
                return ColumnsOf(table);
            });
            Attach(names);
            return text;
        }

        private void Attach(IEnumerable<string> names)
        {
            foreach (var name in names)
            {
                if (_attached.Contains(name)) continue;
                using (var cmd = Inner.CreateCommand())
                {
                    cmd.CommandText = "ATTACH DATABASE @file AS [" + name.Replace("]", "") + "]";
                    cmd.Parameters.Add(new SqliteParameter("@file", StandIn.FileOf(_directory, name)));
                    cmd.ExecuteNonQuery();
                }
                _attached.Add(name);
            }
        }

        /// <summary>
        /// The columns table ([db.]T) declares in their order, with their declared types (an INTEGER
        /// PRIMARY KEY, SQLite's identity column, as "integer primary key"); null when no table has that name.
        /// </summary>
        private IDictionary<string, string> ColumnsOf(string table)
        {
            var dot = table.LastIndexOf('.');
            using (var cmd = Inner.CreateCommand())
            {
                cmd.CommandText = "select name, case when pk = 1 and type like 'integer' then 'integer primary key' else type end from pragma_table_info(@table" + (dot < 0 ? ")" : ", @schema)");
                cmd.Parameters.Add(new SqliteParameter("@table", table.Substring(dot + 1).Trim('[', ']')));
                if (dot >= 0) cmd.Parameters.Add(new SqliteParameter("@schema", table.Substring(0, dot).Trim('[', ']')));
                var columns = new Dictionary<string, string>(StringComparer.OrdinalIgnoreCase);
                using (var r = cmd.ExecuteReader())
                    while (r.Read()) columns[r.GetString(0)] = r.IsDBNull(1) ? "" : r.GetString(1);
                return columns.Count == 0 ? null : columns;
            }
        }
    }
}
