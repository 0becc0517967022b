/*
 * Stores and rebuilds each student's extra questionnaire answers per school year through
 * Persister, under a key built from year and process number. Stored lines keep only Propriadade
 * and Resposta. GetExtras and Get merge them with the ConfigService questions, adding blank
 * answers for unanswered questions and copying labels, ordering, type and options onto every line.
 * A second key per student holds a flag that controls whether an already answered questionnaire
 * may be submitted again. SaveExtrasAndSetSubmetido saves the answers and clears that flag.
 */
using System.Collections.Generic;
using System.Linq;
using Caracterizacao.Config;
using Caracterizacao.Helpers;

namespace Caracterizacao.ObjectPersister
{
    public class DadosExtraService
    {
        private const string KEY_PERFIX = "CaratericaoExtra";
        private const string DELIMITER = "#";

        /// <summary>
        /// For process "123" in year 2020 the key is "2020#CaratericaoExtra#123".
        /// </summary>
        private static string BuildKey(string numeroProcesso, int anoLetivo)
        {
            return string.Concat(anoLetivo, DELIMITER, KEY_PERFIX, DELIMITER, numeroProcesso);
        }

        /// <summary>
        /// Counts as answered whenever a list is stored under the key, regardless of how many lines
        /// it holds.
        /// </summary>
        public static bool QuestionarioRespondido(string numeroProcesso, int anoLetivo)
        {
            var extras = Persister.DeSerializeModel<List<LinhaDadosExtra>>(BuildKey(numeroProcesso, anoLetivo));
            return extras != null;
        }

        /// <summary>
        /// A student who has not answered may always answer; otherwise the stored resubmission flag
        /// decides.
        /// </summary>
        public static bool AlunoPodeResponderQuestionario(string numeroProcesso, int anoLetivo)
        {
            var respondido = QuestionarioRespondido(numeroProcesso, anoLetivo);
            if (!respondido) return true;
            return GetIfAlunoCanSubmeterNovamente(numeroProcesso, anoLetivo);
        }

        /// <summary>
        /// Merges stored answers with the questions from GetQuestions and returns only lines whose
        /// property is among those questions and which have a category.
        /// </summary>
        public static List<LinhaDadosExtra> GetExtras(string numeroProcesso, int anoLetivo, string idQuestionario)
        {
            var config = new ConfigService(anoLetivo);
            var extras = Persister.DeSerializeModel<List<LinhaDadosExtra>>(BuildKey(numeroProcesso, anoLetivo));
            if (extras == null) extras = new List<LinhaDadosExtra>();

            var allProps = config.GetQuestions(idQuestionario);
            // Lazily evaluated, so each later Contains call re-runs Select and Distinct over
            // allProps.
            var nomesProps = allProps.Select(x => x.Propriadade).Distinct();

            foreach (var prop in allProps)
            {
                // Matches by property name. If two questions share a property, both update the
                // same line, and the later question's metadata wins.
                var extra = extras.FirstOrDefault(x => x.Propriadade == prop.Propriadade);
                if (extra == null)
                {
                    extra = new LinhaDadosExtra {Resposta = ""};
                    extras.Add(extra);
                }
                extra.OrdemCategoria = prop.OrdemDaCategoria;
                extra.Legenda = prop.Legenda;
                extra.Propriadade = prop.Propriadade;
                extra.Categoria = prop.Categoria;
                extra.Ordem = prop.Ordem;
                // Reset on every call. Only option-type questions get their list below, so other
                // types end with an empty list.
                extra.OpcoesRespostas = new List<string>();
                extra.TipoResposta = prop.TipoResposta;
                extra.Ativo = prop.Ativo;
                extra.ToEdit = prop.PodeSerPreenchidoPeloUtilizador;


                if (prop.TipoResposta == TiposResposta.Opcoes || prop.TipoResposta == TiposResposta.OpcoesMultiplas)
                {
                    extra.OpcoesRespostas = prop.Opcoes;
                }
            }

            // Drops stored answers for properties no longer configured, and any line whose
            // category was never set.
            return extras.Where(x => x.Categoria != null && nomesProps.Contains(x.Propriadade)).ToList();
        }

        /// <summary>
        /// Unlike GetExtras, merges with GetAllProperties, also formats interval options, and
        /// returns every stored line, including ones whose property is no longer configured.
        /// </summary>
        public static List<LinhaDadosExtra> Get(string numeroProcesso, int anoLetivo, string idQuestionario)
        {
            var config = new ConfigService(anoLetivo);
            var extras = Persister.DeSerializeModel<List<LinhaDadosExtra>>(BuildKey(numeroProcesso, anoLetivo));
            if (extras == null) extras = new List<LinhaDadosExtra>();

            foreach (var prop in config.GetAllProperties(idQuestionario))
            {
                var extra = extras.FirstOrDefault(x => x.Propriadade == prop.Propriadade);
                if (extra == null)
                {
                    extra = new LinhaDadosExtra { Resposta = "" };
                    extras.Add(extra);
                }
                extra.OrdemCategoria = prop.OrdemDaCategoria;
                extra.Legenda = prop.Legenda;
                extra.Propriadade = prop.Propriadade;
                extra.Categoria = prop.Categoria;
                extra.Ordem = prop.Ordem;
                extra.OpcoesRespostas = new List<string>();
                extra.TipoResposta = prop.TipoResposta;
                extra.Ativo = prop.Ativo;
                extra.ToEdit = prop.PodeSerPreenchidoPeloUtilizador;


                if (prop.TipoResposta == TiposResposta.Opcoes || prop.TipoResposta == TiposResposta.OpcoesMultiplas)
                {
                    extra.OpcoesRespostas = prop.Opcoes;
                }
                else if(prop.TipoResposta == TiposResposta.Itervalos)
                {
                    // Each interval pair becomes text such as "[0 , 10]" for key 0 and value 10.
                    extra.OpcoesRespostas = prop.Intervalo.Select(x => "[" + x.Key + " , " + x.Value + "]").ToList();
                }
            }

            return extras;
        }

        /// <summary>
        /// Groups GetExtras lines by category. The dictionary's insertion order follows
        /// OrdemCategoria, because Distinct keeps first occurrence, and lines inside each group
        /// follow Ordem.
        /// </summary>
        public static Dictionary<string, List<LinhaDadosExtra>> GetExtrasAgrupados(string numeroProcesso, int anoLetivo, string idQuestionario)
        {
            var extras = GetExtras(numeroProcesso, anoLetivo, idQuestionario);
            var dic = new Dictionary<string, List<LinhaDadosExtra>>();

            var categorias = extras.OrderBy(x => x.OrdemCategoria).Select(x => x.Categoria).Distinct();
            foreach (var c in categorias.Where(x => x != null)) dic[c] = new List<LinhaDadosExtra>();
            // Safe to index because GetExtras removes lines with a null category and every
            // remaining category got a list above.
            foreach (var linha in extras.OrderBy(x => x.Ordem)) dic[linha.Categoria].Add(linha);

            return dic;
        }

        /// <summary>
        /// Overwrites the student's whole stored list for that year. Only Propriadade and Resposta
        /// are kept.
        /// </summary>
        public static void SaveExtras(string numeroProcesso, int anoLetivo, List<LinhaDadosExtra> d)
        {
            Persister.SerializeModel(d, BuildKey(numeroProcesso, anoLetivo));
        }

        /// <summary>
        /// Stores an empty list rather than removing the key.
        /// </summary>
        public static void DeleteExtras(string numeroProcesso, int anoLetivo)
        {
            SaveExtras(numeroProcesso, anoLetivo, new List<LinhaDadosExtra>());
        }

        /// <summary>
        /// Saves the answers first, then clears the resubmission flag so a new submission is
        /// blocked until it is set again.
        /// </summary>
        public static void SaveExtrasAndSetSubmetido(string numeroProcesso, int anoLetivo, List<LinhaDadosExtra> d)
        {
            SaveExtras(numeroProcesso, anoLetivo, d);
            SetSubmetido(numeroProcesso, anoLetivo);
        }

        public static bool GetIfAlunoCanSubmeterNovamente(string numeroProcesso, int anoLetivo)
        {
            var conf = GetDadosExtraConfigAluno(numeroProcesso, anoLetivo);
            return conf.PodeSubmeterNovamente;
        }

        /// <summary>
        /// Reads the per-student flag record, returning a new default instance when none is stored.
        /// </summary>
        private static LinhaDadosExtraConfigAluno GetDadosExtraConfigAluno(string numeroProcesso, int anoLetivo)
        {
            var linha = Persister.DeSerializeModel<LinhaDadosExtraConfigAluno>(BuildKeyConfigAluno(numeroProcesso, anoLetivo));
            if (linha == null) linha = new LinhaDadosExtraConfigAluno();
            return linha;
        }

        /// <summary>
        /// Read-modify-write of the flag record under its own key; the answer list is untouched.
        /// </summary>
        public static void SetPodeSubmeterNovamente(string numeroProcesso, int anoLetivo, bool pode)
        {
            var linha = GetDadosExtraConfigAluno(numeroProcesso, anoLetivo);
            if (linha != null) linha.PodeSubmeterNovamente = pode;
            Persister.SerializeModel(linha, BuildKeyConfigAluno(numeroProcesso, anoLetivo));
        }

        /// <summary>
        /// Inverts the stored flag. Starts from the default instance when nothing is stored yet.
        /// </summary>
        public static void TogglePodeSubmeterNovamente(string numeroProcesso, int anoLetivo)
        {
            var linha = GetDadosExtraConfigAluno(numeroProcesso, anoLetivo);
            if (linha != null) linha.PodeSubmeterNovamente = !linha.PodeSubmeterNovamente;
            Persister.SerializeModel(linha, BuildKeyConfigAluno(numeroProcesso, anoLetivo));
        }

        public static void SetSubmetido(string numeroProcesso, int anoLetivo)
        {
            SetPodeSubmeterNovamente(numeroProcesso, anoLetivo, false);
        }

        public static string GetTextoEnquadramento(int anoLetivo, string idQuestionario)
        {
            return new ConfigService(anoLetivo).GetTextoEnquadramento(idQuestionario);
        }

        /// <summary>
        /// Separate prefix keeps the flag record apart from the answer list for the same year and
        /// process number.
        /// </summary>
        private static string BuildKeyConfigAluno(string numeroProcesso, int anoLetivo)
        {
            return string.Concat(anoLetivo, DELIMITER, "CaracterizacaoExtraConfigAluno", DELIMITER, numeroProcesso);
        }
    }
}
