/*
 * Counts the answers that the students of a class gave to one questionnaire and shapes those
 * counts into grouped display lines. Each constructor loads two things into fields: the
 * questionnaire's questions for the school year, and the per-student characterisation records from
 * the loader. Every other method reads these two fields. GetLines walks each category of questions
 * and picks a counting method by answer type: single options, multiple options stored as JSON
 * string arrays, numeric ranges or plain label lists. It then orders the counts, adds totals or
 * means, and merges multi-question "Outros" legends into one line.
 */
using Caracterizacao.Config;
using Caracterizacao.Helpers;
using MilaLia.Core.Extensions.Collections;
using MilaLia.Core.Extensions.Statistical;
using ServiceStack.Text;
using System;
using System.Collections.Generic;
using System.Linq;
using System.Linq.Expressions;

namespace Caracterizacao.ViewLogic
{
    public class CaraterizacaoTurma
    {
        private int AnoLetivo;
        /// <summary>
        /// Per-student records, loaded once by the constructor; every counting method returns an
        /// empty result when this is null or empty.
        /// </summary>
        private IEnumerable<CaraterizacaoAluno> Caraterizacoes;
        /// <summary>
        /// Questions of the selected questionnaire; GetLines changes their Opcoes lists in place.
        /// </summary>
        private IEnumerable<Pergunta> Configuration;

        public CaraterizacaoTurma(string cnnIdent, string cnnMisi, string cnnRegular, string cnnProfissional, string cnnRecorrente, IEnumerable<int> lProcessos, int anoLetivo,Helpers.TipoDeEnsino tipoDeEnsino,string idQuestionario)
        {
            var loader = new Load.Loader(cnnIdent, cnnMisi, cnnRegular, cnnProfissional, cnnRecorrente);
            AnoLetivo = anoLetivo;
            // idQuestionario must match a questionnaire in the year's configuration, because
            // Perguntas is read straight from the FirstOrDefault match.
            Configuration = new ConfigService(AnoLetivo).GetConfig().FirstOrDefault(x => x.ID == idQuestionario).Perguntas;
            Caraterizacoes = loader.GetCaracterizacaoTurma(lProcessos, anoLetivo,tipoDeEnsino,idQuestionario);
        }

        /// <summary>
        /// Same as the first constructor, but also passes idTurma to the loader to narrow the
        /// records.
        /// </summary>
        public CaraterizacaoTurma(string cnnIdent, string cnnMisi, string cnnRegular, string cnnProfissional, string cnnRecorrente, IEnumerable<int> lProcessos, int anoLetivo, Helpers.TipoDeEnsino tipoDeEnsino, string idQuestionario,int idTurma)
        {
            var loader = new Load.Loader(cnnIdent, cnnMisi, cnnRegular, cnnProfissional, cnnRecorrente);
            AnoLetivo = anoLetivo;
            Configuration = new ConfigService(AnoLetivo).GetConfig().FirstOrDefault(x => x.ID == idQuestionario).Perguntas;
            Caraterizacoes = loader.GetCaracterizacaoTurma(lProcessos, anoLetivo, tipoDeEnsino, idQuestionario,idTurma);
        }
        
        /// <summary>
        /// Finds the student with the given process number, or returns a new empty dictionary when
        /// there are no records or no match.
        /// </summary>
        public Dictionary<string, string> GetCaraterizacaoAluno(string numeroProcesso) 
        {
            if (Caraterizacoes == null || !Caraterizacoes.Any()) return new Dictionary<string, string>();
            var oCaracterizacao = Caraterizacoes.FirstOrDefault(x => x.Processo == numeroProcesso);
            if (oCaracterizacao == null) return new Dictionary<string, string>();

            // Enrolment values overwrite extra values that share a key; the stored dictionary
            // itself is changed and returned, not a copy.
            foreach (var matricula in oCaracterizacao.CaratericaoMatricula)
                oCaracterizacao.CaratericaoExtra[matricula.Key] = matricula.Value;

            return oCaracterizacao.CaratericaoExtra;
        }

        /// <summary>
        /// Counts how many answers hold each listed option. A value shaped like a JSON array adds
        /// its distinct entries, and any other value adds itself whole. For example, answers
        /// ["A","B"], ["A"] and "C" with options A, B, C give A=2, B=1, C=1. Matching is exact and
        /// case-sensitive, and options not listed are not counted.
        /// </summary>
        private IEnumerable<Tuple<string, int>> ContaMultiplas(string propriadade, List<string> intervalos)
        {
            var lRes=new List<Tuple<string,int>>();
            if (intervalos == null) return lRes;

            List<string> lFilter=new List<string>();

            if (Caraterizacoes == null || !Caraterizacoes.Any()) return lRes;

            var vals=
                Caraterizacoes.Where(x => !x.Valor(propriadade).IsEmpty())
                    .Select(x => x.Valor(propriadade)).ToList();
            foreach (var val in vals)
            {
                // Distinct makes a student count at most once per option, even if their array
                // repeats it.
                lFilter.AddRange(EJson(val) && JsonSerializer.DeserializeFromString<List<string>>(val) != null ? JsonSerializer.DeserializeFromString<List<string>>(val).Distinct() : new[] { val }.ToList());
            }

            foreach (var item in intervalos)
            {
                lRes.Add(Tuple.Create(item, lFilter.Where(x => x == item).Count()));
            }

            return lRes;
        }

        /// <summary>
        /// Groups the non-empty answers case-insensitively, with the group key lowercased, so
        /// "Sim", "sim" and "Não" give ("sim",2) and ("não",1). The result is lazy.
        /// </summary>
        private IEnumerable<Tuple<string, int>> Conta(string propriadade)
        {
            if (Caraterizacoes == null || !Caraterizacoes.Any()) return new List<Tuple<string, int>>();
            var agrup = Caraterizacoes.Where(x => !x.Valor(propriadade).IsEmpty()).Select(x => x.Valor(propriadade)).ToList()
                .GroupBy(x => x.ToLower());

            return agrup.Select(group => Tuple.Create(group.Key, group.Count()));
        }

        /// <summary>
        /// Each pair is a range from key to value. When both ends are integers, the range spans
        /// every integer between them; otherwise it holds just the two strings. For example,
        /// {"10":"12"} sums the groups "10", "11" and "12" under the label "[10 , 12]", and an
        /// equal pair uses the key alone. Without ranges it returns the raw groups.
        /// </summary>
        public IEnumerable<Tuple<string, int>> Conta(string propriadade, Dictionary<string, string> intervalos)
        {
            List<Tuple<string, int>> lValores=new List<Tuple<string, int>>();
            var agrup = Conta(propriadade);
            if (intervalos == null || intervalos.Count()==0) return agrup;

            foreach (var kv in intervalos)
            {
                var range = GetRange(kv.Key.ToString(), kv.Value.ToString());
                lValores.Add(Tuple.Create(kv.Key.ToString() == kv.Value.ToString() ? kv.Key.ToString() : "[" + kv.Key.ToString() + " , " + kv.Value.ToString() + "]",agrup.Where(t => range.Contains(t.Item1)).Sum(v => v.Item2)));
            }
            return lValores;
        }

        /// <summary>
        /// Matches each listed label against the grouped counts without regard to case. Listed
        /// labels with no answers get 0, answers not listed are dropped, and each label keeps the
        /// list's casing.
        /// </summary>
        public IEnumerable<Tuple<string, int>> Conta(string propriadade, List<string> intervalos)
        {
            List<Tuple<string, int>> lValores = new List<Tuple<string, int>>();
            var agrup = Conta(propriadade).ToList();

            if (intervalos == null || intervalos.Count() == 0) return agrup;

            foreach (var kv in intervalos)
            {
                lValores.Add(Tuple.Create(kv, agrup.Where(t => t.Item1.ToLower() == kv.ToLower()).Sum(v => v.Item2)));
            }
            return lValores;
        }

        /// <summary>
        /// Parses only non-empty numeric answers as doubles; used for the mean in GetLines.
        /// </summary>
        public IEnumerable<double> ListaValor(string propriadade)
        {
            if (Caraterizacoes == null || !Caraterizacoes.Any()) return new List<double>();
            return Caraterizacoes.Where(x => !x.Valor(propriadade).IsEmpty() && x.Valor(propriadade).IsNumeric())
                .Select(x => double.Parse(x.Valor(propriadade)));
        }

        /// <summary>
        /// Distinct property names across all student records.
        /// </summary>
        public IEnumerable<String> ListaPropriadades()
        {
            if (Caraterizacoes == null || !Caraterizacoes.Any()) return new List<string>();
            return Caraterizacoes.SelectMany(x => x.Propriadades()).Distinct();
        }

        public List<DataViewLineHolder> GetLines()
        {
            var lOutput = new List<DataViewLineHolder>();
            var lOrdemCategorias = new Dictionary<string, int>();

            // If questions in one category give different category orders, the last one wins.
            foreach (var conf in Configuration)
            {
                lOrdemCategorias[conf.Categoria] = conf.OrdemDaCategoria;
            }

            var pEnquadramento = DefaultConfig.GetPerguntaEnquadramento();

            foreach (var cat in Configuration.Select(x=>x.Categoria).Distinct())
            {
                string cat1 = cat;//closure

                // Distinct legends of aggregatable questions in this category; the framing
                // category never yields legends.
                var lLegendas =
                    Configuration.Where(conf => conf.Categoria == cat1 && conf.ParaAgregacao && conf.Categoria != pEnquadramento.Categoria).Distinct(conf => conf.Legenda);
                var lOrdem = new Dictionary<string, int>();
                foreach (var conf in Configuration.Where(conf => conf.Categoria == cat1))
                {
                    lOrdem[conf.Propriadade] = conf.Ordem;
                }
                var lDataViewLines = new List<DataViewLine>();
                var ind = "";
                foreach (var leg in lLegendas)
                {
                    // Only active questions sharing this legend are counted.
                    var pergs = Configuration.Where(conf => conf.Categoria != pEnquadramento.Categoria && conf.Legenda == leg && conf.Categoria == cat1 && conf.Ativo).ToList();

                    // An "Outros" legend with more than one question becomes a single line. Each
                    // question adds its "Sim" count, labelled by its property name.
                    bool outros = pergs.Count() > 1 && leg == "Outros";

                    var lTuples = new List<Tuple<string, int>>();
                    foreach (var perg in pergs)
                    {
                        var otherItems = new List<Tuple<string, string>>();
                        var items = new List<Tuple<string, int>>();
                        // Observed options are appended to the configuration on every call; the
                        // Distinct below keeps repeated entries from being counted twice.
                        if (perg.Opcoes == null) perg.Opcoes = new List<string>();
                        // Single-option questions are counted against the configured options plus
                        // any entries found inside JSON-array answers.
                        if (perg.TipoResposta == TiposResposta.Opcoes)
                        {
                            perg.Opcoes.AddRange(GetMultiplas(perg.Propriadade).Distinct().ToList());
                            items = OrderBy(perg, Conta(perg.Propriadade, perg.Opcoes.Distinct().ToList()).ToList());
                        }
                        else if (perg.TipoResposta == TiposResposta.OpcoesMultiplas)
                        {
                            perg.Opcoes.AddRange(GetMultiplas(perg.Propriadade).Distinct().ToList());
                            items = OrderBy(perg, ContaMultiplas(perg.Propriadade, perg.Opcoes.Distinct().ToList()).ToList());
                        }
                        else
                        {
                            // Questions the user fills in freely are counted by ranges; the others
                            // are counted by their display-order list.
                            if (perg.PodeSerPreenchidoPeloUtilizador)  
                                items = OrderBy(perg, Conta(perg.Propriadade, perg.Intervalo).ToList());
                            else 
                                items = OrderBy(perg, Conta(perg.Propriadade, perg.OrdemEmLista).ToList());
                        }

                        // Checks for a "Sim" label without regard to case, for the "Outros" merge.
                        var bSim = items.Exists(x => x.Item1.ToLower() == ("Sim").ToLower());

                        if (!outros && perg.ComTotais)
                            otherItems.Add(Tuple.Create("Total", items.Sum(x => x.Item2).ToString()));
                        if (!outros && perg.ComMedia)
                        {
                            // Mean of the numeric answers, formatted with two decimals.
                            otherItems.Add(Tuple.Create("Média", Average.Mean(ListaValor(perg.Propriadade)).ToString("0.00")));
                        }

                        if (outros && bSim) lTuples.Add(Tuple.Create(perg.Propriadade, items.FirstOrDefault(x => x.Item1.ToLower() == ("Sim").ToLower()).Item2));
                        else if (outros && !bSim) lTuples.Add(Tuple.Create(perg.Propriadade, 0));
                        else if(!outros) lDataViewLines.Add(new DataViewLine { Legenda = leg, Items = items, OtherItems = otherItems, Ordem = lOrdem[perg.Propriadade] });

                        // Remembers the last question so the merged "Outros" line can take its
                        // Ordem.
                        ind = perg.Propriadade;
                    }
                    if (outros)
                        lDataViewLines.Add(new DataViewLine { Legenda = leg, Items = lTuples, Ordem = lOrdem[ind] });
                }

                // Categories that produced no lines are left out.
                if (lDataViewLines.Count > 0)
                    lOutput.Add(new DataViewLineHolder { Categoria = cat, ListaDeLinhas = lDataViewLines, Ordem = lOrdemCategorias[cat] });
            }

            // Removes the framing category from the result.
            return lOutput.Where(x => x.Categoria != DefaultConfig.GetPerguntaEnquadramento().Categoria).ToList();
        }

        /// <summary>
        /// Sorts by count descending when OrdemByValue is set. Otherwise, with no explicit order,
        /// it sorts by label descending. Otherwise it follows OrdemEmLista with exact,
        /// case-sensitive matches and drops unlisted labels, so an order ["b","a"] over
        /// (a,1),(b,2),(c,3) gives (b,2),(a,1).
        /// </summary>
        private List<Tuple<string, int>> OrderBy(Pergunta c, List<Tuple<string, int>> lValores)
        {
            if (c.OrdemByValue) return lValores.OrderByDescending(x => x.Item2).ToList();

            if (c.OrdemEmLista == null || c.OrdemEmLista.Count() == 0)
            {
                return lValores.OrderByDescending(x => x.Item1).ToList();
            }
            else
            {
                List<Tuple<string, int>> lTuples=new List<Tuple<string, int>>();

                foreach (var ordem in c.OrdemEmLista)
                    foreach (var tOrd in lValores.Where(x => x.Item1 == ordem))
                        lTuples.Add(tOrd);

                return lTuples;
            }
        }

        /// <summary>
        /// "3","5" gives "3","4","5", and a start above the end gives an empty list. If either end
        /// is not an integer, both strings are returned as they are.
        /// </summary>
        private List<string> GetRange(string start, string end)
        {
            if (!start.IsNumeric() || !end.IsNumeric()) return new List<string> { start, end };

            var l = new List<string>();
            for (var i = int.Parse(start); i <= int.Parse(end); ++i) 
            {
                l.Add(i.ToString());
            }
            return l;
        }

        /// <summary>
        /// Gathers the distinct entries of every answer shaped like a JSON array; other answers add
        /// nothing.
        /// </summary>
        private IEnumerable<string> GetMultiplas(string propriadade)
        {
            if (Caraterizacoes == null || !Caraterizacoes.Any()) return new List<string>();

            var lFilter = new List<string>();

            var vals = Caraterizacoes.Where(x => !x.Valor(propriadade).IsEmpty()).Select(x => x.Valor(propriadade)).ToList();
            foreach (var val in vals)
            {
                var l = JsonSerializer.DeserializeFromString<List<string>>(val);
                if (!EJson(val) || l == null) l = new List<string>();
                lFilter.AddRange(l);
            }

            return lFilter.Distinct();
        }

        /// <summary>
        /// Checks only for surrounding brackets; the content is not validated here.
        /// </summary>
        private bool EJson(string s)
        {
            return s.StartsWith("[") && s.EndsWith("]");
        }
    }
}
