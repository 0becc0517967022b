/*
 * Builds the characterization table for a set of student process numbers in one school year. Fetch
 * runs the FETCH_ALUNOS query across the Local and OPT databases. It then passes the enrolment and
 * student ids from the LOAD_HELPER_ columns to DisciplinasMatriculaLoader, RetencoesRegularLoader
 * and NotasDoProfijLoader, and overwrites the placeholder columns of each row with their results.
 * GetConfigBasePropieties runs the same query only to read its column names, dropping the helper
 * columns, so the list of reportable fields follows the query text.
 */
using Caracterizacao.Helpers;
using MilaLia.Core;
using MilaLia.Core.Shared;
using MilaLia.Core.Extensions;
using MilaLia.Core.Extensions.Collections;
using MilaLia.Core.Extensions.Data;
using ServiceStack.Text;
using System;
using System.Collections.Generic;
using System.Data;
using System.Linq;

namespace Caracterizacao.Load
{
    class MatriculasProfijLoader
    {
        public const string FETCH_ALUNOS =
                         @"select distinct 
    I.Pk_IdentAluno LOAD_HELPER_IDAluno ,
    M.Pk_Matricula LOAD_HELPER_IDMatricula,
    M.Fk_Nivel LOAD_HELPER_IDNivel,
	I.NumeroProcesso LOAD_HELPER_Processo, 
	0  'Retenções no ano de escolaridade atual',
	0  'Nº de retenções',
    0  'Nº de negativas no ano anterior',
    CAST('' AS varchar(4000))   'Disciplinas com negativa (no secundário, CIF negativa) no ano anterior',
    CAST('' AS varchar(4000))   'Ano de escolaridade das retenções',
	CAST('' AS varchar(50)) [LE(I)],
	CAST('' AS varchar(50)) [LE(II)],
	CAST('' AS varchar(50)) [LE(III)],
    CAST('' AS varchar(50)) [Ensino articulado],
	CAST('' AS varchar(50)) [Portugues lingua não materna],
	case when I.SEXO = 'M' then 'Masculino' else 'Feminino' end Sexo,	
	Nac.Nacionalidade Nacionalidade,
    NacEE.Nacionalidade 'Nacionalidade Encarregado de Educação' ,
	NacMae.Nacionalidade 'Nacionalidade Mãe' ,
	NacPai.Nacionalidade 'Nacionalidade Pai' ,
	floor(datediff(day, I.NASCIMENTO, convert(datetime, '15-09-' + convert(varchar, T.AnoLectivo), 105))/365.242199) [Idade 15 Set],
	floor(datediff(day, I.NASCIMENTO, convert(datetime, '31-12-' + convert(varchar, T.AnoLectivo), 105))/365.242199) [Idade 31 Dez],
	A.NomeAbreviadoParaTurma LOAD_HELPER_Ano, 
	M.EscalaoAse [Escalão ASE],
    case when M.AlunoComNEE = 1 then 'Sim' else 'Não' end NEE,
	PEE.Parentesco [Parentesco do Encarregado de Educação],
	SitEmpPai.SituacaoEmp [Sit. Emprego do Pai],
	FormAcadPai.FormacaoAcademica [Form. Académica do Pai],
	SitEmpMae.SituacaoEmp [Sit. Emprego da Mãe],
	FormAcadMae.FormacaoAcademica [Form. Académica da Mãe],
    SitEmpEE.SituacaoEmp [Sit. Emprego do Encarregado de Educação],
    FormAcadEE.FormacaoAcademica [Form. Académica do Encarregado de Educação] ,
    case when   m.TemComputador = 1 then 'Sim' else 'Não' end  'PC' ,
    case when m.TemInternet = 1 then 'Sim' else 'Não' end  'Internet'
from {0}.dbo.M_Turma T 
	inner join {0}.dbo.M_Matricula M on T.PK_Turma = M.FK_Turma 
	inner join {1}.dbo.D_NomeAnoEscolar A on M.FK_Nivel  = A.PK_NomeAnoEscolar 
	inner join {1}.dbo.I_IdentAluno I on M.FK_Aluno = I.PK_IdentAluno 
	left outer join Nacionalidade_MISI Nac on I.ID_Nacionalidade = Nac.PK_NacionalidadeMISI 
	left outer join Nacionalidade_MISI NacMae on I.ID_Nacionalidade_Mae = NacMae.PK_NacionalidadeMISI 
	left outer join Nacionalidade_MISI NacPai on I.ID_Nacionalidade_Pai = NacPai.PK_NacionalidadeMISI
	left outer join SituacaoMatricula SitMat on M.FK_SituacaoDaMatricula = SitMat.PK_SituacaoMatricula
	left outer join SituacaoEmprego_MISI SitEmpPai on I.ID_SituacaoEmp_Pai = SitEmpPai.PK_SituacaoEmpregoMISI 
	left outer join SituacaoEmprego_MISI SitEmpMae on I.ID_SituacaoEmp_Mae = SitEmpMae.PK_SituacaoEmpregoMISI 
	left outer join FormacaoAcademica_MISI FormAcadPai on I.Codigo_Nivel_Pai = FormAcadPai.Pk_FormacaoAcademicaMISI 
	left outer join FormacaoAcademica_MISI FormAcadMae on I.Codigo_Nivel_Mae = FormAcadMae.Pk_FormacaoAcademicaMISI 
	left outer join {1}.dbo.D_EncarregadoEducacao EE on M.Fk_EncarregadoEducacao = EE.Pk_EncarregadoEducacao
	left outer join Parentesco_MISI PEE on EE.Tipo = PEE.ID
    left outer join Nacionalidade_MISI NacEE on EE.FK_Nacionalidade =  NacEE.PK_NacionalidadeMISI
	left outer join SituacaoEmprego_MISI SitEmpEE on EE.FK_SituacaoEmprego = SitEmpEE.PK_SituacaoEmpregoMISI
	left outer join FormacaoAcademica_MISI FormAcadEE on EE.FK_FormacaoProfissional = FormAcadEE.Pk_FormacaoAcademicaMISI 
where T.AnoLectivo = @anoLetivo and I.NumeroProcesso in({2})";

        public static DataTable Fetch(IEnumerable<int> processos, int anoLetivo)
        {
           


            // An empty set is replaced by the single process 0 so the IN list in the query always
            // has one value.
            if (processos.Count() == 0)
            {
                processos = new[] { 0 };
            }

            // The database names are read at call time and substituted into the text; only the
            // year is passed as a parameter.
            var dt = SQL.Q(BdItem.MilaLia, FETCH_ALUNOS.FormatWith(SQL.GetBdName(BdItem.Local), SQL.GetBdName(BdItem.OPT), processos.ToCsv()),
                SQL.Parameter("anoLetivo", anoLetivo));

            var matriculas = dt.Distinct("LOAD_HELPER_IDMatricula");
            var alunos = dt.Distinct("LOAD_HELPER_IDAluno");

            // Lookups keyed by enrolment come first, then student-keyed history and grades; the
            // negatives come from the year before anoLetivo.
            var portuguesLinguaNaoMaterna = DisciplinasMatriculaLoader.FetchAlunoPortuguesLinguaNaoMaterna(matriculas);
            var eas = DisciplinasMatriculaLoader.FetchEnsinoArticulado(matriculas);
            var gruposOpcaoDisciplinar = DisciplinasMatriculaLoader.HashGruposOpcaoDisciplinar(matriculas);

            var historicoAno = RetencoesRegularLoader.HashHistoricoAno(alunos, anoLetivo); 
            var retencoesGLobais = RetencoesRegularLoader.HashHistoricoGlobal(alunos);
            var negativasAnoAnterior = NotasDoProfijLoader.DaDisciplinasComNegativasBasico(alunos, anoLetivo - 1);
            var dicAnosRetencoesGlobal = RetencoesRegularLoader.HashAnosHistoricoGlobal(alunos); 


            // Clears ReadOnly on every column so the assignments below can write into columns the
            // query returns marked read-only.
            foreach (var columnName in dt.ColumnNames())
                dt.Columns[columnName].ReadOnly = false;

            foreach (DataRow row in dt.Rows)
            {
                var idMatricula = row.Try("LOAD_HELPER_IDMatricula", 0);
                var idAluno = row.Try("LOAD_HELPER_IDAluno", 0);

                var anoAluno = row.Try("LOAD_HELPER_IDNivel", 0);

                // Each tuple pairs a discipline name with an id, and the id picks the LE column;
                // when several tuples hit the same column, the last one wins. An enrolment with no
                // entry yields an empty list and leaves the columns blank.
                foreach (var tuplo in gruposOpcaoDisciplinar.Try(idMatricula, new List<Tuple<string, int>>()))
                {
                    if (Vars.LEI.Contains(tuplo.Item2))
                        row["LE(I)"] = tuplo.Item1;

                    if (Vars.LEII.Contains(tuplo.Item2))
                        row["LE(II)"] = tuplo.Item1;

                    if (Vars.LEIII.Contains(tuplo.Item2))
                        row["LE(III)"] = tuplo.Item1;
                }

                int retencoesAnoAtual = 0;

                // Counts history entries equal to the current level and subtracts the first
                // attendance: history 7,7,8 with level 7 gives 2 - 1 = 1. No match gives -1, which
                // is clamped to 0 below, and a student without history keeps 0.
                if (historicoAno.ContainsKey(idAluno))
                    retencoesAnoAtual = historicoAno[idAluno].Where(ano => ano == anoAluno).Count() - 1;

                row["Portugues lingua não materna"] = portuguesLinguaNaoMaterna.Contains(idAluno) ? "Sim" : "Não";
                row["Retenções no ano de escolaridade atual"] = retencoesAnoAtual < 0 ? 0 : retencoesAnoAtual;
                row["Nº de retenções"] = retencoesGLobais.Try(idAluno, 0);
                row["Ensino articulado"] = eas.Contains(idMatricula) ? "Sim" : "Não";
                // Both negative columns read the same list, as a count and as its JSON array text:
                // two disciplines give 2 and ["X","Y"], and none give 0 and [].
                row["Nº de negativas no ano anterior"] = negativasAnoAnterior.Try(idAluno, new List<string>()).Count();
                row["Disciplinas com negativa (no secundário, CIF negativa) no ano anterior"] = JsonSerializer.SerializeToString(negativasAnoAnterior.Try(idAluno, new List<string>()));
                // Retention years are also stored as a JSON array of strings, with an empty list
                // written as [].
                row["Ano de escolaridade das retenções"] = JsonSerializer.SerializeToString(dicAnosRetencoesGlobal.Try(idAluno, new List<string>()));
            }

            return dt;
        }

        /// <summary>
        /// Runs the query with process list 1 and year 0 only to obtain the table's columns; the
        /// rows are not used.
        /// </summary>
        public static List<string> GetConfigBasePropieties()
        {
            var dt = SQL.Q(BdItem.MilaLia, FETCH_ALUNOS.FormatWith(SQL.GetBdName(BdItem.Local), SQL.GetBdName(BdItem.OPT), 1),
                SQL.Parameter("anoLetivo", 0));

            // Helper columns exist only to key the loader results, so they are removed from the
            // reported names.
            foreach (var item in dt.ColumnNames().Where(n => n.StartsWith("LOAD_HELPER_"))) {
            
                dt.Columns.Remove(item);
            }

            return dt.ColumnNames();

        }

    }

}
