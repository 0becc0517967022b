using System;
using System.Globalization;

namespace MilaLia.Core.Extensions
{
    /// <summary>String helpers; VB code imports the class itself (Imports MilaLia.Core.Extensions.StringExt).</summary>
    public static class StringExt
    {
        /// <summary>string.Format with the string as the format.</summary>
        public static string FormatWith(this string format, params object[] args)
        {
            return string.Format(CultureInfo.CurrentCulture, format, args);
        }

        public static bool NullOrEmpty(this string value)
        {
            return string.IsNullOrEmpty(value);
        }

        public static bool NullOrWhiteSpace(this string value)
        {
            return string.IsNullOrWhiteSpace(value);
        }

        /// <summary>The text as the inside of a T-SQL string literal: each quote doubled.</summary>
        public static string EscapeToSql(this string value)
        {
            return value == null ? "" : value.Replace("'", "''");
        }
    }
}
