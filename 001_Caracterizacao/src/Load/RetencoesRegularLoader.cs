/*
 * Counts retentions for regular-track students by merging two sources: enrollments in the
 * connected database (M_Matricula with M_Turma) and school-path records in the AlunosRegular
 * database. HashHistoricoAno returns each student's levels over a four-year window.
 * HashHistoricoGlobal and HashAnosHistoricoGlobal run the same grouped query: the first sums
 * repeats per student, and the second expands them through ListField into a level list for
 * Utils.GetAnosString. Each returns an empty dictionary without querying when given no ids.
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


namespace Caracterizacao.Load
{
    public class RetencoesRegularLoader
    {
        #region querys
        /// <summary>
        /// {0} is the AlunosRegular database name, {1} the school years and {2} the student ids.
        /// UNION drops identical (student, level, year) rows, so a year present in both sources
        /// counts once. Only the enrollment half filters levels above 4 and excludes situation 7.
        /// </summary>
        public const string FETCH_HISTORICO_ANO_COM_PERCURSO = @"
(SELECT Pk_IdentAluno as FK_Aluno, FK_AnoEscolar as FK_Nivel,  AnoLectivo
		FROM {0}.dbo.D_PercursoEscolarAluno	
		join {0}.dbo.I_IdentAluno on Pk_IdentAluno = FK_Aluno
		where AnoLectivo in ({1}) and FK_Aluno in ({2}))
union
(SELECT FK_Aluno , FK_Nivel ,  AnoLectivo 
		FROM  M_Matricula  
		join M_Turma on FK_Turma = PK_Turma 
		where FK_nivel > 4 and AnoLectivo in ({1}) and FK_Aluno in ({2})  and FK_SituacaoDaMatricula <> 7)";


        /// <summary>
        /// Per student and level, Total is the number of distinct school years at that level minus
        /// one, and HAVING keeps only levels seen more than once. Level 7 in three years gives
        /// Total 2, while level 8 in one year gives no row.
        /// </summary>
        public const string FETCH_HISTORICO_GLOBAL = @"
select  
    count(FK_Nivel) - 1 Total , 
    FK_Aluno , 
    fk_nivel   from 
((select 
 
    FK_Aluno , 
    fk_nivel  ,
	AnoLectivo      
from M_Matricula 
join M_Turma on pk_turma = fk_turma 
where FK_Aluno in ({1}) and FK_SituacaoDaMatricula <> 7 and fk_nivel > 4 
union
SELECT 
    Pk_IdentAluno as FK_Aluno,
    FK_AnoEscolar as FK_Nivel,
	AnoLectivo  
		FROM {0}.dbo.D_PercursoEscolarAluno	
		join {0}.dbo.I_IdentAluno on Pk_IdentAluno = FK_Aluno
where FK_Aluno in ({1}) and FK_AnoEscolar > 4 

)) as mergedtable
group by FK_Aluno ,fk_nivel 
having count(FK_Nivel)  > 1
order by FK_Aluno";

        #endregion

        #region Hash
        public static Dictionary<int, List<int>> HashHistoricoAno(IEnumerable<int> lIDsAlunos, int anoLetivo)
        {

            var hash = new Dictionary<int, List<int>>();
            if (lIDsAlunos.Count() == 0) return hash;


            // The window is the given year and the three before it: year N gives the list N, N-1,
            // N-2, N-3.
            var fetch = FETCH_HISTORICO_ANO_COM_PERCURSO.FormatWith(SQL.GetBdName(BdItem.AlunosRegular), string.Join(",", new int[]{ anoLetivo, anoLetivo - 1 , anoLetivo - 2 , anoLetivo - 3}), string.Join(",", lIDsAlunos));
            var t = SQL.Q(BdItem.Regular, fetch, SQL.EmptyParam);

            foreach (DataRow dr in t.Rows)
            {
                // Get-or-create, storing one level per row so that repeated levels stay countable
                // by the caller.
                var element = hash.Try<int, List<int>>(dr.Try("FK_Aluno", 0), new List<int>());
                element.Add(dr.Try("FK_Nivel", 0));
                hash[dr.Try("FK_Aluno", 0)] = element;

            }
            return hash;
        }

        public static Dictionary<int, int> HashHistoricoGlobal(IEnumerable<int> lIDsAlunos)
        {
            var hash = new Dictionary<int, int>();
            if (lIDsAlunos.Count() == 0) return hash;

            var dt = SQL.Q(BdItem.Regular, FETCH_HISTORICO_GLOBAL.FormatWith( SQL.GetBdName(BdItem.AlunosRegular), string.Join(",", lIDsAlunos)), SQL.EmptyParam);

            foreach (var al in lIDsAlunos)
            {
                // Sums Total across the student's repeated levels, so 2 + 1 gives 3. A student
                // with no rows sums to 0, so every input id gets a key.
                hash[al] = dt.Select("FK_Aluno = {0}".FormatWith(al)).Sum(x => x.Try("Total", 0 ));
            }
            return hash;
        }

        public static Dictionary<int, List<string>> HashAnosHistoricoGlobal(IEnumerable<int> lIDsAlunos)
        {
            var hash = new Dictionary<int, List<string>>();

            // Unlike the two methods above, this one returns empty when the Regular database is
            // unreachable.
            if (!SQL.CanConnectTo(BdItem.Regular)) return hash;
            
            if (lIDsAlunos.Count() == 0) return hash;

            var dt = SQL.Q(BdItem.Regular, FETCH_HISTORICO_GLOBAL.FormatWith(SQL.GetBdName(BdItem.AlunosRegular), string.Join(",", lIDsAlunos)), SQL.EmptyParam);

            foreach (var al in lIDsAlunos)
            {
                var table = dt.Select("FK_Aluno = {0}".FormatWith(al));
                var nrows = table.Count();
                // Students without repeated levels still get an empty list.
                if (nrows == 0)
                {
                    hash[al] = new List<string>();
                    continue;
                }

                hash[al] = Caracterizacao.Helpers.Utils.GetAnosString(ListField(table, "fk_nivel", "Total"));
            }

            return hash;
        }

        /// <summary>
        /// Expands each (level, count) row into count copies of the level: rows (7, 2) and (9, 1)
        /// give [7, 7, 9]. Rows whose level reads as 0 are skipped, and a count of 0 or less adds
        /// nothing.
        /// </summary>
        public static List<int> ListField( DataRow[] dt , string fieldKey , string fieldValue){
            var list = new List<int>();
            foreach( var row in dt ){
                
                var fieldKeyValue = row.Try(fieldKey, 0 );
                if( fieldKeyValue == 0 ) continue;
                var value = row.Try(fieldValue , 0 );

                for( int j = 0 ; j < value ; j++)   
                {
                    list.Add(fieldKeyValue);
            
                }
            }
            return list;
        }
        #endregion
    }
}
