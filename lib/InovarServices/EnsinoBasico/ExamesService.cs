using System.Collections.Generic;
using MilaLia.Core;
using MilaLia.Core.Extensions.Data;
using MilaLia.Core.Shared;

namespace InovarServices.EnsinoBasico
{
    /// <summary>
    /// Exam results of basic education (BdItem.Eb): table M_Exame holds one final score per
    /// enrolment and discipline (FK_Matricula, FK_Disciplina, NotaFinal as text: a level such as
    /// "3", or a word such as "Aprovado").
    /// </summary>
    public class ExamesService
    {
        public class NotaFinalExame
        {
            public int PK_Disciplina { get; set; }
            public string NotaFinal { get; set; }
        }

        private const string FinalScoreQuery = @"select PK_Disciplina, NotaFinal
from M_Exame
join C_Disciplina on PK_Disciplina = FK_Disciplina
where FK_Matricula = @idMatricula";

        /// <summary>The final score of each discipline the enrolment sat an exam in.</summary>
        public List<NotaFinalExame> GetFinalScore(int idMatricula)
        {
            return SQL.Q(BdItem.Eb, FinalScoreQuery, SQL.Parameter("idMatricula", idMatricula)).ToTypedList<NotaFinalExame>();
        }
    }
}
