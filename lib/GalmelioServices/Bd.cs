/*
 * Runs parameterised SQL on a given SubSonic provider. Q returns the first result table and X
 * returns what ExecuteQuery gives. Both build their parameters from a flat list that alternates
 * names and values.
 */
using System.Collections.Generic;
using System.Data;
using System.Linq;
using SubSonic;

namespace GalmelioServices
{
    /// <summary>Runs the services' own SQL on a SubSonic provider, with values as parameters (name, value, name, value ...).</summary>
    internal static class Bd
    {
        public static DataTable Q(DataProvider provider, string sql, params object[] nameValues)
        {
            using (var ds = provider.ExecuteDataSet(sql, Parameters(nameValues)))
            {
                var table = ds.Tables[0];
                // Detaching the table from the DataSet lets it outlive the set's disposal and be
                // returned on its own.
                ds.Tables.Remove(table);
                return table;
            }
        }

        public static int X(DataProvider provider, string sql, params object[] nameValues)
        {
            return provider.ExecuteQuery(sql, Parameters(nameValues));
        }

        private static IList<KeyValuePair<string, object>> Parameters(object[] nameValues)
        {
            // Pairs the items two by two: ("ano", 2015, "id", "k") gives @ano = 2015 and @id =
            // "k". Integer division drops an unpaired last item.
            return Enumerable.Range(0, nameValues.Length / 2)
                .Select(i => new KeyValuePair<string, object>("@" + nameValues[2 * i], nameValues[2 * i + 1])).ToList();
        }
    }
}
