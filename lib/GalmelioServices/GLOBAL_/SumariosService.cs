/*
 * Finds timetable lessons with no summary written. It reads the year's class keys from Basico, the
 * lessons of the date range from Ident and the summaries of the same range from Basico. It then
 * keeps each lesson whose class is in the year and whose class, discipline, day and start time
 * match no summary. The year filter runs in memory because classes and timetable come from
 * different databases.
 */
using System;
using System.Collections.Generic;
using System.Data;
using System.Linq;
using MilaLia.Core.Extensions.Data;
using Providers = GalmelioDal.SubSonicHelper.Provider.SubsonicProviderHelpers;

namespace GalmelioServices.GLOBAL_
{
    public class SumariosService
    {
        /// <summary>A timetable lesson (H_Horario) that has no summary written for it.</summary>
        public class EventoEmFalta
        {
            public int HorarioId { get; set; }
            public DateTime Dia { get; set; }
            public string HoraInicio { get; set; }
            public int TurmaId { get; set; }
            public int DisciplinaId { get; set; }
            public int ProfessorId { get; set; }
            public string Professor { get; set; }
        }

        /// <summary>
        /// The lessons of the year's classes between the two dates (of one teacher, or of all when
        /// <paramref name="pkProfessor"/> is 0) with no summary (P_ProfessorSumario) for the same
        /// class, discipline, day and start time.
        /// </summary>
        public List<EventoEmFalta> GetEventosEmFalta(DateTime dataInicio, DateTime dataFim, int anoLectivo, int pkProfessor)
        {
            // A set gives constant-time membership checks in the final filter.
            var turmas = new HashSet<int>(Bd.Q(Providers.Basico, "select PK_Turma from M_Turma where AnoLectivo = @ano", "ano", anoLectivo).Distinct("PK_Turma"));
            // A teacher key of 0 keeps every teacher. Lessons without a discipline or teacher are
            // left out, and the left join keeps a lesson whose teacher row is missing. The column
            // aliases match EventoEmFalta's property names.
            var aulas = Bd.Q(Providers.Ident, "select h.PK_Horario HorarioId, h.Dia, h.HoraInicio, h.FK_Turma TurmaId, h.FK_Disciplina DisciplinaId, h.FK_Professor ProfessorId, p.Nome Professor " +
                "from H_Horario h left join P_Professor p on p.PK_Professor = h.FK_Professor " +
                "where h.Dia between @inicio and @fim and h.FK_Disciplina > 0 and h.FK_Professor > 0 and (@professor = 0 or h.FK_Professor = @professor)",
                "inicio", dataInicio.Date, "fim", dataFim, "professor", pkProfessor).ToTypedList<EventoEmFalta>();
            var sumarios = new HashSet<string>(Bd.Q(Providers.Basico, "select FK_Turma, FK_Disciplina, DataSumario, HoraInicio from P_ProfessorSumario where DataSumario between @inicio and @fim",
                "inicio", dataInicio.Date, "fim", dataFim).Rows.Cast<DataRow>()
                .Select(r => Chave(r.Try("FK_Turma", 0), r.Try("FK_Disciplina", 0), r.Try("DataSumario", DateTime.MinValue), r.Try("HoraInicio", ""))));
            return aulas.Where(a => turmas.Contains(a.TurmaId) && !sumarios.Contains(Chave(a.TurmaId, a.DisciplinaId, a.Dia, a.HoraInicio))).ToList();
        }

        private static string Chave(int turma, int disciplina, DateTime dia, string horaInicio)
        {
            // Example: class 12, discipline 7, a day of 5 Oct 2015 at 14:30 and start " 08:30"
            // give "12|7|20151005|08:30". The time of day is dropped and the start is trimmed, but
            // "8:30" and "08:30" still give different keys.
            return turma + "|" + disciplina + "|" + dia.Date.ToString("yyyyMMdd") + "|" + (horaInicio ?? "").Trim();
        }
    }
}
