/*
 * Builds the per-student enrolment table from the vocational database and fills in its retention
 * columns. Fetch formats FETCH_ALUNOS with two database names and the process numbers, can narrow
 * it to one class, and runs it. It then passes the distinct student ids to the retention loaders
 * and writes counts and a JSON list into each row. GetConfigBasePropieties runs the same query
 * only to read its column names, dropping the LOAD_HELPER_ columns.
 */
using System.Data;
using Caracterizacao.DAL;
using MilaLia.Core;
using MilaLia.Core.Shared;
using MilaLia.Core.Extensions;
using Caracterizacao.Extensions;
using MilaLia.Core.Extensions.Collections;
using ServiceStack.Text;
using MilaLia.Core.Extensions.Data;
using System.Data.SqlClient;
using System.Collections.Generic;
using System.Linq;
namespace Caracterizacao.Load
{
    class MatriculasProfissionalLoader
    {
        /// <summary>
        /// Template for FormatWith: {0} is the database holding I_IdentAluno, {1} the
        /// comma-separated process numbers placed inside IN(...), and {2} the database holding the
        /// *_MISI lookup tables. The retention and subject columns are selected as 0 or empty casts
        /// so the table already has them for Fetch to overwrite. Each age divides the days from
        /// birth to 15 September or 31 December of the school year by a mean year length and floors
        /// the result. Style 105 reads the built date as dd-mm-yyyy.
        /// </summary>
        public const string FETCH_ALUNOS = @"select distinct 
    I.Pk_IdentAluno LOAD_HELPER_IDAluno ,
    M.Pk_Matricula LOAD_HELPER_IDMatricula,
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
    A.PK_NomeAnoEscolar LOAD_HELPER_IDAno, 
    NacEE.Nacionalidade 'Nacionalidade Encarregado de Educação' ,
	NacMae.Nacionalidade 'Nacionalidade Mãe' ,
	NacPai.Nacionalidade 'Nacionalidade Pai' ,
	floor(datediff(day, I.NASCIMENTO, convert(datetime, '15-09-' + convert(varchar, T.AnoLectivo), 105))/365.242199) [Idade 15 Set],
	floor(datediff(day, I.NASCIMENTO, convert(datetime, '31-12-' + convert(varchar, T.AnoLectivo), 105))/365.242199) [Idade 31 Dez],
	A.Designacao LOAD_HELPER_Ano, 
	case when M.EscalaoAse = '<S/D>' then '' else M.EscalaoAse end [Escalão ASE] ,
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
from M_Turma T 
    inner join M_OfertaCurricular oc ON T.PK_Turma = oc.FK_Turma 
	inner join M_OfertaTurno ot ON oc.PK_OfertaCurricular = ot.FK_OfertaCurricular 
	inner join M_LinhaMatricula LM ON ot.PK_OfertaTurno = LM.FK_OfertaTurno 
	inner join M_Matricula AS M ON LM.FK_Matricula = M.PK_Matricula 
	inner join D_NomeAnoEscolar A on T.FK_Ano  = A.PK_NomeAnoEscolar 
	inner join {0}.dbo.I_IdentAluno I on M.FK_Aluno = I.PK_IdentAluno 
	left outer join {2}.dbo.Nacionalidade_MISI Nac on I.ID_Nacionalidade = Nac.PK_NacionalidadeMISI 
	left outer join {2}.dbo.Nacionalidade_MISI NacMae on I.ID_Nacionalidade_Mae = NacMae.PK_NacionalidadeMISI 
	left outer join {2}.dbo.Nacionalidade_MISI NacPai on I.ID_Nacionalidade_Pai = NacPai.PK_NacionalidadeMISI
	left outer join D_SituacaoMatricula SitMat on LM.FK_SituacaoMatricula  = SitMat.PK_SituacaoMatricula
	left outer join {2}.dbo.SituacaoEmprego_MISI SitEmpPai on I.ID_SituacaoEmp_Pai = SitEmpPai.PK_SituacaoEmpregoMISI 
	left outer join {2}.dbo.SituacaoEmprego_MISI SitEmpMae on I.ID_SituacaoEmp_Mae = SitEmpMae.PK_SituacaoEmpregoMISI 
	left outer join {2}.dbo.FormacaoAcademica_MISI FormAcadPai on I.Codigo_Nivel_Pai = FormAcadPai.Pk_FormacaoAcademicaMISI 
	left outer join {2}.dbo.FormacaoAcademica_MISI FormAcadMae on I.Codigo_Nivel_Mae = FormAcadMae.Pk_FormacaoAcademicaMISI 
	left outer join D_EncarregadoEducacao EE on M.EncarregadoEducacao = EE.Pk_EncarregadoEducacao
	left outer join D_ParentescoMISI PEE on EE.Tipo = PEE.ID
    left outer join {2}.dbo.Nacionalidade_MISI NacEE on EE.FK_Nacionalidade =  NacEE.PK_NacionalidadeMISI
	left outer join {2}.dbo.SituacaoEmprego_MISI SitEmpEE on EE.FK_SituacaoEmprego = SitEmpEE.PK_SituacaoEmpregoMISI
	left outer join {2}.dbo.FormacaoAcademica_MISI FormAcadEE on EE.FK_FormacaoProfissional = FormAcadEE.Pk_FormacaoAcademicaMISI 
where T.AnoLectivo = @anoLetivo and LM.FK_SituacaoMatricula <> 6 and I.NumeroProcesso in({1})";

        /// <summary>
        /// Passes idTurma 0, so no class filter is added.
        /// </summary>
        public static DataTable Fetch(IEnumerable<int> processos, int anoLetivo)
        {
            return Fetch(processos, anoLetivo, 0);
        }

        public static DataTable Fetch(IEnumerable<int> processos, int anoLetivo, int idTurma)
        {
            // An empty IN () list is invalid SQL, so an empty list is replaced by a single 0 to
            // keep the query well formed.
            if (processos.Count() == 0)
            {
                processos = new[] { 0 };
            }

            var sql = FETCH_ALUNOS.FormatWith(SQL.GetBdName(BdItem.GestaoEvolutivo), processos.ToCsv(), SQL.GetBdName(BdItem.ProfissionalGestao));
            var parameters = new List<SqlParameter>();

            if (idTurma > 0)
            {
                // Appended after the existing WHERE conditions, so the class filter applies only
                // when idTurma is positive.
                sql += " and T.pk_turma = @idTurma";
                parameters.Add( SQL.Parameter("idTurma" , idTurma));
            }

            var dt = SQL.Q(BdItem.Profissional, sql, SQL.Parameter("anoLetivo", anoLetivo), parameters.ToArray()) ;

            var inscritos = dt.Distinct("LOAD_HELPER_IDAluno");
            // Only the first distinct LOAD_HELPER_IDAno value is used. If the students span
            // several year levels, retentions in the current level are all checked against that
            // one level.
            var anoLectivoTurmaAtual = dt.Distinct("LOAD_HELPER_IDAno").FirstOrDefault();
            var hashRetencoesAno = RetencoesProfissionalLoader.HashHistoricoAno(inscritos, anoLectivoTurmaAtual);
            var hashRetencoes = RetencoesProfissionalLoader.HashHistoricoGlobal(inscritos);
            var hashAnosRetencoes = RetencoesRegularLoader.HashAnosHistoricoGlobal(inscritos);



            // Merges each student's years from hashAnosRetencoes into hashRetencoes. For example,
            // if hashRetencoes holds ["7"] for student 12 and hashAnosRetencoes holds ["9"], the
            // merged list is ["7","9"], so that student's "Nº de retenções" becomes 2.
            foreach (var item in hashAnosRetencoes)
            {
                var temp = hashRetencoes.Try(item.Key, new List<string>());
                temp.AddRange(item.Value);
                hashRetencoes[item.Key] = temp;
            }

            foreach (var name in dt.ColumnNames())
            {
                // Clearing ReadOnly on every column lets the row assignments below write into the
                // placeholder columns.
                dt.Columns[name].ReadOnly = false;
            }


            foreach (DataRow row in dt.Rows)
            {
                // A student missing from a hash falls back to an empty list, which gives counts of
                // 0 and "[]" as the JSON.
                var idAluno = row.Try("LOAD_HELPER_IDAluno", 0);
                row["Nº de retenções"] = hashRetencoes.Try(idAluno, new List<string>()).Count;
                row["Ano de escolaridade das retenções"] = JsonSerializer.SerializeToString(hashRetencoes.Try(idAluno, new List<string>()));
                row["Retenções no ano de escolaridade atual"] = hashRetencoesAno.Try(idAluno, new List<int>()).Count();
            }

            return dt;
        }

        public static List<string> GetConfigBasePropieties()
        {
            // Runs the query with process list 1 and year 0 only to get its columns; the rows are
            // ignored.
            var dt = SQL.Q(BdItem.Profissional, FETCH_ALUNOS.FormatWith(SQL.GetBdName(BdItem.GestaoEvolutivo), 1, SQL.GetBdName(BdItem.ProfissionalGestao)), SQL.Parameter("anoLetivo", 0));
            foreach (var column in dt.ColumnNames().Where(n => n.StartsWith("LOAD_HELPER_")))
            {
                dt.Columns.Remove(column);
            }

            // Returns the column names left after the removal, which are the base properties a
            // configuration can offer.
            return dt.ColumnNames();
        }


    }
}
