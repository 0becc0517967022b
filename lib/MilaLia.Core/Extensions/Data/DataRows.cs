using System.Collections.Generic;
using System.Data;
using System.Linq;

namespace MilaLia.Core.Extensions.Data
{
    public static class DataRows
    {
        /// <summary>The cell converted to T, or the default when the column is missing, the cell null or not convertible.</summary>
        public static T Try<T>(this DataRow row, string column, T defaultValue)
        {
            if (row == null || row.Table == null || !row.Table.Columns.Contains(column)) return defaultValue;
            return Converter.To(row[column], defaultValue);
        }

        /// <summary>The cell as text, or "" when the column is missing or the cell null.</summary>
        public static string Try(this DataRow row, string column)
        {
            return System.Convert.ToString(Try<object>(row, column, null));
        }

        /// <summary>The column's distinct non-null values as integers, in order of first appearance.</summary>
        public static List<int> Distinct(this IEnumerable<DataRow> rows, string column)
        {
            return Distinct<int>(rows, column);
        }

        public static List<T> Distinct<T>(this IEnumerable<DataRow> rows, string column)
        {
            var result = new List<T>();
            var seen = new HashSet<T>();
            foreach (var row in rows)
            {
                object value;
                if (Converter.TryTo(row[column], typeof(T), out value) && seen.Add((T)value)) result.Add((T)value);
            }
            return result;
        }
    }
}
