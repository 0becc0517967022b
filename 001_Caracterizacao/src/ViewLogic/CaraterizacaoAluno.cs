/*
 * Holds one student's characterization as two string maps, one of enrolment data and one of extra
 * data, plus the process number, and answers lookups across both maps.
 */
using System.Collections;
using System.Collections.Generic;
using System.Data;
using System.Dynamic;
using System.Linq;
using System.Linq.Expressions;
using Caracterizacao.Config;
using Caracterizacao.Extensions;
using Caracterizacao.Load;
using MilaLia.Core.Extensions.Collections;

namespace Caracterizacao.ViewLogic
{
    public class CaraterizacaoAluno
    {
        public Dictionary<string, string> CaratericaoMatricula;
        public Dictionary<string, string> CaratericaoExtra;
        public string Processo;
        public CaraterizacaoAluno(Dictionary<string, string> cm, Dictionary<string, string> ce, string processo)
        {
            Processo = processo;
            CaratericaoMatricula = cm;
            CaratericaoExtra = ce;
        }

        /// <summary>
        /// Lists only the enrolment keys. GetPropriadadesVazias returns those keys whose value is
        /// null or empty.
        /// </summary>
        public IEnumerable<string> Propriadades()
        {
            return CaratericaoMatricula.Select(x => x.Key);
        }

        public IEnumerable<string> GetPropriadadesVazias()
        {
            return CaratericaoMatricula.Where(x => string.IsNullOrEmpty(x.Value)).Select(x => x.Key);
        }

        /// <summary>
        /// Prefers the enrolment value and falls back to the extra map when that value is missing
        /// or empty. For example, an empty "Sexo" in the enrolment map and "Feminino" in the extra
        /// map yields "Feminino"; when neither map has a value, the result is "".
        /// </summary>
        public string Valor(string nomePropriadade)
        {
            var valor = CaratericaoMatricula.Try(nomePropriadade, "");
            if (valor == "")
                valor = CaratericaoExtra.Try(nomePropriadade, "");
            return valor;
        }

    }

}
