/*
 * Holds data classes for related students and a set of permission flags whose derived properties
 * combine the four stored booleans.
 */
namespace galnevex.Services.Models
{
    public class AlunoRelacionadoSimples
    {
        public int Id { get; set; }
        public int IdAluno { get; set; }
        public int IdAlunoRelacionado { get; set; }
        public bool Deleted { get; set; }
    }

    public class AlunoRelacionado : AlunoRelacionadoSimples
    {
        public string NomeAluno { get; set; }
        public int Processo { get; set; }
        public string Parentesco { get; set; }
        public string Turma { get; set; }
        public string Situacao { get; set; }
    }

    public class ConfigPermissao
    {
        public bool Criar { get; set; }
        public bool Editar { get; set; }
        public bool Apagar { get; set; }
        public bool SoConsulta { get; set; }

        /// <summary>
        /// Any single flag makes the item visible; e.g. setting only SoConsulta gives Visivel true
        /// but Gravar and AcessoTotal false.
        /// </summary>
        public bool Visivel
        {
            get
            {
                return Criar || Editar || Apagar || SoConsulta;
            }

        }

        public bool AcessoTotal
        {
            get
            {
                // SoConsulta plays no part here, so AcessoTotal needs all three of Criar, Editar
                // and Apagar.
                return Criar && Editar && Apagar;
            }

        }

        public bool Gravar
        {
            get
            {
                return Criar || Editar;
            }

        }


    }
}
