using System;
using System.Collections.Generic;
using System.Data;
using System.Linq;

namespace MilaLia.Core.Extensions.Collections
{
    public static class Enumerables
    {
        /// <summary>The items joined with commas, as for a SQL IN list.</summary>
        public static string ToCsv<T>(this IEnumerable<T> items)
        {
            return string.Join(",", items);
        }

        /// <summary>The distinct values the selector gives, in order of first appearance.</summary>
        public static List<TKey> Distinct<T, TKey>(this IEnumerable<T> items, Func<T, TKey> selector)
        {
            return items.Select(selector).Distinct().ToList();
        }

        /// <summary>A table with one column per public readable property of T and one row per item.</summary>
        public static DataTable ToDataTable<T>(this IEnumerable<T> items)
        {
            var table = new DataTable(typeof(T).Name);
            var props = typeof(T).GetProperties().Where(p => p.CanRead && p.GetIndexParameters().Length == 0).ToList();
            foreach (var p in props) table.Columns.Add(p.Name, Nullable.GetUnderlyingType(p.PropertyType) ?? p.PropertyType);
            foreach (var item in items) table.Rows.Add(props.Select(p => p.GetValue(item, null) ?? DBNull.Value).ToArray());
            return table;
        }
    }
}
