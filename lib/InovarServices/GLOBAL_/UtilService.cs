using System;
using System.Collections;
using System.Collections.Generic;
using System.Linq;

namespace InovarServices.GLOBAL_
{
    /// <summary>Small SQL-building helpers shared by the services.</summary>
    public class UtilService
    {
        /// <summary>"column BETWEEN @inicio AND @termo", the two parameters named by the caller.</summary>
        public string SQLIsBetweenParam(string column, string parameterInicio, string parameterTermo)
        {
            return column + " BETWEEN @" + parameterInicio + " AND @" + parameterTermo;
        }

        /// <summary>"column &gt;= 'yyyy-MM-dd'" for the date given.</summary>
        public string SQLDateGreaterOrEqual(string column, DateTime date)
        {
            return column + " >= '" + date.ToString("yyyy-MM-dd") + "'";
        }

        /// <summary>An SQL list "(a, b, c)" of the values, each wrapped in <paramref name="delimiter"/> ("" for numbers, "'" for text).</summary>
        public static string BuildIN(IEnumerable values, string delimiter)
        {
            var items = values.Cast<object>().Select(v => delimiter + Convert.ToString(v).Replace("'", "''") + delimiter).ToList();
            return "(" + string.Join(", ", items) + ")";
        }
    }
}
