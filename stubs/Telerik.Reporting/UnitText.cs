// Stand-in for the commercial Telerik Reporting library (see Drawing.cs): a Unit written as text,
// such as "8pt" or "1.5cm", as report code builds it.
using System;
using System.Globalization;
using System.Text.RegularExpressions;

namespace Telerik.Reporting.Drawing
{
    public partial struct Unit
    {
        private static readonly Regex Written = new Regex(@"^\s*(-?[0-9]*\.?[0-9]+)\s*([a-zA-Z%]*)\s*$");

        /// <summary>A number followed by its unit (pt, pc, in, mm, cm, px, em, ex, %); a bare number is in pixels.</summary>
        public Unit(string value)
        {
            var m = Written.Match(value ?? "");
            if (!m.Success) throw new FormatException("'" + value + "' is not a unit.");
            this.value = double.Parse(m.Groups[1].Value, CultureInfo.InvariantCulture);
            switch (m.Groups[2].Value.ToLowerInvariant())
            {
                case "": case "px": type = UnitType.Pixel; break;
                case "pt": type = UnitType.Point; break;
                case "pc": type = UnitType.Pica; break;
                case "in": type = UnitType.Inch; break;
                case "mm": type = UnitType.Mm; break;
                case "cm": type = UnitType.Cm; break;
                case "em": type = UnitType.Em; break;
                case "ex": type = UnitType.Ex; break;
                case "%": type = UnitType.Percent; break;
                default: throw new FormatException("'" + value + "' has no known unit.");
            }
            set = true;
        }
    }
}
