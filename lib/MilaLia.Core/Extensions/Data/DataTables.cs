using System;
using System.Collections.Generic;
using System.Data;
using System.Linq;
using System.Net;
using System.Text;

namespace MilaLia.Core.Extensions.Data
{
    public static class DataTables
    {
        /// <summary>The first row's first cell converted to T, or the default when there is none or it is null.</summary>
        public static T FirstCell<T>(this DataTable table, T defaultValue)
        {
            if (table == null || table.Rows.Count == 0 || table.Columns.Count == 0) return defaultValue;
            return Converter.To(table.Rows[0][0], defaultValue);
        }

        /// <summary>The column's distinct non-null values as integers, in order of first appearance.</summary>
        public static List<int> Distinct(this DataTable table, string column)
        {
            return Distinct<int>(table, column);
        }

        /// <summary>The column's distinct non-null values converted to T, in order of first appearance.</summary>
        public static List<T> Distinct<T>(this DataTable table, string column)
        {
            return table.Rows.Cast<DataRow>().Distinct<T>(column);
        }

        /// <summary>The first column's distinct non-null values converted to T.</summary>
        public static List<T> Distinct<T>(this DataTable table)
        {
            return table.Columns.Count == 0 ? new List<T>() : Distinct<T>(table, table.Columns[0].ColumnName);
        }

        public static List<string> ColumnNames(this DataTable table)
        {
            return table.Columns.Cast<DataColumn>().Select(c => c.ColumnName).ToList();
        }

        /// <summary>Maps one column to another; a key met twice keeps its first value, null keys are skipped.</summary>
        public static Dictionary<TKey, TValue> ToDictionary<TKey, TValue>(this DataTable table, string keyColumn, string valueColumn)
        {
            var d = new Dictionary<TKey, TValue>();
            foreach (DataRow row in table.Rows)
            {
                object key;
                if (!Converter.TryTo(row[keyColumn], typeof(TKey), out key) || d.ContainsKey((TKey)key)) continue;
                d.Add((TKey)key, Converter.To(row[valueColumn], default(TValue)));
            }
            return d;
        }

        /// <summary>Maps an id column to a text column.</summary>
        public static Dictionary<int, string> ToDictionary(this DataTable table, string keyColumn, string valueColumn)
        {
            return ToDictionary<int, string>(table, keyColumn, valueColumn);
        }

        /// <summary>
        /// One T for each row, created with its parameterless constructor, each settable property
        /// filled from the column of the same name (ignoring case) when the value converts.
        /// </summary>
        public static List<T> ToTypedList<T>(this DataTable table)
        {
            var list = new List<T>();
            if (table == null) return list;
            var props = typeof(T).GetProperties().Where(p => p.CanWrite && p.GetIndexParameters().Length == 0)
                .Select(p => new { Prop = p, Col = table.Columns.Cast<DataColumn>().FirstOrDefault(c => string.Equals(c.ColumnName, p.Name, StringComparison.OrdinalIgnoreCase)) })
                .Where(x => x.Col != null).ToList();
            foreach (DataRow row in table.Rows)
            {
                var item = (T)Activator.CreateInstance(typeof(T), true);
                foreach (var x in props)
                {
                    object value;
                    if (Converter.TryTo(row[x.Col], x.Prop.PropertyType, out value)) x.Prop.SetValue(item, value, null);
                }
                list.Add(item);
            }
            return list;
        }

        /// <summary>The table as an HTML table with the border given: a header row of column names, then one row per row.</summary>
        public static string ToHTML(this DataTable table, int border)
        {
            var sb = new StringBuilder("<table border=\"" + border + "\"><tr>");
            foreach (DataColumn c in table.Columns) sb.Append("<th>").Append(WebUtility.HtmlEncode(c.ColumnName)).Append("</th>");
            sb.Append("</tr>");
            foreach (DataRow row in table.Rows)
            {
                sb.Append("<tr>");
                foreach (var v in row.ItemArray) sb.Append("<td>").Append(WebUtility.HtmlEncode(Convert.ToString(v))).Append("</td>");
                sb.Append("</tr>");
            }
            return sb.Append("</table>").ToString();
        }
    }
}
