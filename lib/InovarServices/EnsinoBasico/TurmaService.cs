using System.Collections.Generic;
using System.Linq;
using InovarDal.DALENSINOBASICO;
using InovarServices.DALDTOs;
using SubSonic;

namespace InovarServices.EnsinoBasico
{
    public class TurmaService
    {
        /// <summary>The class's year and letter, e.g. "7º A".</summary>
        public string DaNomeAnoTurma(int pkTurma)
        {
            var turma = new Turma(pkTurma);
            return turma.IsNew ? "" : turma.Fk_Ano + "º " + turma.Designacao;
        }

        /// <summary>The classes with the given keys, in the order of the keys.</summary>
        public List<DTOTurmas> Get_ListaTurmas(IEnumerable<int> pksTurma, int pkEscola)
        {
            var pks = pksTurma.ToList();
            var turmas = new TurmaCollection().Where(Turma.Columns.Pk_Turma, Comparison.In, pks).Load().ToDictionary(t => t.Pk_Turma);
            return pks.Where(turmas.ContainsKey).Select(pk => new DTOTurmas(turmas[pk].Pk_Turma, turmas[pk].Fk_Ano, turmas[pk].Designacao, DaNomeAnoTurma(pk))).ToList();
        }
    }
}
