/*
 * Looks up per-enrolment subject information in the Eb database for a batch of enrolment ids: the
 * optional-subject groups each enrolment takes, the students who take Portuguese as a non-native
 * language, and the enrolments with articulated teaching. Each public method puts its id list into
 * the IN clause of one of the query constants, runs it through SQL.Q and shapes the rows into a
 * dictionary or an id sequence. The methods share no state and can be called in any order.
 */
using System;
using System.Collections.Generic;
using System.Data.SqlClient;
using System.Linq;
using Caracterizacao.Config;
using MilaLia.Core;
using MilaLia.Core.Extensions;
using MilaLia.Core.Extensions.Collections;
using MilaLia.Core.Extensions.Data;
using MilaLia.Core.Shared;

namespace Caracterizacao.Load
{
    class DisciplinasMatriculaLoader
    {
        public const string FETCH_GRUPOS_OPCAO_DISCIPLINAR = @"select 
    PK_Matricula,
    FK_Aluno,
    FK_GrupoOpcaoDisciplinar,
    NomeExtenso
from M_Matricula 
    inner join M_LinhaMatricula on PK_Matricula = FK_Matricula  
    inner join M_OfertaTurno on FK_OfertaTurno = PK_OfertaTurno  
    inner join M_OfertaCurricular on FK_OfertaCurricular = PK_OfertaCurricular 
    inner join C_MatrizCurricular on FK_MatrizCurricular = PK_MatrizCurricular  
    inner join  M_Turma on M_Matricula.FK_Turma = PK_Turma 
    inner join  C_Disciplina on C_MatrizCurricular.FK_Disciplina = PK_Disciplina 
where FK_GrupoOpcaoDisciplinar <> 0 AND PK_Matricula in ({0}) and FK_SituacaoMatricula in(1,6)";

        public const string FETCH_PORTUGUES_LINGUA_NAO_MATERNA = @"select 
    FK_Aluno
from M_Matricula inner join M_LinhaMatricula on PK_Matricula = FK_Matricula  
    inner join M_OfertaTurno on FK_OfertaTurno = PK_OfertaTurno  
    inner join M_OfertaCurricular on FK_OfertaCurricular = PK_OfertaCurricular 
    inner join C_MatrizCurricular on FK_MatrizCurricular = PK_MatrizCurricular  
    inner join  M_Turma on M_Matricula.FK_Turma = PK_Turma 
    inner join  C_Disciplina on C_MatrizCurricular.FK_Disciplina = PK_Disciplina 
where NomeExtenso like 'Português Língua Não Materna'  and PK_Matricula in ({0}) ";

        public const string FETCH_ENSINO_ARTICULADO = @"select 
    FK_Matricula 
from  M_AdicaoCurriculoAluno 
where FK_Matricula in ({0})";

        public const string FETCH_ENSINO_ARTICULADO_MATRICULA = @"select 
    PK_Matricula 
from  M_Matricula 
where PK_Matricula in ({0}) and AlunoComEnsinoArticulado = 1 ";

        /// <summary>
        /// Retorna, por matrícula, os nomes das disciplinas com o respetivo grupo de opção disciplinar
        /// </summary>
        public static Dictionary<int, List<Tuple<string, int>>> HashGruposOpcaoDisciplinar(IEnumerable<int> lIDsMatricula)
        {
            var d = new Dictionary<int, List<Tuple<string, int>>>();
            // An empty id list is replaced by a single id 0 so the IN clause is never empty, since
            // an empty IN () is invalid SQL; the same guard is repeated in the other two methods.
            if (lIDsMatricula.Count() == 0)
                lIDsMatricula = new[] { 0 };
            var q = FETCH_GRUPOS_OPCAO_DISCIPLINAR.FormatWith(String.Join(",", lIDsMatricula));


            using (var dt = SQL.Q(BdItem.Eb, q, SQL.EmptyParam))
                foreach (System.Data.DataRow dr in dt.Rows)
                {
                    // The query returns one row per subject, so several rows can share an
                    // enrolment; the existing list is reused and written back, e.g. two rows for
                    // enrolment 10 leave d[10] holding two (name, group) tuples.
                    var l = d.Try(dr.Try("PK_Matricula", 0),    new List<Tuple<string, int>>());
                    l.Add(Tuple.Create(dr.Try("NomeExtenso"), dr.Try("FK_GrupoOpcaoDisciplinar", 0)));
                    d[dr.Try("PK_Matricula", 0)] = l;
                }
            return d;
        }

        public static IEnumerable<int> FetchAlunoPortuguesLinguaNaoMaterna(IEnumerable<int> lIDsMatricula)
        {
            if (lIDsMatricula.Count() == 0)
                lIDsMatricula = new[] { 0 };
            return SQL.Q(BdItem.Eb, FETCH_PORTUGUES_LINGUA_NAO_MATERNA.FormatWith(String.Join(",", lIDsMatricula)), SQL.EmptyParam).Distinct("FK_ALuno");
        }

        public static IEnumerable<int> FetchEnsinoArticulado(IEnumerable<int> lIDsMatricula)
        {
            if (lIDsMatricula.Count() == 0)
                lIDsMatricula = new[] { 0 };
            // Articulated teaching is recorded in two places, as curriculum additions and as a
            // flag on the enrolment itself, so both queries are run and their ids concatenated.
            var r = SQL.Q(BdItem.Eb, FETCH_ENSINO_ARTICULADO.FormatWith(String.Join(",", lIDsMatricula)), SQL.EmptyParam).Distinct("FK_Matricula").ToList();

            r.AddRange(SQL.Q(BdItem.Eb, FETCH_ENSINO_ARTICULADO_MATRICULA.FormatWith(String.Join(",", lIDsMatricula)), SQL.EmptyParam).Distinct("PK_Matricula"));

            // An enrolment returned by both queries, e.g. 42, appears only once in the result.
            return r.Distinct();
        }
    }
}
