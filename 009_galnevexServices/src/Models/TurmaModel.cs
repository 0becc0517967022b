/*
 * Plain data classes for a student row and for a class; the full class model extends the simple
 * one and adds year, school and their names to the id and App.
 */
using MilaLia.Core.Shared;
using MilaLia.Core.Shared.Extensions;
using Newtonsoft.Json;

namespace galnevex.Services.Models
{
    public class AlunoModel
    {
        public int IdAluno { get; set; }
        public int IdTurma { get; set; }
        public string Ano { get; set; }
        public string Turma { get; set; }
        public int Processo { get; set; }
        public string Nome { get; set; }
    }


    /// <summary>
    /// TurmaModel inherits IdTurma and App from here.
    /// </summary>
    public class TurmaSimplesModel
    {
        public int IdTurma { get; set; }
        public AppItem App { get; set; }
    }



    public class TurmaModel: TurmaSimplesModel
    {
        public int IdAno { get; set; }
        public int IdEscola { get; set; }
        public string Turma { get; set; }
        public string Ano { get; set; }
        public string Escola { get; set; }
    }
}
