/*
 * Plain data carriers for classes and timetable cells. Each constructor copies its arguments into
 * same-named settable properties without checks, so null strings and zero keys pass through
 * unchanged. A DTOHorario owns a list of DTOHorarioAgrupado entries that starts empty and is
 * filled by the code that merges cells.
 */
using System;
using System.Collections.Generic;

namespace InovarServices.DALDTOs
{
    /// <summary>
    /// A class row. In TurmaService.Get_ListaTurmas, Nome is set to the year-and-letter label, so
    /// FK_Ano 7 with Designacao "A" gives Nome "7º A".
    /// </summary>
    public class DTOTurmas
    {
        public DTOTurmas(int pkTurma, int fkAno, string designacao, string nome)
        {
            PK_Turma = pkTurma;
            FK_Ano = fkAno;
            Designacao = designacao;
            Nome = nome;
        }

        public int PK_Turma { get; set; }
        public int FK_Ano { get; set; }
        public string Designacao { get; set; }
        public string Nome { get; set; }
    }

    /// <summary>One teacher's entry among the timetable cells merged into one DTOHorario.</summary>
    public class DTOHorarioAgrupado
    {
        /// <summary>
        /// The arguments are positional, and fkProfessor and fkSala are adjacent ints. Swapping
        /// them still compiles, so callers must keep this order.
        /// </summary>
        public DTOHorarioAgrupado(int pkHorario, int fkProfessor, int fkSala, string professor, int fkProfessorActividadeNaoLectiva)
        {
            PK_Horario = pkHorario;
            FK_Professor = fkProfessor;
            FK_Sala = fkSala;
            Professor = professor;
            FK_ProfessorActividadeNaoLectiva = fkProfessorActividadeNaoLectiva;
        }

        public int PK_Horario { get; set; }
        public int FK_Professor { get; set; }
        public int FK_Sala { get; set; }
        public string Professor { get; set; }
        public int FK_ProfessorActividadeNaoLectiva { get; set; }
    }

    /// <summary>A timetable cell (H_Horario) with the names of its class, discipline, room and teacher.</summary>
    public class DTOHorario
    {
        /// <summary>
        /// Long runs of same-typed positional arguments sit side by side, such as fkProfessor
        /// through fkSala and linha then coluna. A swapped pair compiles silently, so each call
        /// must match this exact order.
        /// </summary>
        public DTOHorario(int pkHorario, DateTime dia, string horaInicio, string horaTermo, int numeroTurno, string grupoApoio,
            int fkProfessor, int fkTurma, int fkDisciplina, int fkGrupoOpcaoDisciplinar, int fkActividadeNaoLectiva, int fkSala,
            string siglaDisciplina, string sala, int linha, int coluna, string professor, string actividadeNaoLectiva, string disciplina,
            int fkTipoDisciplina, string nomeTurma, string turma, int fkProfessorActividadeNaoLectiva)
        {
            PK_Horario = pkHorario;
            Dia = dia;
            HoraInicio = horaInicio;
            HoraTermo = horaTermo;
            NumeroTurno = numeroTurno;
            GrupoApoio = grupoApoio;
            FK_Professor = fkProfessor;
            FK_Turma = fkTurma;
            FK_Disciplina = fkDisciplina;
            FK_GrupoOpcaoDisciplinar = fkGrupoOpcaoDisciplinar;
            FK_ActividadeNaoLectiva = fkActividadeNaoLectiva;
            FK_Sala = fkSala;
            SiglaDisciplina = siglaDisciplina;
            Sala = sala;
            Linha = linha;
            Coluna = coluna;
            Professor = professor;
            ActividadeNaoLectiva = actividadeNaoLectiva;
            Disciplina = disciplina;
            FK_TipoDisciplina = fkTipoDisciplina;
            NomeTurma = nomeTurma;
            Turma = turma;
            FK_ProfessorActividadeNaoLectiva = fkProfessorActividadeNaoLectiva;
            // Agrupado starts as an empty list rather than null, so code can add merged entries
            // right after construction without a null check.
            Agrupado = new List<DTOHorarioAgrupado>();
        }

        public int PK_Horario { get; set; }
        public DateTime Dia { get; set; }
        public string HoraInicio { get; set; }
        public string HoraTermo { get; set; }
        public int NumeroTurno { get; set; }
        public string GrupoApoio { get; set; }
        public int FK_Professor { get; set; }
        public int FK_Turma { get; set; }
        public int FK_Disciplina { get; set; }
        public int FK_GrupoOpcaoDisciplinar { get; set; }
        public int FK_ActividadeNaoLectiva { get; set; }
        public int FK_Sala { get; set; }
        public string SiglaDisciplina { get; set; }
        public string Sala { get; set; }
        public int Linha { get; set; }
        public int Coluna { get; set; }
        public string Professor { get; set; }
        public string ActividadeNaoLectiva { get; set; }
        public string Disciplina { get; set; }
        public int FK_TipoDisciplina { get; set; }
        public string NomeTurma { get; set; }
        public string Turma { get; set; }
        public int FK_ProfessorActividadeNaoLectiva { get; set; }
        /// <summary>
        /// The private setter stops outside code from replacing the list object, though its
        /// contents can still be added to or cleared freely.
        /// </summary>
        public List<DTOHorarioAgrupado> Agrupado { get; private set; }
    }
}
