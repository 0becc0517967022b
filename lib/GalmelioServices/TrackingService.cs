using Providers = GalmelioDal.SubSonicHelper.Provider.SubsonicProviderHelpers;

namespace GalmelioServices
{
    /// <summary>
    /// The lesson-plan tracking of a school year (P_PlanificacaoTracking of the Basico database):
    /// for each class offer, the lessons planned in its three periods and the summaries given.
    /// </summary>
    public class TrackingService
    {
        /// <summary>Rebuilds the year's tracking rows from the offers and summaries as they stand now.</summary>
        public void BuildTrackingStucture(int anoLectivo)
        {
            Bd.X(Providers.Basico, "delete from P_PlanificacaoTracking where AnoLectivo = @ano", "ano", anoLectivo);
            Bd.X(Providers.Basico, "insert into P_PlanificacaoTracking (AnoLectivo, FK_Turma, FK_OfertaTurno, Previstas, Dadas, CreatedOn) " +
                "select t.AnoLectivo, t.PK_Turma, ot.PK_OfertaTurno, isnull(ot.Previstas1P, 0) + isnull(ot.Previstas2P, 0) + isnull(ot.Previstas3P, 0), " +
                "(select count(*) from P_ProfessorSumario s where s.FK_OfertaTurno = ot.PK_OfertaTurno), getdate() " +
                "from M_Turma t join M_OfertaCurricular oc on oc.FK_Turma = t.PK_Turma join M_OfertaTurno ot on ot.FK_OfertaCurricular = oc.PK_OfertaCurricular " +
                "where t.AnoLectivo = @ano", "ano", anoLectivo);
        }
    }
}
