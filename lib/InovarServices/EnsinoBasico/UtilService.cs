using System.Collections.Generic;
using System.Linq;
using MilaLia.Core;
using MilaLia.Core.Extensions.Collections;
using MilaLia.Core.Extensions.Data;
using MilaLia.Core.Shared;

namespace InovarServices.EnsinoBasico
{
    public class UtilService
    {
        public class IdentProf
        {
            public int Pk { get; set; }
            public string Nome { get; set; }
        }

        public class ActividadeNaoLectiva
        {
            public int Pk { get; set; }
            public string Actividade { get; set; }
        }

        /// <summary>Teachers by key; every key asked for is present, with an empty name when no teacher has it.</summary>
        public static Dictionary<int, IdentProf> DaIdentProfs(IEnumerable<int> pks)
        {
            var nomes = Nomes(BdItem.Ident, "select PK_Professor, Nome from P_Professor where PK_Professor in ", pks);
            return pks.Distinct().ToDictionary(pk => pk, pk => new IdentProf { Pk = pk, Nome = nomes.Try(pk, "") });
        }

        /// <summary>Non-teaching activities by key; every key asked for is present, with an empty name when none has it.</summary>
        public static Dictionary<int, ActividadeNaoLectiva> HashActividadesNaoLectiva(IEnumerable<int> pks)
        {
            var nomes = Nomes(BdItem.Ident, "select PK_ActividadeNaoLectiva, Actividade from D_ActividadeNaoLectiva where PK_ActividadeNaoLectiva in ", pks);
            return pks.Distinct().ToDictionary(pk => pk, pk => new ActividadeNaoLectiva { Pk = pk, Actividade = nomes.Try(pk, "") });
        }

        private static Dictionary<int, string> Nomes(BdItem bd, string select, IEnumerable<int> pks)
        {
            var keys = pks.Where(pk => pk != 0).Distinct().ToList();
            if (keys.Count == 0) return new Dictionary<int, string>();
            var parameters = keys.Select((pk, i) => SQL.Parameter("pk" + i, pk)).ToArray();
            var dt = SQL.Q(bd, select + "(" + string.Join(", ", parameters.Select(p => "@" + p.ParameterName)) + ")", parameters);
            return dt.Rows.Cast<System.Data.DataRow>().ToDictionary(r => r.Try(dt.Columns[0].ColumnName, 0), r => r.Try(dt.Columns[1].ColumnName, ""));
        }

        /// <summary>The CreatedBy/ModifiedBy text SubSonic saves: "user (ip)", cut to <paramref name="tamanho"/> characters.</summary>
        public static string BuildBySubSonic(string user, string ip, int tamanho)
        {
            var by = string.IsNullOrEmpty(ip) ? (user ?? "") : (user ?? "") + " (" + ip + ")";
            return by.Length > tamanho ? by.Substring(0, tamanho) : by;
        }
    }
}
