// Stand-in for SQL Server (see StandIn.cs): a command whose text is rewritten for SQLite when it runs.
using System;
using System.Data;
using System.Data.Common;
using Mono.Data.Sqlite;

namespace SqlServerStandIn
{
    /// <summary>
    /// Keeps the text as written and, on each execute, points an inner SQLite command at the
    /// connection's inner connection, rewrites the text through the connection's Prepare, adds @ to
    /// bare parameter names and turns null values into DBNull. A failing statement that began with
    /// the output savepoint is rolled back to it, then rethrown.
    /// </summary>
    public class StandInCommand : DbCommand
    {
        private StandInConnection _connection;
        private readonly SqliteCommand _inner = new SqliteCommand();

        public StandInCommand(StandInConnection connection)
        {
            _connection = connection;
        }

        public override string CommandText { get; set; }
        public override int CommandTimeout { get { return _inner.CommandTimeout; } set { _inner.CommandTimeout = value; } }
        public override CommandType CommandType { get { return _inner.CommandType; } set { _inner.CommandType = value; } }
        public override bool DesignTimeVisible { get; set; }
        public override UpdateRowSource UpdatedRowSource { get { return _inner.UpdatedRowSource; } set { _inner.UpdatedRowSource = value; } }
        protected override DbConnection DbConnection { get { return _connection; } set { _connection = (StandInConnection)value; } }
        protected override DbParameterCollection DbParameterCollection { get { return _inner.Parameters; } }
        protected override DbTransaction DbTransaction { get { return _inner.Transaction; } set { _inner.Transaction = (SqliteTransaction)value; } }

        public override void Cancel() { _inner.Cancel(); }
        public override void Prepare() { }
        protected override DbParameter CreateDbParameter() { return new SqliteParameter(); }

        private SqliteCommand Ready()
        {
            _inner.Connection = _connection.Inner;
            _inner.CommandText = _connection.Prepare(CommandText);
            foreach (SqliteParameter p in _inner.Parameters)
            {
                if (!string.IsNullOrEmpty(p.ParameterName) && "@:$".IndexOf(p.ParameterName[0]) < 0)
                    p.ParameterName = "@" + p.ParameterName;
                if (p.Value == null) p.Value = DBNull.Value;
            }
            return _inner;
        }

        public override int ExecuteNonQuery() { return Run(c => c.ExecuteNonQuery()); }
        public override object ExecuteScalar() { return Run(c => c.ExecuteScalar()); }
        protected override DbDataReader ExecuteDbDataReader(CommandBehavior behavior) { return Run(c => c.ExecuteReader(behavior)); }

        /// <summary>Runs the statement; statements rewritten inside a savepoint are undone together when one fails.</summary>
        private T Run<T>(Func<SqliteCommand, T> run)
        {
            var cmd = Ready();
            try
            {
                return run(cmd);
            }
            catch when (cmd.CommandText.StartsWith(StandIn.OutputSavepoint, StringComparison.Ordinal))
            {
                using (var undo = _connection.Inner.CreateCommand())
                {
                    undo.CommandText = "rollback to standin_output; release standin_output";
                    undo.ExecuteNonQuery();
                }
                throw;
            }
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing) _inner.Dispose();
            base.Dispose(disposing);
        }
    }
}
