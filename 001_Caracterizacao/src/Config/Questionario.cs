/*
 * Plain data shape for a named questionnaire, identified by ID, and its list of Pergunta.
 */
using System.Collections.Generic;

namespace Caracterizacao.Config
{
    public class Questionario
    {

        public string ID { get; set; }
        public string Nome { get; set; }
        public List<Pergunta> Perguntas { get; set; }

    }
}
