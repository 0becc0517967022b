// Stand-in for SubSonic 2 (outside code, not served): table and column descriptions the DAL classes declare.
using System;
using System.Collections.Generic;
using System.Linq;

namespace SubSonic
{
    public static class TableSchema
    {
        public class Table
        {
            public Table(string tableName, string providerName, string primaryKey, params string[] columns)
            {
                Name = tableName;
                Provider = DataService.GetInstance(providerName);
                Columns = new List<TableColumn>();
                foreach (var c in new[] { primaryKey }.Concat(columns))
                    Columns.Add(new TableColumn(this, c, c == primaryKey));
            }

            public string Name { get; private set; }
            public DataProvider Provider { get; private set; }
            public List<TableColumn> Columns { get; private set; }
            public TableColumn PrimaryKey { get { return Columns[0]; } }

            public TableColumn GetColumn(string columnName)
            {
                return Columns.FirstOrDefault(c => string.Equals(c.ColumnName, columnName, StringComparison.OrdinalIgnoreCase));
            }

            public override string ToString() { return Name; }
        }

        public class TableColumn
        {
            public TableColumn(Table table, string columnName, bool isPrimaryKey)
            {
                Table = table;
                ColumnName = columnName;
                IsPrimaryKey = isPrimaryKey;
            }

            public Table Table { get; private set; }
            public string ColumnName { get; private set; }
            public bool IsPrimaryKey { get; private set; }
            public string QualifiedName { get { return Table.Name + "." + ColumnName; } }

            public override string ToString() { return ColumnName; }
        }
    }

    public enum Comparison
    {
        Equals,
        NotEquals,
        In,
        NotIn,
        GreaterThan,
        GreaterOrEquals,
        LessThan,
        LessOrEquals,
        Like
    }

    public enum AggregateFunction
    {
        Count,
        Sum,
        Avg,
        Min,
        Max
    }

    public class Aggregate
    {
        public Aggregate(string columnName, AggregateFunction function) : this(columnName, null, function) { }

        public Aggregate(string columnName, string alias, AggregateFunction function)
        {
            ColumnName = columnName;
            Alias = alias;
            Function = function;
        }

        public string ColumnName { get; private set; }
        public string Alias { get; private set; }
        public AggregateFunction Function { get; private set; }

        public override string ToString()
        {
            return Function.ToString().ToUpperInvariant() + "(" + ColumnName + ")" + (string.IsNullOrEmpty(Alias) ? "" : " AS " + Alias);
        }
    }
}
