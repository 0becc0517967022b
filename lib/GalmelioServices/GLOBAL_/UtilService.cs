using System;
using System.Collections;
using System.Globalization;
using System.Linq;

namespace GalmelioServices.GLOBAL_
{
    public class UtilService
    {
        /// <summary>
        /// A time written as "HH:mm": "8:30" and "8h30" give "08:30", "830" gives "08:30", "8" gives
        /// "08:00"; a blank time stays "".
        /// </summary>
        public string ListarHora(string hora)
        {
            var h = (hora ?? "").Trim();
            if (h == "") return "";
            var parts = h.Split(new[] { ':', 'h', 'H', '.' }, StringSplitOptions.None);
            string horas, minutos;
            if (parts.Length > 1)
            {
                horas = parts[0].Trim();
                minutos = parts[1].Trim();
            }
            else if (h.Length > 2)
            {
                horas = h.Substring(0, h.Length - 2);
                minutos = h.Substring(h.Length - 2);
            }
            else
            {
                horas = h;
                minutos = "";
            }
            return Digitos(horas) + ":" + Digitos(minutos);
        }

        private static string Digitos(string valor)
        {
            int n;
            int.TryParse(valor, out n);
            return n.ToString("00");
        }

        /// <summary>The number in the text, read with either "," or "." as decimal mark; 0 when it holds none.</summary>
        public double CDouble(object valor)
        {
            double d;
            var s = Convert.ToString(valor, CultureInfo.InvariantCulture).Trim().Replace(",", ".");
            return double.TryParse(s, NumberStyles.Float, CultureInfo.InvariantCulture, out d) ? d : 0;
        }

        /// <summary>An SQL list "(a, b, c)" of the values, each wrapped in <paramref name="delimiter"/> ("" for numbers, "'" for text).</summary>
        public static string BuildIN(IEnumerable values, string delimiter)
        {
            var items = values.Cast<object>().Select(v => delimiter + Convert.ToString(v).Replace("'", "''") + delimiter).ToList();
            return "(" + string.Join(", ", items) + ")";
        }
    }
}
