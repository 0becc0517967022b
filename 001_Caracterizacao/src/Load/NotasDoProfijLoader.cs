/*
 * Collects failing-grade information for a set of students in one school year from the Eb
 * database, with module names taken from the Misi database. DaNegativasBasico counts failing final
 * scores through ExamesService. DaDisciplinasComNegativasBasico first resolves the students'
 * enrolments, then gathers subject names and module UFCD names whose Nota3PPositiva is not 1,
 * using HashModulosUFCD to name the modules. DaAnoAlunos reads the highest year among the
 * students' enrolments.
 */
using System.Collections.Generic;
using System.Data;
using System.Linq;
using Caracterizacao.Helpers;
using MilaLia.Core;
using MilaLia.Core.Extensions;
using MilaLia.Core.Extensions.Collections;
using MilaLia.Core.Extensions.Data;
using MilaLia.Core.Shared;
using InovarServices.EnsinoBasico;

namespace Caracterizacao.Load
{
    class NotasDoProfijLoader
    {
        public const string QUERY_ANO_MATRICULAS = @"select max(fk_ano)
    from M_Matricula 
    inner join m_turma 
    on pk_turma = fk_turma 
 where fk_aluno in ({0}) and anoLectivo = @anoLetivo";

        static Dictionary<int, string> HashModulosUFCD(IEnumerable<int> idsModulos)
        {
            var r = new Dictionary<int, string>();
            // With no module ids the query is skipped, because an empty IN list would be invalid
            // SQL.
            if (idsModulos.Count() == 0)
                return r;

            var q = ("SELECT PK_Curso_UFCD ,UFCD  " +
                    " FROM Cursos_UFCD WHERE PK_Curso_UFCD IN ({0})").FormatWith(idsModulos.ToCsv());

            using (var m = SQL.Q(BdItem.Misi, q, SQL.EmptyParam))
                foreach (DataRow dr in m.Rows)
                {
                    r[dr.Try("PK_Curso_UFCD", 0)] = dr.Try("UFCD", "");
                }


            return r;
        }

        public static Dictionary<int, int> DaNegativasBasico(IEnumerable<int> idsAlunos, int anoLetivo)
        {
            var r = new Dictionary<int, int>();

            var e = new ExamesService();
            var q = @"select pk_matricula , fk_aluno  from m_matricula 
            join m_turma  on fk_turma = pk_turma
            where fk_aluno in ({0}) and anoLectivo = @anoLetivo".FormatWith(idsAlunos.ToCsv());

            using (var m = SQL.Q(BdItem.Eb, q, SQL.Parameter("anoLetivo", anoLetivo)))
                foreach (DataRow dr in m.Rows)
                {
                    var idAluno = dr.Try("fk_aluno", 0);
                    var idMatricula = dr.Try("pk_matricula", 0);


                    // Only numeric final scores below 3 count, e.g. scores "2", "4" and "X" give
                    // 1. A student with several enrolments that year keeps the count from the last
                    // row read, and a student without an enrolment gets no entry.
                    r[idAluno] = e.GetFinalScore(idMatricula).Where(x => x.NotaFinal.IsNumeric() && int.Parse(x.NotaFinal) < 3).Count();
                }

            return r;
        }

        public static Dictionary<int, List<string>> DaDisciplinasComNegativasBasico(IEnumerable<int> idsAlunos, int anoLetivo)
        {
            var r = new Dictionary<int, List<string>>();

            var qM = @"select pk_matricula , fk_aluno  from m_matricula 
            join m_turma  on fk_turma = pk_turma
            where fk_aluno in ({0}) and anoLectivo = @anoLetivo".FormatWith(idsAlunos.ToCsv());

            // Distinct keeps each enrolment id once, so the IN lists below repeat no id.
            var pMatriculas = SQL.Q(BdItem.Eb, qM, SQL.Parameter("anoLetivo", anoLetivo)).Distinct("pk_matricula");
            // Without enrolments every requested student gets an empty list, since an empty IN () would be invalid SQL.
            if (pMatriculas.Count() == 0)
            {
                foreach (var idAluno in idsAlunos)
                    r[idAluno] = new List<string>();
                return r;
            }
            var q = @"SELECT distinct  nomeextenso , fk_aluno
            FROM M_LinhaMatriculaNotas
            JOIN M_LinhaMatricula ON  PK_LinhaMatricula	= FK_LinhaMatricula	
            JOIN M_Matricula ON PK_Matricula	= fk_matricula
            JOIN M_ofertaTurno ON pk_ofertaTurno = fk_ofertaTurno
            JOIN M_OfertaCurricular ON pk_ofertaCurricular = fk_ofertacurricular
            JOIN C_matrizCurricular ON pk_matrizcurricular = fk_matrizCurricular
            JOIN C_Disciplina ON pk_disciplina = fk_disciplina
            WHERE Nota3PPositiva <> 1 AND PK_Matricula IN ({0})".FormatWith(pMatriculas.ToCsv());

            var m = @"SELECT distinct  fk_modulo , fk_aluno
            FROM M_LinhaMatriculaNotasModulo
            JOIN M_LinhaMatriculaModulo lm ON  PK_LinhaMatriculaModulo	= FK_LinhaMatriculaModulo
            JOIN M_Matricula ON PK_Matricula	= fk_matricula
            JOIN M_ofertaTurnoModulo ON pk_ofertaTurnoModulo = fk_ofertaTurnoModulo
            JOIN M_OfertaModular ON pk_ofertaModular = fk_ofertaModular
            JOIN C_matrizModular ON pk_matrizModular = fk_matrizModular
            WHERE Nota3PPositiva <> 1 AND PK_Matricula IN ({0})".FormatWith(pMatriculas.ToCsv());

            // This loop must run before the module loop: it creates the list for every requested
            // student, and the module loop only appends to it. Subject names therefore come first
            // in each list.
            using (var t = SQL.Q(BdItem.Eb, q, SQL.EmptyParam))
                foreach (var idAluno in idsAlunos)
                {
                    r[idAluno] = new List<string>();
                    // DataTable.Select filters the rows already fetched, in memory, so each
                    // student costs no further query.
                    foreach (var dr in t.Select(" fk_aluno = {0}".FormatWith(idAluno)))
                    {
                        r[idAluno].Add(dr.Try("nomeextenso", ""));
                    }
                }
            using (var t = SQL.Q(BdItem.Eb, m, SQL.EmptyParam))
            {
                // Module ids are resolved to UFCD names in one batch query rather than one query
                // per row.
                var mNomeModulos = HashModulosUFCD(t.Distinct("fk_modulo"));
                foreach (var idAluno in idsAlunos)
                    foreach (var dr in t.Select(" fk_aluno = {0}".FormatWith(idAluno)))
                    {
                        // A module missing from the Misi lookup adds an empty string rather than
                        // being dropped.
                        var nomeModulo = mNomeModulos.Try(dr.Try("fk_modulo", 0), "");
                        r[idAluno].Add(nomeModulo);
                    }
            }
            return r;
        }

        private static int DaAnoAlunos(IEnumerable<int> idsAlunos, int anoLetivo)
        {
            var q = QUERY_ANO_MATRICULAS.FormatWith(idsAlunos.ToCsv());

            using (var m = SQL.Q(BdItem.Eb, q, SQL.Parameter("anoLetivo", anoLetivo)))
                return m.FirstCell(0);
        }
    }
}
