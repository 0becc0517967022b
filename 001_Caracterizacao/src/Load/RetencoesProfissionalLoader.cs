/*
 * Reads repeat-enrollment records (AlunoRepetente = 1) from the vocational database and groups
 * them by student id. HashHistoricoAno lists, for one year id, the year id of each matching
 * enrollment row. HashHistoricoGlobal covers year ids 14 to 16 and turns each into its label
 * through GetAnosProfissional. Both return an empty dictionary without querying when given no
 * student ids, and students with no repeat rows get no key.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Data;

using MilaLia.Core.Extensions;
using MilaLia.Core.Extensions.Data;
using MilaLia.Core;
using MilaLia.Core.Shared;
using MilaLia.Core.Extensions.Collections;
using Caracterizacao.Helpers;

namespace Caracterizacao.Load
{
    public class RetencoesProfissionalLoader
    {
        #region  fields
        public const string FETCH_HISTORICO_ANO = @"select 
    FK_Aluno ,
    PK_Matricula ,
    FK_Ano
from M_Matricula 
inner join M_LinhaMatricula 
on FK_Matricula = PK_Matricula
inner join M_OfertaTurno
on FK_OfertaTurno = PK_OfertaTurno 
inner join M_OfertaCurricular 
on FK_OfertaCurricular = PK_OfertaCurricular
  inner join M_Turma
on FK_Turma = PK_Turma 
where FK_Ano =@idAno and FK_Aluno in ({0}) and AlunoRepetente = 1  ";

        /// <summary>
        /// {0} takes year ids and {1} student ids; grouping by student and year leaves at most one
        /// row per pair, so each repeated year is listed once.
        /// </summary>
        public const string FETCH_HISTORICO_GLOBAL = @"select 
    FK_Aluno ,
    FK_Ano
	from M_Matricula
inner join M_LinhaMatricula 
on FK_Matricula = PK_Matricula
inner join M_OfertaTurno
on FK_OfertaTurno = PK_OfertaTurno 
inner join M_OfertaCurricular 
on FK_OfertaCurricular = PK_OfertaCurricular
  inner join M_Turma
on FK_Turma = PK_Turma 
where FK_Ano in({0}) and FK_Aluno in ({1}) and AlunoRepetente = 1  
group by FK_Aluno , FK_Ano 
order by FK_Aluno";

        #endregion

        #region hash
        public static Dictionary<int, List<int>> HashHistoricoAno(IEnumerable<int> lIDsAlunos, int idAno)
        {
            var hash = new Dictionary<int, List<int>>();
            if (lIDsAlunos.Count() == 0) return hash;
            var fetch = FETCH_HISTORICO_ANO.FormatWith(string.Join(",", lIDsAlunos));
            var t = SQL.Q(BdItem.Profissional, fetch, SQL.Parameter("idAno", idAno));

            foreach (DataRow dr in t.Rows)
            {
                // Get-or-create: Try returns the student's existing list or a new one, and storing
                // it back keeps new lists, so two rows for one student give a two-item list.
                var element = hash.Try<int, List<int>>(dr.Try("FK_Aluno", 0), new List<int>());
                element.Add(dr.Try("FK_Ano", 0));
                hash[dr.Try("FK_Aluno", 0)] = element;

            }
            return hash;
        }

        // Returns Name of Year profissional
        public static Dictionary<int, string> GetAnosProfissional() {
            // Maps year ids 14, 15 and 16 to their vocational labels, which HashHistoricoGlobal
            // uses to name each row.
            var hash = new Dictionary<int, string>();
            hash[14] = "10º(Pro)";
            hash[15] = "11º(Pro)";
            hash[16] = "12º(Pro)";
            return hash;

        }
        // Returns List of Years the student was
        public static Dictionary<int, List<string>> HashHistoricoGlobal(IEnumerable<int> lIDsAlunos)
        {
            var hash = new Dictionary<int, List<string>>();
            if (lIDsAlunos.Count() == 0) return hash;
            var nameAnos = GetAnosProfissional();
            // These ids, the vocational years named above, are sent to the query.
            int[] lAnos = {
                14,
                15,
                16
            };
            var fetch = FETCH_HISTORICO_GLOBAL.FormatWith(string.Join(",", lAnos), string.Join(",", lIDsAlunos));
            // Every value is inlined into the query text, so no parameters are passed.
            var t = SQL.Q(BdItem.Profissional, fetch, SQL.EmptyParam);

            foreach (DataRow dr in t.Rows)
            {
                int aluno = dr.Try("FK_Aluno", 0), ano = dr.Try("FK_Ano", 0);
                var element = hash.Try<int, List<string>>(aluno, new List<string>());
                // The query only returns ids 14 to 16, all named above; any other id would add an
                // empty string.
                element.Add(nameAnos.Try<int, string>(ano, ""));
                hash[aluno] = element;
            }
            return hash;
        }


        #endregion
    }
}
