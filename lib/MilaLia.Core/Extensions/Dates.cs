using System;
using System.Globalization;

namespace MilaLia.Core.Extensions
{
    public static class Dates
    {
        private static readonly CultureInfo Portuguese = new CultureInfo("pt-PT");

        /// <summary>dd-MM-yyyy, e.g. 05-03-2024.</summary>
        public static string To_ddmmyyyy_ZeroPadded(this DateTime date)
        {
            return date.ToString("dd-MM-yyyy", CultureInfo.InvariantCulture);
        }

        /// <summary>
        /// yyyy-MM-dd, e.g. 2024-03-05: the zero-padded form that both VB's CDate and SQL Server (as a
        /// literal compared with a datetime) read as that date.
        /// </summary>
        public static string To_yyyymmdd_ZeroPadded(this DateTime date)
        {
            return date.ToString("yyyy-MM-dd", CultureInfo.InvariantCulture);
        }

        /// <summary>The date in words, in Portuguese: "5 de março de 2024".</summary>
        public static string ToLongStringPortuguese(this DateTime date)
        {
            return date.Day + " de " + Portuguese.DateTimeFormat.GetMonthName(date.Month) + " de " + date.Year;
        }

        /// <summary>The date for a T-SQL literal: yyyy-MM-dd.</summary>
        public static string ToSqlDate(this DateTime date)
        {
            return date.ToString("yyyy-MM-dd", CultureInfo.InvariantCulture);
        }
    }
}
