/*
 * Formats dates with the invariant culture, so output stays the same under any thread culture.
 */
using System;
using System.Globalization;

namespace MilaLia.Core.Extensions
{
    public static class DateTimes
    {
        /// <summary>dd-MM-yyyy HH:mm:ss, e.g. 05-03-2024 14:07:09.</summary>
        public static string To_ddmmyyyyhhmmss(this DateTime date)
        {
            return date.ToString("dd-MM-yyyy HH:mm:ss", CultureInfo.InvariantCulture);
        }
    }
}
