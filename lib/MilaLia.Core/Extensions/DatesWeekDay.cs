using System;
using System.Globalization;

namespace MilaLia.Core.Extensions
{
    public static class DatesWeekDay
    {
        /// <summary>The date in words with its weekday, in Portuguese: "terça-feira, 5 de março de 2024".</summary>
        public static string ToLongStringWithWeekDayPortuguese(this DateTime date)
        {
            return new CultureInfo("pt-PT").DateTimeFormat.GetDayName(date.DayOfWeek) + ", " + date.ToLongStringPortuguese();
        }
    }
}
