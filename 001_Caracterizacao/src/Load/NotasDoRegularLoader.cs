/*
 * Counts negative grades and lists the subjects with negative grades per student for one school
 * year. The public entry points first call AlunosSecundario, which takes the highest year among
 * the students' enrolments in that school year and checks it against 14, 15 and 16. For secondary
 * students the data is read straight from the grade tables in the Ies database. For the other case
 * the service's final scores are fetched per enrolment, and a final grade below 3 counts as
 * negative. Student ids are inlined into each SQL text as a comma list, while the school year is
 * passed as a parameter.
 */
using System;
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
  public class NotasDoRegularLoader
  {
    /// <summary>
    /// Returns a single value, the highest fk_ano across all the listed students' enrolments; {0}
    /// receives the id list.
    /// </summary>
    public const string QUERY_ANO_MATRICULAS = @"
select max(fk_ano)
    from M_Matricula 
    inner join m_turma 
    on pk_turma = fk_turma 
 where fk_aluno in ({0}) and anoLectivo = @anoLetivo";

    /// <summary>
    /// Counts grade rows per student for evaluation ids 2, 4 and 5; students without such rows
    /// produce no row.
    /// </summary>
    public const string QUERY_NEGATIVAS_SECUNDARIO = @"select fk_aluno , count(pk_linhamatriculanotassecundario) as negativas
   from m_turma
   inner join m_matricula on pk_turma = fk_turma
   inner join m_linhamatricula on pk_matricula = fk_matricula
   inner join m_linhamatriculanotas on pk_linhamatricula = fk_linhamatricula
   inner join m_linhamatriculanotassecundario on pk_linhamatriculanota = fk_linhamatriculanotas
where fk_aluno in ({0}) and AnoLectivo = @anoLetivo and FK_Avaliacao IN (2, 4, 5)
group by fk_aluno";

    /// <summary>
    /// A group that spans several years is routed by its highest year alone.
    /// </summary>
    public static Dictionary<int, int> GetNegativas( IEnumerable< int > idsAlunos ,int anoLetivo)
    {
      var result = new Dictionary<int, int>();

      if ( AlunosSecundario ( idsAlunos , anoLetivo ) )
        return DaNegativasSecundario ( idsAlunos , anoLetivo );

      return DaNegativasBasico ( idsAlunos, anoLetivo ) ;
    }

    public static Dictionary<int, List<string>> DaDisciplinasComNegativas ( IEnumerable<int> idsAlunos , int anoLetivo )
    {
      if ( AlunosSecundario ( idsAlunos , anoLetivo ) )
        return DaDisciplinasComNegativasSecundario ( idsAlunos , anoLetivo );

      return DaDisciplinasComNegativasBasico ( idsAlunos , anoLetivo );
    }

    public static Dictionary<int , int > DaNegativasSecundario(IEnumerable<int> idsAlunos, int anoLetivo)
    {
      var result = new Dictionary<int, int>();

      var dt = SQL.Q ( BdItem.Ies , QUERY_NEGATIVAS_SECUNDARIO.FormatWith(idsAlunos.ToCsv()) , SQL.Parameter("anoLetivo" , anoLetivo ) ) ;

      foreach (DataRow row in dt.Rows)
      {
        var aluno = row.Try("fk_aluno", 0);
        var count = row.Try("negativas", 0);

        // Students with no counted row are left out of the result instead of being mapped to 0.
        result[aluno] = count;
      }

      return result;
    }

    public static Dictionary<int, List<string>> DaDisciplinasComNegativasSecundario ( IEnumerable<int> idsAlunos , int anoLetivo )
    {
      var result = new Dictionary<int, List<string>>();

      // Every requested student starts with an empty list, so students with no failing subject
      // still appear and the Add below always finds its key.
      idsAlunos.ToList ().ForEach( x => result[ x ] = new List < string >() );

      var query =
        @"select fk_aluno , NomeExtenso
                       from m_turma
                       inner join m_matricula on pk_turma = fk_turma
                       inner join m_linhamatricula on pk_matricula = fk_matricula
                       inner join m_linhamatriculanotas on pk_linhamatricula = fk_linhamatricula
                       inner join m_linhamatriculanotassecundario on pk_linhamatriculanota = fk_linhamatriculanotas
                       inner join M_OfertaTurno on PK_OfertaTurno = FK_OfertaTurno
                       inner join M_OfertaCurricular on PK_OfertaCurricular = FK_OfertaCurricular
                       inner join C_MatrizCurricular on PK_MatrizCurricular  = FK_MatrizCurricular 
                       inner join C_Disciplina on PK_Disciplina  = FK_Disciplina 
                    where fk_aluno in ({0}) and AnoLectivo = @anoLetivo and FK_Avaliacao IN (2, 4, 5)";
      // Returns one row per matching grade row, each with the subject's full name.
      var dt = SQL.Q ( BdItem.Ies , query.FormatWith( idsAlunos.ToCsv() ) , SQL.Parameter("anoLetivo" , anoLetivo ) ) ;

      foreach (DataRow row in dt.Rows)
      {
        var aluno = row.Try("fk_aluno", 0);
        var disciplina = row.Try ( "NomeExtenso" , "" );

        result[aluno].Add(disciplina);
      }

      return result;
    }

    public static Dictionary<int , int > DaNegativasBasico ( IEnumerable<int> idsAlunos, int anoLetivo )
    {
      var result = new Dictionary<int, int>();

      var ws = new ExamesService();
      // One GetFinalScore call is made per enrolment row that this query returns.
      var matriculaQuery = @"select pk_matricula , fk_aluno  from m_matricula 
join m_turma  on fk_turma = pk_turma
where fk_aluno in ({0}) and anoLectivo = @anoLetivo".FormatWith( idsAlunos.ToCsv());

      using (  var dt = SQL.Q ( BdItem.Ies , matriculaQuery , SQL.Parameter("anoLetivo" , anoLetivo)))
      {
        foreach (DataRow row in dt.Rows)
        {
          var fkAluno = row.Try("fk_aluno", 0);
          var fkMatricula = row.Try("pk_matricula", 0);
          // Counts the scores whose NotaFinal is numeric and parses below 3, so grades '2', '4',
          // '1' give 2. If a student has several enrolments in the year, the last row read
          // overwrites the earlier ones.
          result[fkAluno] = ws.GetFinalScore(fkMatricula).Where ( x => x.NotaFinal.IsNumeric () && int.Parse(x.NotaFinal) < 3 ).Count();
        }
      }

      return result;
    }

    /// <summary>
    /// Maps subject ids to their full names; with no ids it returns an empty map without querying.
    /// </summary>
    static Dictionary<int , string > HashDisciplinas(IEnumerable<int> idsDisciplinas)
    {
      var result  = new Dictionary<int, string > ();

      if (idsDisciplinas.Count () == 0)
        return result;

      var query = "select * from c_disciplina where pk_disciplina in({0})";

      var dt = SQL.Q(BdItem.Ies, query.FormatWith(idsDisciplinas.ToCsv()), SQL.EmptyParam);

      foreach (DataRow row in dt.Rows)
      {
        result[row.Try("pk_disciplina" , 0)] = row.Try( "NomeExtenso" , "" ); ;
      }

      return result;
    }

    public static Dictionary<int , List<string >> DaDisciplinasComNegativasBasico ( IEnumerable<int> idsAlunos, int anoLetivo )
    {
      var result = new Dictionary<int, List<string >>();

      var ws = new ExamesService();
      var matriculaQuery = @"select pk_matricula , fk_aluno  from m_matricula 
join m_turma  on fk_turma = pk_turma
where fk_aluno in ({0}) and anoLectivo = @anoLetivo".FormatWith(idsAlunos.ToCsv());

      using (var dt = SQL.Q(BdItem.Ies, matriculaQuery, SQL.Parameter("anoLetivo", anoLetivo)))
      {
        foreach (DataRow row in dt.Rows)
        {
          var fkAluno = row.Try("fk_aluno", 0);
          var fkMatricula = row.Try("pk_matricula", 0);
          // This path requires IsInteger before parsing; the filtered ids are enumerated later,
          // inside HashDisciplinas.
          var exameComNegativa = ws.GetFinalScore(fkMatricula).Where(x => x.NotaFinal.IsInteger() && int.Parse(x.NotaFinal) < 3).Select(x => x.PK_Disciplina);

          // Only the names are kept. Repeated subject ids collapse into one dictionary key, and
          // ids missing from c_disciplina are dropped.
          result[fkAluno] = HashDisciplinas ( exameComNegativa ).Select( x => x.Value ).ToList();
        }
      }

      return result;
    }

    public static bool AlunosSecundario(IEnumerable<int> idsAlunos, int anoLetivo)
    {
      var anosSecundario =new int[] {14,15,16}.ToList();

      // True only when the highest enrolment year of the group is 14, 15 or 16.
      return anosSecundario.Contains(DaAnoAlunos(idsAlunos, anoLetivo));
    }

    private static int DaAnoAlunos(IEnumerable<int> idsAlunos, int anoLetivo)
    {
      const int anoColumn = 0;
      var dataTable = SQL.Q(BdItem.Ies, QUERY_ANO_MATRICULAS.FormatWith(idsAlunos.ToCsv()), SQL.Parameter("anoLetivo", anoLetivo));

      // Reads column 0 of the max query's result as an int.
      return dataTable.FirstCell < int >(anoColumn);
    }
  }
}
