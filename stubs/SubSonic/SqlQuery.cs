// Stand-in for SubSonic 2 (outside code, not served): the fluent query builder. It writes plain
// SQL (unqualified table names, @p0.. parameters) and runs it on the table's provider connection.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Data;
using System.Linq;
using System.Text;

namespace SubSonic
{
    public interface IActiveList
    {
        void LoadFromTable(DataTable table);
    }

    public class SqlQuery
    {
        private class Constraint
        {
            public string Conjunction;
            public string Column;
            public Comparison Comparison;
            public object Value;
        }

        private class Join
        {
            public string Kind;
            public TableSchema.TableColumn From;
            public TableSchema.TableColumn To;
        }

        private readonly List<string> selectColumns = new List<string>();
        private readonly List<Constraint> constraints = new List<Constraint>();
        private readonly List<Join> joins = new List<Join>();
        private readonly List<string> orderBy = new List<string>();
        private DataProvider provider;
        private TableSchema.Table fromTable;
        private string fromName;
        private bool isDelete;

        public SqlQuery(DataProvider provider) { this.provider = provider; }

        protected void SetColumns(IEnumerable<string> columns) { selectColumns.AddRange(columns.Where(c => !string.IsNullOrEmpty(c))); }

        protected void SetDelete() { isDelete = true; }

        public SqlQuery From(TableSchema.Table table)
        {
            fromTable = table;
            fromName = table.Name;
            provider = table.Provider;
            return this;
        }

        public SqlQuery From(string tableName)
        {
            fromName = tableName;
            return this;
        }

        public SqlQuery InnerJoin(TableSchema.TableColumn fromColumn, TableSchema.TableColumn toColumn)
        {
            joins.Add(new Join { Kind = "INNER JOIN", From = fromColumn, To = toColumn });
            return this;
        }

        public SqlQuery LeftOuterJoin(TableSchema.TableColumn fromColumn, TableSchema.TableColumn toColumn)
        {
            joins.Add(new Join { Kind = "LEFT OUTER JOIN", From = fromColumn, To = toColumn });
            return this;
        }

        public SqlQuery Where(string columnName) { return AddConstraint("WHERE", columnName); }

        public SqlQuery And(string columnName) { return AddConstraint("AND", columnName); }

        public SqlQuery Or(string columnName) { return AddConstraint("OR", columnName); }

        private SqlQuery AddConstraint(string conjunction, string columnName)
        {
            if (conjunction != "WHERE" && constraints.Count == 0) conjunction = "WHERE";
            constraints.Add(new Constraint { Conjunction = conjunction, Column = columnName, Comparison = Comparison.Equals });
            return this;
        }

        private SqlQuery Complete(Comparison comparison, object value)
        {
            if (constraints.Count == 0) throw new InvalidOperationException("Where/And must come before a comparison");
            var c = constraints[constraints.Count - 1];
            c.Comparison = comparison;
            c.Value = value;
            return this;
        }

        public SqlQuery IsEqualTo(object value) { return Complete(Comparison.Equals, value); }
        public SqlQuery IsNotEqualTo(object value) { return Complete(Comparison.NotEquals, value); }
        public SqlQuery IsGreaterThan(object value) { return Complete(Comparison.GreaterThan, value); }
        public SqlQuery IsLessThan(object value) { return Complete(Comparison.LessThan, value); }
        public SqlQuery Like(object value) { return Complete(Comparison.Like, value); }
        public SqlQuery In(IEnumerable values) { return Complete(Comparison.In, values); }
        public SqlQuery In(params object[] values) { return Complete(Comparison.In, (IEnumerable)values); }
        public SqlQuery NotIn(IEnumerable values) { return Complete(Comparison.NotIn, values); }

        public SqlQuery OrderAsc(params string[] columns)
        {
            orderBy.AddRange(columns.Select(c => c + " ASC"));
            return this;
        }

        public SqlQuery OrderDesc(params string[] columns)
        {
            orderBy.AddRange(columns.Select(c => c + " DESC"));
            return this;
        }

        private IEnumerable<TableSchema.Table> Tables()
        {
            if (fromTable != null) yield return fromTable;
            foreach (var j in joins) yield return j.From.Table;
        }

        private string Qualify(string column)
        {
            if (column.IndexOfAny(new[] { '.', '(', ' ' }) >= 0) return column;
            var t = Tables().FirstOrDefault(x => x.GetColumn(column) != null);
            return t == null || joins.Count == 0 ? column : t.Name + "." + column;
        }

        private string Build(List<KeyValuePair<string, object>> parameters)
        {
            if (fromName == null) throw new InvalidOperationException("From is missing");
            var sb = new StringBuilder();
            if (isDelete)
                sb.Append("DELETE FROM ").Append(fromName);
            else
            {
                var cols = selectColumns.Count > 0 ? string.Join(", ", selectColumns) : (joins.Count > 0 ? fromName + ".*" : "*");
                sb.Append("SELECT ").Append(cols).Append(" FROM ").Append(fromName);
                foreach (var j in joins)
                    sb.Append(' ').Append(j.Kind).Append(' ').Append(j.From.Table.Name)
                      .Append(" ON ").Append(j.From.QualifiedName).Append(" = ").Append(j.To.QualifiedName);
            }
            foreach (var c in constraints)
            {
                sb.Append(' ').Append(c.Conjunction).Append(' ').Append(Qualify(c.Column));
                if (c.Comparison == Comparison.In || c.Comparison == Comparison.NotIn)
                {
                    var names = new List<string>();
                    foreach (var v in (IEnumerable)c.Value ?? new object[0])
                        names.Add(AddParameter(parameters, v));
                    sb.Append(c.Comparison == Comparison.In ? " IN (" : " NOT IN (").Append(string.Join(", ", names)).Append(')');
                    continue;
                }
                if (c.Value == null || c.Value == DBNull.Value)
                {
                    sb.Append(c.Comparison == Comparison.NotEquals ? " IS NOT NULL" : " IS NULL");
                    continue;
                }
                sb.Append(' ').Append(Operator(c.Comparison)).Append(' ').Append(AddParameter(parameters, c.Value));
            }
            if (!isDelete && orderBy.Count > 0)
                sb.Append(" ORDER BY ").Append(string.Join(", ", orderBy));
            return sb.ToString();
        }

        private static string AddParameter(List<KeyValuePair<string, object>> parameters, object value)
        {
            var name = "@p" + parameters.Count;
            parameters.Add(new KeyValuePair<string, object>(name, value));
            return name;
        }

        private static string Operator(Comparison comparison)
        {
            switch (comparison)
            {
                case Comparison.NotEquals: return "<>";
                case Comparison.GreaterThan: return ">";
                case Comparison.GreaterOrEquals: return ">=";
                case Comparison.LessThan: return "<";
                case Comparison.LessOrEquals: return "<=";
                case Comparison.Like: return "LIKE";
                default: return "=";
            }
        }

        /// <summary>The statement with each parameter written as a literal, as SubSonic 2 does.</summary>
        public string BuildSqlStatement()
        {
            var parameters = new List<KeyValuePair<string, object>>();
            var sql = Build(parameters);
            for (int i = parameters.Count - 1; i >= 0; i--)
                sql = sql.Replace(parameters[i].Key, Literal(parameters[i].Value));
            return sql;
        }

        private static string Literal(object value)
        {
            if (value == null || value == DBNull.Value) return "NULL";
            if (value is bool) return (bool)value ? "1" : "0";
            if (value is DateTime) return "'" + ((DateTime)value).ToString("yyyy-MM-dd HH:mm:ss") + "'";
            if (value is string) return "'" + ((string)value).Replace("'", "''") + "'";
            return Convert.ToString(value, System.Globalization.CultureInfo.InvariantCulture);
        }

        public override string ToString() { return BuildSqlStatement(); }

        public DataSet ExecuteDataSet()
        {
            var parameters = new List<KeyValuePair<string, object>>();
            return provider.ExecuteDataSet(Build(parameters), parameters);
        }

        public int Execute()
        {
            var parameters = new List<KeyValuePair<string, object>>();
            return provider.ExecuteQuery(Build(parameters), parameters);
        }

        public object ExecuteScalar()
        {
            var parameters = new List<KeyValuePair<string, object>>();
            return provider.ExecuteScalar(Build(parameters), parameters);
        }

        public TList ExecuteAsCollection<TList>() where TList : IActiveList, new()
        {
            var list = new TList();
            using (var ds = ExecuteDataSet())
                list.LoadFromTable(ds.Tables[0]);
            return list;
        }

        public List<T> ExecuteTypedList<T>() where T : new()
        {
            var result = new List<T>();
            using (var ds = ExecuteDataSet())
            {
                var table = ds.Tables[0];
                var props = typeof(T).GetProperties().Where(p => p.CanWrite && table.Columns.Contains(p.Name)).ToList();
                foreach (DataRow row in table.Rows)
                {
                    var item = new T();
                    foreach (var p in props)
                    {
                        var v = row[p.Name];
                        if (v == DBNull.Value) continue;
                        var target = Nullable.GetUnderlyingType(p.PropertyType) ?? p.PropertyType;
                        p.SetValue(item, Convert.ChangeType(v, target, System.Globalization.CultureInfo.InvariantCulture), null);
                    }
                    result.Add(item);
                }
            }
            return result;
        }
    }

    public class Select : SqlQuery
    {
        public Select(DataProvider provider) : base(provider) { }

        public Select(DataProvider provider, params string[] columns) : base(provider) { SetColumns(columns); }

        public Select(DataProvider provider, params Aggregate[] aggregates) : base(provider) { SetColumns(aggregates.Select(a => a.ToString())); }
    }

    public class Delete : SqlQuery
    {
        public Delete(DataProvider provider) : base(provider) { SetDelete(); }
    }
}
