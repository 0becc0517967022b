// Stand-in for SubSonic 2 (outside code, not served): ActiveRecord rows and ActiveList collections.
// A record keeps its column values by name; Save writes an INSERT or an UPDATE on its table.
using System;
using System.Collections.Generic;
using System.Data;
using System.Globalization;
using System.Linq;

namespace SubSonic
{
    public abstract class ActiveRecord<T> where T : ActiveRecord<T>, new()
    {
        private readonly Dictionary<string, object> values = new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase);
        private readonly HashSet<string> dirty = new HashSet<string>(StringComparer.OrdinalIgnoreCase);

        protected ActiveRecord() { IsNew = true; }

        /// <summary>The table the record belongs to (each DAL class returns its static Schema).</summary>
        public abstract TableSchema.Table GetSchema();

        public bool IsNew { get; protected set; }

        public bool IsLoaded { get { return !IsNew; } }

        public bool IsDirty { get { return dirty.Count > 0; } }

        protected void LoadByKey(object keyValue)
        {
            LoadByParam(GetSchema().PrimaryKey.ColumnName, keyValue);
        }

        protected void LoadByParam(string columnName, object paramValue)
        {
            var schema = GetSchema();
            using (var ds = new Select(schema.Provider).From(schema).Where(columnName).IsEqualTo(paramValue).ExecuteDataSet())
                if (ds.Tables[0].Rows.Count > 0)
                    Load(ds.Tables[0].Rows[0]);
        }

        public void Load(DataRow row)
        {
            foreach (DataColumn c in row.Table.Columns)
                values[c.ColumnName] = row[c] == DBNull.Value ? null : row[c];
            dirty.Clear();
            IsNew = false;
        }

        public TValue GetColumnValue<TValue>(string columnName)
        {
            object v;
            if (!values.TryGetValue(columnName, out v) || v == null) return default(TValue);
            if (v is TValue) return (TValue)v;
            var target = Nullable.GetUnderlyingType(typeof(TValue)) ?? typeof(TValue);
            if (target == typeof(byte[])) return default(TValue);
            return (TValue)Convert.ChangeType(v, target, CultureInfo.InvariantCulture);
        }

        public void SetColumnValue(string columnName, object value)
        {
            values[columnName] = value;
            dirty.Add(columnName);
        }

        public void Save() { Save(""); }

        public void Save(string userName)
        {
            var schema = GetSchema();
            var pk = schema.PrimaryKey.ColumnName;
            var now = DateTime.Now;
            if (IsNew)
            {
                SetAudit(schema, "CreatedOn", now);
                SetAudit(schema, "CreatedBy", userName);
            }
            SetAudit(schema, "ModifiedOn", now);
            SetAudit(schema, "ModifiedBy", userName);

            var cols = dirty.Where(c => !string.Equals(c, pk, StringComparison.OrdinalIgnoreCase) && schema.GetColumn(c) != null).ToList();
            var parameters = cols.Select((c, i) => new KeyValuePair<string, object>("@p" + i, values[c])).ToList();
            if (IsNew)
            {
                var sql = cols.Count == 0
                    ? "INSERT INTO " + schema.Name + " DEFAULT VALUES"
                    : "INSERT INTO " + schema.Name + " (" + string.Join(", ", cols) + ") VALUES (" + string.Join(", ", parameters.Select(p => p.Key)) + ")";
                var id = schema.Provider.ExecuteScalar(sql + "; " + schema.Provider.IdentityQuery(), parameters);
                if (id != null && id != DBNull.Value) values[pk] = id;
                IsNew = false;
            }
            else if (cols.Count > 0)
            {
                parameters.Add(new KeyValuePair<string, object>("@pk", values[pk]));
                schema.Provider.ExecuteQuery("UPDATE " + schema.Name + " SET " + string.Join(", ", cols.Select((c, i) => c + " = @p" + i)) + " WHERE " + pk + " = @pk", parameters);
            }
            dirty.Clear();
        }

        private void SetAudit(TableSchema.Table schema, string column, object value)
        {
            if (schema.GetColumn(column) != null) SetColumnValue(column, value);
        }

        public static int Delete(object keyValue)
        {
            var schema = new T().GetSchema();
            return new Delete(schema.Provider).From(schema).Where(schema.PrimaryKey.ColumnName).IsEqualTo(keyValue).Execute();
        }

        /// <summary>Column = value pairs, as SubSonic lists a record.</summary>
        public override string ToString()
        {
            return string.Join("; ", GetSchema().Columns.Select(c => { object v; values.TryGetValue(c.ColumnName, out v); return c.ColumnName + "=" + Convert.ToString(v, CultureInfo.InvariantCulture); }));
        }
    }

    public class ActiveList<ItemType, ListType> : List<ItemType>, IActiveList
        where ItemType : ActiveRecord<ItemType>, new()
        where ListType : ActiveList<ItemType, ListType>, new()
    {
        private readonly List<Tuple<string, Comparison, object>> wheres = new List<Tuple<string, Comparison, object>>();

        public ListType Where(string columnName, object value)
        {
            return Where(columnName, Comparison.Equals, value);
        }

        public ListType Where(string columnName, Comparison comparison, object value)
        {
            wheres.Add(Tuple.Create(columnName, comparison, value));
            return (ListType)this;
        }

        public ListType Load()
        {
            var schema = new ItemType().GetSchema();
            SqlQuery q = new Select(schema.Provider).From(schema);
            var first = true;
            foreach (var w in wheres)
            {
                q = first ? q.Where(w.Item1) : q.And(w.Item1);
                first = false;
                switch (w.Item2)
                {
                    case Comparison.In: q.In((System.Collections.IEnumerable)w.Item3); break;
                    case Comparison.NotIn: q.NotIn((System.Collections.IEnumerable)w.Item3); break;
                    case Comparison.NotEquals: q.IsNotEqualTo(w.Item3); break;
                    case Comparison.GreaterThan: q.IsGreaterThan(w.Item3); break;
                    case Comparison.LessThan: q.IsLessThan(w.Item3); break;
                    case Comparison.Like: q.Like(w.Item3); break;
                    // GreaterOrEquals and LessOrEquals reach this default and filter by equality
                    // in this stub, unlike SubSonic, which applies the comparison they name.
                    default: q.IsEqualTo(w.Item3); break;
                }
            }
            using (var ds = q.ExecuteDataSet())
                LoadFromTable(ds.Tables[0]);
            return (ListType)this;
        }

        /// <summary>Saves every record of the list.</summary>
        public void BatchSave()
        {
            foreach (var item in this) item.Save();
        }

        public void LoadFromTable(DataTable table)
        {
            foreach (DataRow row in table.Rows)
            {
                var item = new ItemType();
                item.Load(row);
                Add(item);
            }
        }
    }
}
