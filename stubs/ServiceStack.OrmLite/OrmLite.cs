// Stand-in for ServiceStack.OrmLite (not served here): a small working replacement with only the
// members the parts call. It maps a class to a table by its property names and does the real work
// with plain SQL and parameters through ADO.NET on the connection the factory opens.
using System;
using System.Collections.Generic;
using System.Data;
using System.Data.SqlClient;
using System.Linq;
using System.Linq.Expressions;
using System.Reflection;
using ServiceStack.DataAnnotations;
using SqlServerStandIn;

namespace ServiceStack.OrmLite
{
    /// <summary>Opens connections of one database kind.</summary>
    public interface IOrmLiteDialectProvider
    {
        IDbConnection CreateConnection(string connectionString);
    }

    public class SqlServerDialect
    {
        public static IOrmLiteDialectProvider Provider = new SqlServerOrmLiteDialectProvider();
    }

    public class SqlServerOrmLiteDialectProvider : IOrmLiteDialectProvider
    {
        /// <summary>The SQL Server stand-in's connection string form opens the stand-in (stubs/SqlServer).</summary>
        public virtual IDbConnection CreateConnection(string connectionString)
        {
            if (StandIn.Handles(connectionString)) return StandIn.Open(connectionString);
            return new SqlConnection(connectionString);
        }
    }

    public class OrmLiteConnectionFactory
    {
        public string ConnectionString { get; }
        public IOrmLiteDialectProvider DialectProvider { get; }

        public OrmLiteConnectionFactory(string connectionString, IOrmLiteDialectProvider dialectProvider)
        {
            ConnectionString = connectionString;
            DialectProvider = dialectProvider;
        }

        public IDbConnection OpenDbConnection()
        {
            var connection = DialectProvider.CreateConnection(ConnectionString);
            connection.Open();
            return connection;
        }
    }

    public static class OrmLiteExtensions
    {
        /// <summary>Creates the entity's table, its key handed out as MAX + 1 on insert, unless it is there.</summary>
        public static void CreateTableIfNotExists<T>(this IDbConnection db)
        {
            var table = Table.Of(typeof(T));
            try
            {
                // The table counts as present when any query on it succeeds, so any error, not
                // only a missing table, leads on to CREATE TABLE; OrmLite's SQL Server dialect
                // looks the name up in INFORMATION_SCHEMA instead.
                Run(db, "SELECT COUNT(*) FROM " + table.Name + " WHERE 1 = 0", null, c => c.ExecuteScalar());
                return;
            }
            catch (Exception) { }
            // The key column gets no IDENTITY even under [AutoIncrement], unlike OrmLite on SQL
            // Server; Save fills the value in itself.
            var columns = table.Columns.Select(p => p.Name + " " + SqlType(p.PropertyType)
                + (p == table.Key ? " NOT NULL PRIMARY KEY" : " NULL"));
            Run(db, "CREATE TABLE " + table.Name + " (" + string.Join(", ", columns) + ")", null, c => c.ExecuteNonQuery());
        }

        public static T FirstOrDefault<T>(this IDbConnection db, Expression<Func<T, bool>> predicate) where T : new()
        {
            var table = Table.Of(typeof(T));
            var args = new List<object>();
            var where = Where(predicate.Body, args);
            // Table and column names go into the SQL unquoted, where OrmLite's SQL Server dialect
            // quotes every table and column name.
            var names = string.Join(", ", table.Columns.Select(p => p.Name));
            return Run(db, "SELECT " + names + " FROM " + table.Name + " WHERE " + where, args, c =>
            {
                using (var reader = c.ExecuteReader())
                {
                    if (!reader.Read()) return default(T);
                    var row = new T();
                    for (int i = 0; i < table.Columns.Count; i++)
                        if (!reader.IsDBNull(i)) table.Columns[i].SetValue(row, ToType(reader.GetValue(i), table.Columns[i].PropertyType));
                    return row;
                }
            });
        }

        /// <summary>Inserts the row when its key still holds the default value, else updates it; true when inserted.</summary>
        public static bool Save<T>(this IDbConnection db, T obj)
        {
            var table = Table.Of(typeof(T));
            var others = table.Columns.Where(p => p != table.Key).ToList();
            var key = table.Key.GetValue(obj);
            var args = others.Select(p => p.GetValue(obj)).ToList();
            // A key equal to its type's default (0 for an int) means insert, with no lookup of the
            // row as OrmLite's Save does by id; any other key tries an UPDATE first and falls back
            // to INSERT when it changes no row.
            if (!Equals(key, Activator.CreateInstance(table.Key.PropertyType)))
            {
                var sets = others.Select((p, i) => p.Name + " = @p" + i);
                args.Add(key);
                var updated = Run(db, "UPDATE " + table.Name + " SET " + string.Join(", ", sets)
                    + " WHERE " + table.Key.Name + " = @p" + others.Count, args, c => c.ExecuteNonQuery());
                if (updated > 0) return false;
                args.RemoveAt(args.Count - 1);
            }
            if (table.AutoIncrement)
                key = ToType(Run(db, "SELECT COALESCE(MAX(" + table.Key.Name + "), 0) + 1 FROM " + table.Name, null,
                    c => c.ExecuteScalar()), table.Key.PropertyType);
            args.Add(key);
            var names = others.Select(p => p.Name).Concat(new[] { table.Key.Name });
            Run(db, "INSERT INTO " + table.Name + " (" + string.Join(", ", names) + ") VALUES ("
                + string.Join(", ", args.Select((a, i) => "@p" + i)) + ")", args, c => c.ExecuteNonQuery());
            table.Key.SetValue(obj, key);
            return true;
        }

        public static int Delete<T>(this IDbConnection db, Expression<Func<T, bool>> predicate)
        {
            var table = Table.Of(typeof(T));
            var args = new List<object>();
            var where = Where(predicate.Body, args);
            return Run(db, "DELETE FROM " + table.Name + " WHERE " + where, args, c => c.ExecuteNonQuery());
        }

        private static R Run<R>(IDbConnection db, string sql, IList<object> args, Func<IDbCommand, R> execute)
        {
            using (var command = db.CreateCommand())
            {
                command.CommandText = sql;
                for (int i = 0; args != null && i < args.Count; i++)
                {
                    var parameter = command.CreateParameter();
                    parameter.ParameterName = "@p" + i;
                    parameter.Value = args[i] ?? DBNull.Value;
                    command.Parameters.Add(parameter);
                }
                return execute(command);
            }
        }

        /// <summary>Turns a predicate of column == value comparisons, joined by &&, into SQL.</summary>
        private static string Where(Expression e, List<object> args)
        {
            var b = e as BinaryExpression;
            if (b != null && b.NodeType == ExpressionType.AndAlso)
                return Where(b.Left, args) + " AND " + Where(b.Right, args);
            // Anything but == and && throws here, whereas OrmLite also turns !=, <, >, || and
            // calls such as Contains into SQL.
            if (b == null || b.NodeType != ExpressionType.Equal)
                throw new NotSupportedException("Predicate not supported: " + e);
            var column = Column(b.Left) ?? Column(b.Right);
            var value = Expression.Lambda(Convert(Column(b.Left) == null ? b.Left : b.Right)).Compile().DynamicInvoke();
            if (value == null) return column + " IS NULL";
            args.Add(value);
            return column + " = @p" + (args.Count - 1);
        }

        private static Expression Convert(Expression e)
        {
            return e.Type.IsValueType ? Expression.Convert(e, typeof(object)) : e;
        }

        private static string Column(Expression e)
        {
            if (e.NodeType == ExpressionType.Convert) e = ((UnaryExpression)e).Operand;
            var member = e as MemberExpression;
            return member != null && member.Expression is ParameterExpression ? member.Member.Name : null;
        }

        private static object ToType(object value, Type type)
        {
            type = Nullable.GetUnderlyingType(type) ?? type;
            return value is IConvertible && !type.IsInstanceOfType(value) ? System.Convert.ChangeType(value, type) : value;
        }

        private static string SqlType(Type type)
        {
            type = Nullable.GetUnderlyingType(type) ?? type;
            if (type == typeof(int)) return "INT";
            if (type == typeof(long)) return "BIGINT";
            if (type == typeof(bool)) return "BIT";
            if (type == typeof(DateTime)) return "DATETIME";
            return "VARCHAR(8000)";
        }

        /// <summary>The table an entity maps to: [Schema].ClassName, one column a public property.</summary>
        private class Table
        {
            public string Name;
            public List<PropertyInfo> Columns;
            public PropertyInfo Key;
            public bool AutoIncrement;

            public static Table Of(Type type)
            {
                var schema = type.GetCustomAttribute<SchemaAttribute>();
                var columns = type.GetProperties(BindingFlags.Public | BindingFlags.Instance).Where(p => p.CanRead && p.CanWrite).ToList();
                var key = columns.FirstOrDefault(p => p.IsDefined(typeof(PrimaryKeyAttribute)))
                    ?? columns.FirstOrDefault(p => p.Name == "Id") ?? columns[0];
                return new Table
                {
                    Name = (schema != null ? schema.Name + "." : "") + type.Name,
                    Columns = columns,
                    Key = key,
                    AutoIncrement = key.IsDefined(typeof(AutoIncrementAttribute))
                };
            }
        }
    }
}
