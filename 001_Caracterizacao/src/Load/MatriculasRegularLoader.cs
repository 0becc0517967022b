/*
 * Builds the per-student characterization table for the regular track. Fetch runs one query that
 * returns a row per enrollment with demographic and family columns plus placeholder columns. It
 * then calls the discipline, retention and grade loaders once with the student and enrollment ids
 * from that result. Finally it fills the placeholders row by row from the dictionaries and sets
 * those loaders return. Columns prefixed LOAD_HELPER_ carry the ids the loop needs, and
 * GetConfigBasePropieties runs the same query to list every other column name.
 */
namespace Caracterizacao.Load
{
    using Caracterizacao.Config;

    using System;
    using System.Collections.Generic;
    using System.Linq;
    using System.Data;
    using ServiceStack.Text;
    using MilaLia.Core.Shared;
    using MilaLia.Core.Extensions;
    using MilaLia.Core;
    using MilaLia.Core.Extensions.Collections;
    using MilaLia.Core.Extensions.Data;

    internal class MatriculasRegularLoader
    {
        public const string FETCH_ALUNOS = @"select distinct 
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
	floor(datediff(day, EE.DataNascimento, convert(datetime, '15-09-' + convert(varchar, T.AnoLectivo), 105))/365.242199) [Idade Encarregado de Educação],
	SitEmpPai.SituacaoEmp [Sit. Emprego do Pai],
	FormAcadPai.FormacaoAcademica [Form. Académica do Pai],
	floor(datediff(day, I.DataNascimento_Pai, convert(datetime, '15-09-' + convert(varchar, T.AnoLectivo), 105))/365.242199) [Idade Pai],
	SitEmpMae.SituacaoEmp [Sit. Emprego da Mãe],
	FormAcadMae.FormacaoAcademica [Form. Académica da Mãe],
	floor(datediff(day, I.DataNascimento_Mae, convert(datetime, '15-09-' + convert(varchar, T.AnoLectivo), 105))/365.242199) [Idade Mãe],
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
where T.AnoLectivo = @anoLetivo and I.NumeroProcesso in({2}) and M.FK_SituacaoDaMatricula in (1,2,4,6)";

        /// <summary>
        /// An idTurma of 0 fails the idTurma &gt; 0 test, so no class filter is added.
        /// </summary>
        public static DataTable Fetch(IEnumerable<int> processos, int anoLetivo)
        {
            return Fetch(processos, anoLetivo, 0);
        }
        
        public static DataTable Fetch(IEnumerable<int> processos, int anoLetivo, int idTurma)
        {
            // SQL Server rejects an empty IN () list, so a lone 0 keeps the query valid when no
            // process numbers are given.
            if (processos.Count() == 0) {
                processos = new[] { 0 };
			}
            var fetch = FETCH_ALUNOS.FormatWith(SQL.GetBdName(BdItem.Regular), SQL.GetBdName(BdItem.AlunosRegular), processos.ToCsv());
            var list = new List<System.Data.SqlClient.SqlParameter>();
            if (idTurma > 0)
            {
                // Appending works because FETCH_ALUNOS ends in its WHERE clause, so this becomes
                // one more AND condition; the class id travels as a parameter, not inline.
                fetch += " and T.pk_turma = @idTurma";
                list.Add(SQL.Parameter("idTurma", idTurma));
            }


            var table = SQL.Q(BdItem.Misi, fetch, SQL.Parameter("anoLetivo", anoLetivo), list.ToArray());

            // Enrollment ids key the discipline lookups and student ids key the retention and
            // grade lookups; each loader is called once for the whole table rather than per row.
            var alunosMatriculas = table.Distinct("LOAD_HELPER_IDMatricula");
            var alunos = table.Distinct("LOAD_HELPER_IDAluno");

            var portuguesLinguaNaoMaterna = DisciplinasMatriculaLoader.FetchAlunoPortuguesLinguaNaoMaterna(alunosMatriculas);
            var ensinoArticulado = DisciplinasMatriculaLoader.FetchEnsinoArticulado(alunosMatriculas);
            var grupos = DisciplinasMatriculaLoader.HashGruposOpcaoDisciplinar(alunosMatriculas);


            // Retenções
            var retencoes = RetencoesRegularLoader.HashHistoricoAno(alunos, anoLetivo);
            var retencoesTotal = RetencoesRegularLoader.HashHistoricoGlobal(alunos);
            // anoLetivo - 1 makes the negative count and the subject list refer to the preceding
            // school year.
            var negativas = NotasDoRegularLoader.GetNegativas(alunos, anoLetivo - 1);
            var disciplinasNegativas = NotasDoRegularLoader.DaDisciplinasComNegativas(alunos, anoLetivo - 1);
            var retencoesAnos = RetencoesRegularLoader.HashAnosHistoricoGlobal(alunos);


            // The loop below writes into the placeholder columns, so every column is made writable
            // first.
            foreach (var n in table.ColumnNames())
                table.Columns[n].ReadOnly = false;

            foreach (DataRow dr in table.Rows)
            {
                var idMatricula = dr.Try("LOAD_HELPER_IDMatricula", 0);
                var idAluno = dr.Try("LOAD_HELPER_IDAluno", 0);
                var anoAluno = dr.Try("LOAD_HELPER_IDNivel", 0);
                
                // Each enrollment's option groups arrive as (name, code) pairs. A code found in
                // the LEI, LEII or LEIII set writes the name into that language column, and a
                // later pair matching the same set replaces an earlier one. An enrollment with no
                // entry gets an empty list and keeps the blank placeholder.
                var vs = grupos.Try<int, List<Tuple<string, int>>>(idMatricula, new List<Tuple<string, int>>());
                foreach (var item in vs)
                {
                    if (Caracterizacao.Helpers.Vars.LEI.Contains(item.Item2))
                        dr["LE(I)"] = item.Item1;
                    if (Caracterizacao.Helpers.Vars.LEII.Contains(item.Item2)) 
                        dr["LE(II)"] = item.Item1;
                    if (Caracterizacao.Helpers.Vars.LEIII.Contains(item.Item2)) 
                        dr["LE(III)"] = item.Item1;
                }

                // Retenções
                var retencoesAnoAtual = 0;
                // HashHistoricoAno lists one level per enrollment over the current and three
                // previous years, the current one included, so matches minus one are the repeats:
                // levels [7, 7, 7] with current level 7 give 2.
                if (retencoes.ContainsKey(idAluno))
                    retencoesAnoAtual = retencoes[idAluno].Where(ano => ano == anoAluno).Count() - 1;

                dr["Portugues lingua não materna"] = (portuguesLinguaNaoMaterna.Contains(idAluno)) ? "Sim" : "Não";
                // A listed student with no entry at the current level yields -1 above, which is
                // written as 0.
                dr["Retenções no ano de escolaridade atual"] = (retencoesAnoAtual < 0) ? 0 : retencoesAnoAtual;
                // Students missing from a dictionary get 0 or an empty list by default.
                dr["Nº de retenções"] = retencoesTotal.Try(idAluno, 0);
                dr["Ensino articulado"] = (ensinoArticulado.Contains(idMatricula)) ? "Sim" : "Não";
                
                dr["Nº de negativas no ano anterior"] = negativas.Try(idAluno, 0);
                // The subject and retention-year lists are stored as JSON text, so a student with
                // none gets "[]".
                dr["Disciplinas com negativa (no secundário, CIF negativa) no ano anterior"]  = JsonSerializer.SerializeToString(disciplinasNegativas.Try(idAluno, new List<string>()));
                dr["Ano de escolaridade das retenções"] = JsonSerializer.SerializeToString(retencoesAnos.Try(idAluno, new List<string>()));


            }
            return table;
        }

        /// <summary>
        /// Runs FETCH_ALUNOS with process list 1 and year 0, ignores the rows and removes the
        /// LOAD_HELPER_ columns. It returns the remaining column names, which are the columns Fetch
        /// returns apart from those helpers.
        /// </summary>
        public static List<string> GetConfigBasePropieties() {
            var table = MilaLia.Core.SQL.Q(MilaLia.Core.Shared.BdItem.Misi, FETCH_ALUNOS.FormatWith(SQL.GetBdName(BdItem.Regular), SQL.GetBdName(BdItem.AlunosRegular), 1), SQL.Parameter("anoLetivo", 0));
            foreach (var n in table.ColumnNames().Where(n => n.StartsWith("LOAD_HELPER_"))) table.Columns.Remove(n);
            return table.ColumnNames();
        }
      
    }
}
