using System.Collections.Generic;
using System.Linq;

namespace MilaLia.Core.Extensions.Statistical
{
    public static class Average
    {
        /// <summary>The arithmetic mean of the values; 0 when there are none.</summary>
        public static double Mean(IEnumerable<double> values)
        {
            var list = values == null ? new List<double>() : values.ToList();
            return list.Count == 0 ? 0 : list.Sum() / list.Count;
        }
    }
}
