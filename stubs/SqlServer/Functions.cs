// Stand-in for SQL Server (see StandIn.cs): the T-SQL functions the jobs' SQL calls that SQLite
// lacks, as SQLite functions. Rewrite turns their type argument into text: datediff(day, a, b)
// runs as datediff('day', a, b) and convert(datetime, x, 105) as convert('datetime', x, 105).
using System;
using System.Globalization;
using Mono.Data.Sqlite;

namespace SqlServerStandIn
{
    internal static class Dates
    {
        private static readonly string[] Iso = { "yyyy-MM-dd HH:mm:ss.FFFFFFFK", "yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd", "yyyyMMdd", "yyyyMMdd HH:mm:ss.FFFFFFF", "yyyyMMdd HH:mm", "yyyy-MM-ddTHH:mm:ss.FFFFFFFK" };

        /// <summary>A date from a value stored by the stand-in (ISO text) or written in a T-SQL style.</summary>
        public static DateTime? Parse(object value, int style)
        {
            if (value == null || value is DBNull) return null;
            if (value is DateTime) return (DateTime)value;
            var s = Convert.ToString(value, CultureInfo.InvariantCulture).Trim();
            string[] formats;
            switch (style)
            {
                case 103: formats = new[] { "dd/MM/yyyy", "d/M/yyyy" }; break;
                case 104: formats = new[] { "dd.MM.yyyy", "d.M.yyyy" }; break;
                case 105: formats = new[] { "dd-MM-yyyy", "d-M-yyyy" }; break;
                default: formats = Iso; break;
            }
            DateTime d;
            if (DateTime.TryParseExact(s, formats, CultureInfo.InvariantCulture, DateTimeStyles.None, out d)) return d;
            if (DateTime.TryParse(s, CultureInfo.InvariantCulture, DateTimeStyles.None, out d)) return d;
            return null;
        }

        public static string Format(DateTime d)
        {
            return d.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture);
        }

        /// <summary>A date as text whose order is the dates' order.</summary>
        public static string Sortable(DateTime d)
        {
            return d.ToString("yyyy-MM-dd HH:mm:ss.fffffff", CultureInfo.InvariantCulture);
        }
    }

    /// <summary>standin_date(x): a stored date in Dates.Sortable's form, so that it compares as a date (see StandIn.DateLiterals).</summary>
    [SqliteFunction(Name = "standin_date", Arguments = 1, FuncType = FunctionType.Scalar)]
    public class SortableDateFunction : SqliteFunction
    {
        public override object Invoke(object[] args)
        {
            var d = Dates.Parse(args[0], 0);
            return d == null ? null : Dates.Sortable(d.Value);
        }
    }

    /// <summary>datediff(part, start, end): the number of part boundaries crossed, as in T-SQL.</summary>
    [SqliteFunction(Name = "datediff", Arguments = 3, FuncType = FunctionType.Scalar)]
    public class DateDiffFunction : SqliteFunction
    {
        public override object Invoke(object[] args)
        {
            var a = Dates.Parse(args[1], 0);
            var b = Dates.Parse(args[2], 0);
            if (a == null || b == null) return null;
            switch (Convert.ToString(args[0]).ToLowerInvariant())
            {
                case "year": case "yy": case "yyyy": return (long)(b.Value.Year - a.Value.Year);
                case "month": case "mm": case "m": return (long)((b.Value.Year - a.Value.Year) * 12 + b.Value.Month - a.Value.Month);
                case "hour": case "hh": return (long)(b.Value - a.Value).TotalHours;
                case "minute": case "mi": case "n": return (long)(b.Value - a.Value).TotalMinutes;
                default: return (long)(b.Value.Date - a.Value.Date).TotalDays;
            }
        }
    }

    /// <summary>
    /// convert(type, value[, style]) for the types datetime/date (from text in styles 103, 104,
    /// 105 or ISO), the integer types and the text types (a date in style 120).
    /// </summary>
    [SqliteFunction(Name = "convert", Arguments = -1, FuncType = FunctionType.Scalar)]
    public class ConvertFunction : SqliteFunction
    {
        public override object Invoke(object[] args)
        {
            var value = args[1];
            if (value == null || value is DBNull) return null;
            var style = args.Length > 2 ? Convert.ToInt32(args[2]) : 0;
            switch (Convert.ToString(args[0]).ToLowerInvariant())
            {
                case "datetime": case "date": case "smalldatetime":
                    var d = Dates.Parse(value, style);
                    if (d == null) throw new FormatException("Conversion failed when converting date and/or time from character string: " + value);
                    return Dates.Format(d.Value);
                case "int": case "bigint": case "smallint": case "tinyint":
                    return Convert.ToInt64(value, CultureInfo.InvariantCulture);
                default:
                    // Style 120 writes a date as yyyy-mm-dd hh:mi:ss.
                    var date = style == 120 ? Dates.Parse(value, 0) : null;
                    return date != null ? Dates.Format(date.Value) : Convert.ToString(value, CultureInfo.InvariantCulture);
            }
        }
    }
}
