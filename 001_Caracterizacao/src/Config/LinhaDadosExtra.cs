/*
 * Holds one answer line of a student's extra questionnaire. Only Propriadade and Resposta are
 * serialized; every property marked IgnoreDataMember is refilled from configuration by
 * DadosExtraService each time stored lines are loaded.
 */
using System.Collections.Generic;
using System.Runtime.Serialization;
using Caracterizacao.Helpers;

namespace Caracterizacao.Config
{
    public class LinhaDadosExtra
    {
        [IgnoreDataMember]
        public int Ordem { get; set; }

        [IgnoreDataMember]
        public int OrdemCategoria { get; set; }

        [IgnoreDataMember]
        public string Categoria { get; set; }

        [IgnoreDataMember]
        public string Legenda { get; set; }


        [IgnoreDataMember]
        public List<string> OpcoesRespostas { get; set; }

        [IgnoreDataMember]
        public TiposResposta TipoResposta { get; set; }

        /// <summary>
        /// Key that matches a stored answer to its configured question; lines are looked up by this
        /// value.
        /// </summary>
        public string Propriadade { get; set; }
        public string Resposta { get; set; }

        [IgnoreDataMember]
        public bool Ativo { get; set; }

        [IgnoreDataMember]
        public bool ToEdit { get; set; }


    }
}
