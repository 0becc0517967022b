/*
 * Loads, repairs and stores the questionnaire configuration for one school year, which Persister
 * keeps under the key prefix, "#" and the year. The constructor stores the year and calls Refesh.
 * Refesh runs the database migrations once per process and reads the saved List<Questionario>,
 * falling back to DefaultConfig when nothing is saved. It then adds a missing framing question and
 * renames an old question label, saving after each of those two steps. The getters read the
 * in-memory list, Save writes a list back under the same year's key, and the static
 * GetAvailableYears finds years by scanning the stored keys.
 */
using System;
using System.Collections.Concurrent;
using System.Collections.Generic;
using System.Linq;
using Caracterizacao.DAL;
using Caracterizacao.ObjectPersister;
using Caracterizacao.Extensions;
using MilaLia.Core.Extensions;
using Caracterizacao.Load;
using Caracterizacao.ViewLogic;
using System.Threading.Tasks;

namespace Caracterizacao.Config
{
    public class ConfigService
    {
        private const string KEY_PERFIX = @"Caraterizacao";
        private const string DELIMITER = "#";

        /// <summary>
        /// Static, so the migration check is shared by every instance in the process and only the
        /// first ConfigService constructed runs UpdateBase.RunMigrations.
        /// </summary>
        private static bool JAVERIFIQUEIAVERSAO;
        int anoLetivo;
        
        List<Questionario> questionarios;

        /// <summary>
        /// Takes each persisted key that starts with the prefix and "#", strips that prefix, and
        /// keeps the suffixes that parse as int. A key ending in "#abc" is skipped. Because of
        /// Parallel.ForEach and the ConcurrentBag, the years come back in no fixed order.
        /// </summary>
        public static IEnumerable<int> GetAvailableYears()
        {
            var keys = Persister.GetKeysLike(KEY_PERFIX + DELIMITER).ToList();
            if (keys == null || !keys.Any())
                return new List<int>();

            var pattern = KEY_PERFIX + DELIMITER;
            var years = new ConcurrentBag<int>();
            Parallel.ForEach(keys, key =>
            {
                var possibleYear = key.Replace(pattern, "");
                int year;
                if (int.TryParse(possibleYear, out year))
                    years.Add(year);
            });

            return years;
        }

        public ConfigService(int anoLectivo)
        {
            this.anoLetivo = anoLectivo;
            // Refesh runs in the constructor so that questionarios is loaded before any getter
            // reads it.
            Refesh();
        }

        string BuildKey()
        {
            return KEY_PERFIX + DELIMITER + anoLetivo;
        }

        void Refesh()
        {
            //para garantir que verifica sempre a versão, 
            // mas só corre em cada demanda.
            if (!JAVERIFIQUEIAVERSAO)
            {
                UpdateBase.RunMigrations();
                JAVERIFIQUEIAVERSAO = true;
            }

            // A null or empty result falls through to the defaults below. The Save in
            // AddEnquadramentoIfNotExists then stores those defaults under this year's key.
            questionarios = Persister.DeSerializeModel<List<Questionario>>(BuildKey());

            //in case there's no config save for this year.
            if (questionarios == null || questionarios.Count == 0)
                questionarios = DefaultConfig.GetQuestionariosDefault();

            AddEnquadramentoIfNotExists();

            UpdatePerguntaDisciplinasComNegativaAnoAnterior();
        }

        /// <summary>
        /// Inserts the framing question at position 0 of each questionnaire that lacks one, and
        /// leaves questionnaires with null Perguntas alone. The whole list is saved even when
        /// nothing changed.
        /// </summary>
        void AddEnquadramentoIfNotExists()
        {
            if (questionarios == null || !questionarios.Any()) return;

            foreach (var q in questionarios)
            {
                if (q.Perguntas == null || q.Perguntas.Any(x => x.IsEnquadramento))
                    continue;

                q.Perguntas.Insert(0, DefaultConfig.GetPerguntaEnquadramento());
            }
            Save(questionarios);
        }

        void UpdatePerguntaDisciplinasComNegativaAnoAnterior()
        {
            if (questionarios == null || !questionarios.Any()) return;

            // Questions that still carry this old property name take the property name and caption
            // of the current default question. All other questions are untouched, and the list is
            // saved afterwards.
            var propriadadeToUpdate = "Disciplinas com negativa no ano anterior";
            var newPergunta = DefaultConfig.GetPerguntaDisciplinasComNegativaAnoAnterior();
            foreach (var q in questionarios)
            {
                if (q.Perguntas == null || !q.Perguntas.Any(x => x.Propriadade == propriadadeToUpdate))
                    continue;

                foreach (var pergunta in q.Perguntas.Where(x => x.Propriadade == propriadadeToUpdate))
                {
                    pergunta.Propriadade = newPergunta.Propriadade;
                    pergunta.Legenda = newPergunta.Legenda;
                }
            }
            Save(questionarios);
        }

        /// <summary>
        /// Returns the live list, so this instance sees any change a caller makes, but the change
        /// is not stored until Save is called.
        /// </summary>
        public List<Questionario> GetConfig()
        {
            return questionarios;
        }

        public void Save(List<Questionario> q)
        {
            Persister.SerializeModel(q, BuildKey());
        }

        public static List<string> DaPropriadadesDefault()
        {
            return MatriculasRegularLoader.GetConfigBasePropieties();
        }

        public List<Pergunta> GetUserProperties(string idDoQuestionario)
        {
            return
                questionarios
                .FirstOrDefault(x => x.ID == idDoQuestionario)
                .Perguntas.Where(x => x.CreatedByUser).ToList();
        }

        public List<Pergunta> GetQuestions(string idDoQuestionario)
        {
            return
                questionarios
                .FirstOrDefault(x => x.ID == idDoQuestionario)
                .Perguntas.Where(x => x.PodeSerPreenchidoPeloUtilizador).ToList();
        }

        /// <summary>
        /// Returns "" when the questionnaire has no questions or no active framing question.
        /// Otherwise it returns the text of the first active framing question.
        /// </summary>
        public string GetTextoEnquadramento(string idDoQuestionario)
        {
            var perguntas = questionarios.FirstOrDefault(x => x.ID == idDoQuestionario).Perguntas;
            if (perguntas == null || !perguntas.Any()) return "";
            var enquadramentoPergunta = perguntas.FirstOrDefault(x => x.IsEnquadramento && x.Ativo);
            if (enquadramentoPergunta == null) return "";

            return enquadramentoPergunta.TextoEnquadramento;
        }

        /// <summary>
        /// ToList gives a new list that holds the same Pergunta objects.
        /// </summary>
        public List<Pergunta> GetAllProperties(string idDoQuestionario)
        {
            return questionarios.FirstOrDefault(x => x.ID == idDoQuestionario).Perguntas.ToList();
        }
    }
}
