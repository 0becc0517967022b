/*
 * Builds the characterisation records for a class. The constructor registers the five connection
 * strings on SQL, and GetCaracterizacaoTurma picks the enrolment loader that matches the teaching
 * type, then turns each returned row into a CaraterizacaoAluno with identification fields and the
 * extra answers from DadosExtraService. Because the fetches go through SQL and BdItem, a Loader
 * has to be constructed before GetCaracterizacaoTurma is called.
 */
using System.Collections.Generic;
using System.Data;
using System.Linq;
using Caracterizacao.Config;
using Caracterizacao.Helpers;
using Caracterizacao.ObjectPersister;
using Caracterizacao.ViewLogic;
using MilaLia.Core;
using MilaLia.Core.Extensions.Collections;
using MilaLia.Core.Extensions.Data;
using MilaLia.Core.Shared;
using InovarServices.EnsinoBasico;

namespace Caracterizacao.Load
{
    public class Loader
    {
        public Loader(string cnnIdent, string cnnMisi, string cnnRegular, string cnnProfissional, string cnnRecorrente)
        {
            SQL.SetConnectionString(BdItem.Ident, cnnIdent);
            SQL.SetConnectionString(BdItem.Misi, cnnMisi);
            SQL.SetConnectionString(BdItem.Eb, cnnRegular);
            SQL.SetConnectionString(BdItem.Ep, cnnProfissional);
            SQL.SetConnectionString(BdItem.Cl, cnnRecorrente);
        }

        public IEnumerable<CaraterizacaoAluno> GetCaracterizacaoTurma(IEnumerable<int> processos, int anoLetivo, TipoDeEnsino tipoDeEnsino, string idQuestionario)
        {
            // Overload for callers that have no class id; it delegates with idTurma set to 0.
            return GetCaracterizacaoTurma(processos, anoLetivo, tipoDeEnsino, idQuestionario, 0);
        }

        public IEnumerable<CaraterizacaoAluno> GetCaracterizacaoTurma(IEnumerable<int> processos, int anoLetivo, TipoDeEnsino tipoDeEnsino, string idQuestionario, int idTurma)
        {
            var m = new List<CaraterizacaoAluno>();

            DataTable t;
            // Regular teaching and any type not listed here fall to the default branch; the Profij
            // loader takes no class id, so idTurma is ignored for it.
            switch (tipoDeEnsino)
            {
                case TipoDeEnsino.Profissional:
                    t = MatriculasProfissionalLoader.Fetch(processos, anoLetivo, idTurma);
                    break;
                case TipoDeEnsino.Profij:
                    t = MatriculasProfijLoader.Fetch(processos, anoLetivo);
                    break;
                case TipoDeEnsino.Recorrente:
                    t = MatriculasRecorrenteLoader.Fetch(processos, anoLetivo, idTurma);
                    break;
                default:
                    t = MatriculasRegularLoader.Fetch(processos, anoLetivo, idTurma);
                    break;
            }

            var lColuns = new List<string>();
            // Columns prefixed LOAD_HELPER_ are kept out of the identification fields, but
            // LOAD_HELPER_Processo is still read below as the process number that keys both the
            // extras lookup and the record.
            foreach (var i in t.ColumnNames().Where(x => !x.StartsWith("LOAD_HELPER_")))
                lColuns.Add(i);

            foreach (DataRow dr in t.Rows)
                m.Add(new CaraterizacaoAluno(
                    IdentificacaoToDictionary(dr, lColuns),
                    ExtrasToDictonary(DadosExtraService.GetExtras(dr.Try("LOAD_HELPER_Processo", ""), anoLetivo, idQuestionario)), dr.Try("LOAD_HELPER_Processo", "")));
            return m;
        }

        private Dictionary<string, string> IdentificacaoToDictionary(DataRow dr, IEnumerable<string> lColumns)
        {
            var d = new Dictionary<string, string>();
            foreach (var s in lColumns)
                d[s] = dr.Try(s);

            return d;
        }

        private Dictionary<string, string> ExtrasToDictonary(IEnumerable<LinhaDadosExtra> l)
        {
            var d = new Dictionary<string, string>();
            // Null entries are skipped, and when two entries share a property name the later
            // answer overwrites the earlier one.
            foreach (var i in l.Where(x => x != null))
                d[i.Propriadade] = i.Resposta;

            return d;
        }
    }
}
