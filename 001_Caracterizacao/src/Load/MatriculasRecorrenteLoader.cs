/*
 * Builds and runs the characterization query over a school year's enrolments on the Caracterizacao
 * connection. The query joins class, enrolment, year and student tables from two databases whose
 * names are resolved at runtime, plus nationality, kinship, employment and education lookups.
 * Fetch narrows the rows to a list of process numbers and, optionally, one class, then makes the
 * result writable. GetConfigBasePropieties runs the same query only to read its column names.
 * Columns prefixed LOAD_HELPER_ carry identifiers, and the zero or empty placeholder columns are
 * returned unfilled.
 */
using System;
using System.Collections.Generic;
using System.Data;
using System.Data.SqlClient;
using System.Linq;
using MilaLia.Core;
using MilaLia.Core.Extensions;
using MilaLia.Core.Extensions.Collections;
using MilaLia.Core.Extensions.Data;
using MilaLia.Core.Shared;

namespace Caracterizacao.Load
{
	class MatriculasRecorrenteLoader
	{

        /// <summary>
        /// {0} and {1} take the database names and {2} a comma-separated list of process numbers.
        /// Placeholders are cast to varchar(4000) or varchar(50) so the columns can later hold text
        /// longer than the empty literal. Ages divide the day difference by 365.242199 and floor
        /// it, so 3650 days gives 9.993 and an age of 9. Enrolment lines whose FK_SituacaoMatricula
        /// is 6 are excluded.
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
    NacEE.Nacionalidade 'Nacionalidade Encarregado de Educação' ,
	NacMae.Nacionalidade 'Nacionalidade Mãe' ,
	NacPai.Nacionalidade 'Nacionalidade Pai' ,
	floor(datediff(day, I.NASCIMENTO, convert(datetime, '15-09-' + convert(varchar, T.AnoLectivo), 105))/365.242199) [Idade 15 Set],
	floor(datediff(day, I.NASCIMENTO, convert(datetime, '31-12-' + convert(varchar, T.AnoLectivo), 105))/365.242199) [Idade 31 Dez],
	A.NomeAbreviadoParaTurma LOAD_HELPER_Ano, 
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
from {0}.dbo.M_Turma T 
    inner join {0}.dbo.M_OfertaCurricular ON T.PK_Turma = M_OfertaCurricular.FK_Turma 
	inner join {0}.dbo.M_OfertaTurno ON M_OfertaCurricular.PK_OfertaCurricular = M_OfertaTurno.FK_OfertaCurricular 
	inner join {0}.dbo.M_LinhaMatricula LM ON M_OfertaTurno.PK_OfertaTurno = LM.FK_OfertaTurno 
	inner join {0}.dbo.M_Matricula AS M ON LM.FK_Matricula = M.PK_Matricula 
	inner join {1}.dbo.D_NomeAnoEscolar A on T.FK_Ano  = A.PK_NomeAnoEscolar 
	inner join {1}.dbo.I_IdentAluno I on M.FK_Aluno = I.PK_IdentAluno 
	left outer join Nacionalidade_MISI Nac on I.ID_Nacionalidade = Nac.PK_NacionalidadeMISI 
	left outer join Nacionalidade_MISI NacMae on I.ID_Nacionalidade_Mae = NacMae.PK_NacionalidadeMISI 
	left outer join Nacionalidade_MISI NacPai on I.ID_Nacionalidade_Pai = NacPai.PK_NacionalidadeMISI
	left outer join SituacaoMatricula SitMat on LM.FK_SituacaoMatricula  = SitMat.PK_SituacaoMatricula
	left outer join SituacaoEmprego_MISI SitEmpPai on I.ID_SituacaoEmp_Pai = SitEmpPai.PK_SituacaoEmpregoMISI 
	left outer join SituacaoEmprego_MISI SitEmpMae on I.ID_SituacaoEmp_Mae = SitEmpMae.PK_SituacaoEmpregoMISI 
	left outer join FormacaoAcademica_MISI FormAcadPai on I.Codigo_Nivel_Pai = FormAcadPai.Pk_FormacaoAcademicaMISI 
	left outer join FormacaoAcademica_MISI FormAcadMae on I.Codigo_Nivel_Mae = FormAcadMae.Pk_FormacaoAcademicaMISI 
	left outer join {1}.dbo.D_EncarregadoEducacao EE on M.EncarregadoEducacao = EE.Pk_EncarregadoEducacao
	left outer join Parentesco_MISI PEE on EE.Tipo = PEE.ID
    left outer join Nacionalidade_MISI NacEE on EE.FK_Nacionalidade =  NacEE.PK_NacionalidadeMISI
	left outer join SituacaoEmprego_MISI SitEmpEE on EE.FK_SituacaoEmprego = SitEmpEE.PK_SituacaoEmpregoMISI
	left outer join FormacaoAcademica_MISI FormAcadEE on EE.FK_FormacaoProfissional = FormAcadEE.Pk_FormacaoAcademicaMISI 
where T.AnoLectivo = @anoLetivo and I.NumeroProcesso in({2}) and LM.FK_SituacaoMatricula <> 6 ";

		/// <summary>
		/// Same as the three-argument overload with idTurma 0, which adds no class filter.
		/// </summary>
		public static DataTable Fetch(IEnumerable<int> processos, int anoLetivo)
		{
            return Fetch(processos, anoLetivo, 0);
		}

		public static DataTable Fetch(IEnumerable<int> processos, int anoLetivo, int idTurma)
		{
            // An empty list would render as "in()", which SQL Server rejects, so it is replaced by
            // a single 0.
            if (processos.Count() == 0)
            {
                processos = new[] { 0 };
            };

			// Counts processos a second time through ToCsv, so a lazily built sequence is
			// enumerated twice.
			var q = FETCH_ALUNOS.FormatWith(SQL.GetBdName(BdItem.Inovar), SQL.GetBdName(BdItem.CAF), processos.ToCsv());
           
            var parameters = new List<SqlParameter>();
            
            // Only a positive idTurma appends the class filter and its parameter; zero or negative
            // returns every class in the year.
            if (idTurma > 0) 
            {
                q = q + " and T.pk_turma = @idTurma";
                parameters.Add(SQL.Parameter("idTurma", idTurma));
            }

            var t = SQL.Q(BdItem.Caracterizacao, q,  SQL.Parameter("anoLetivo", anoLetivo), parameters.ToArray());

            // Clears ReadOnly on every column so callers can write into the placeholder columns of
            // the returned rows.
            foreach (var c in t.ColumnNames()) t.Columns[c].ReadOnly = false;
                
			return t;
		}


        /// <summary>
        /// Returns the characterization column names the query produces, excluding the LOAD_HELPER_
        /// identifier columns.
        /// </summary>
        public static List<string> GetConfigBasePropieties()
        {
            // Uses process list "1" and year 0 only to obtain the result schema; the rows are not
            // used.
            var dt = SQL.Q(BdItem.Caracterizacao, FETCH_ALUNOS.FormatWith(SQL.GetBdName(BdItem.Inovar), SQL.GetBdName(BdItem.CAF), 1),  SQL.Parameter("anoLetivo", 0));
            foreach (var c in dt.ColumnNames().Where(n => n.StartsWith("LOAD_HELPER_"))) dt.Columns.Remove(c);
            return dt.ColumnNames();
        }
	}
}
