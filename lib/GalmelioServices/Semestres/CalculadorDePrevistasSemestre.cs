using System.Collections.Generic;
using System.Data;
using System.Linq;
using MilaLia.Core.Extensions.Data;
using Providers = GalmelioDal.SubSonicHelper.Provider.SubsonicProviderHelpers;

namespace GalmelioServices.Semestres
{
    /// <summary>Planned lessons of a class by discipline when the school works in semesters.</summary>
    public static class CalculadorDePrevistasSemestre
    {
        public class Momento
        {
            public int momento { get; set; }
            public int numero { get; set; }
        }

        public class Prevista
        {
            public int disciplinaId { get; set; }
            public List<Momento> momentos { get; set; }
        }

        /// <summary>
        /// One entry per discipline offered to the class, with its planned lessons in the 1st and
        /// 2nd semester (the offers' first and second planned-lesson columns); null when the class
        /// has no offer.
        /// </summary>
        public static List<Prevista> GetListaDisciplinasTurma(int turmaId)
        {
            var dt = Bd.Q(Providers.Basico, "select mz.FK_Disciplina, sum(isnull(ot.Previstas1P, 0)) S1, sum(isnull(ot.Previstas2P, 0)) S2 " +
                "from M_OfertaCurricular oc join M_OfertaTurno ot on ot.FK_OfertaCurricular = oc.PK_OfertaCurricular " +
                "join C_MatrizCurricular mz on mz.PK_MatrizCurricular = oc.FK_MatrizCurricular " +
                "where oc.FK_Turma = @turma group by mz.FK_Disciplina", "turma", turmaId);
            if (dt.Rows.Count == 0) return null;
            return dt.Rows.Cast<DataRow>().Select(r => new Prevista
            {
                disciplinaId = r.Try("FK_Disciplina", 0),
                momentos = new List<Momento>
                {
                    new Momento { momento = 1, numero = r.Try("S1", 0) },
                    new Momento { momento = 2, numero = r.Try("S2", 0) }
                }
            }).ToList();
        }
    }
}
