/*
 * Exercises the questionnaire side against the shared fixture's Ident store. ConfigService keeps a
 * questionnaire list per year, the UpdateBase migrations turn old question lists into
 * questionnaires, and DadosExtraService stores a student's answers and submission state by process
 * number and year. All the tests write to the same store, so each one uses its own year or process
 * number.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using Caracterizacao.Config;
using Caracterizacao.ObjectPersister;
using MilaLia.Core;
using MilaLia.Core.Shared;
using ServiceStack.Text;
using Xunit;

namespace Caracterizacao.Tests
{
    [Collection("db")]
    public class QuestionarioTests
    {
        private const string Modelo = "994DE5B7-023B-4505-A3C0-F2693879F9C9";

        [Fact]
        public void ConfigServiceGivesTheDefaultQuestionnaireOnFirstUseAndStoresIt()
        {
            // On first use of year 2101 the default questionnaire is expected to come back and be
            // stored, so that year then appears among the available years.
            var config = new ConfigService(2101).GetConfig();

            var q = Assert.Single(config);
            Assert.Equal(Modelo, q.ID);
            Assert.True(q.Perguntas[0].IsEnquadramento);
            Assert.Contains(2101, ConfigService.GetAvailableYears());
        }

        [Fact]
        public void ConfigServiceReloadsWhatWasSaved()
        {
            var service = new ConfigService(2102);
            var questionarios = service.GetConfig();
            // The change is made on the returned list and reaches the store only through Save.
            questionarios[0].Perguntas.RemoveAll(p => p.Propriadade == "Agregado");
            questionarios[0].Perguntas.Add(new Pergunta { Categoria = "Dados dos Alunos", Propriadade = "Irmãos", CreatedByUser = true, PodeSerPreenchidoPeloUtilizador = true, Ativo = true });
            service.Save(questionarios);

            // A new instance, so the checks below read what Save stored; of the questions, only
            // the added one is marked CreatedByUser.
            var reloaded = new ConfigService(2102);
            var all = reloaded.GetAllProperties(Modelo).Select(p => p.Propriadade).ToList();
            Assert.DoesNotContain("Agregado", all);
            Assert.Equal("Irmãos", Assert.Single(reloaded.GetUserProperties(Modelo)).Propriadade);
            Assert.Contains("Irmãos", reloaded.GetQuestions(Modelo).Select(p => p.Propriadade));
            Assert.DoesNotContain("Sexo", reloaded.GetQuestions(Modelo).Select(p => p.Propriadade));
            // The year before has its own configuration.
            Assert.Contains("Agregado", new ConfigService(2101).GetAllProperties(Modelo).Select(p => p.Propriadade));
        }

        [Fact]
        public void MigrationsOrderTheOldQuestionListAndTurnItIntoAQuestionnaire()
        {
            // Migrations run on their own database, which starts without the model store table, so
            // the test creates it. Use changes the connection for every later test, which is why
            // the finally block points the store back at Ident.
            StandInDatabases.Use("Migracoes");
            try
            {
                SQL.X(BdItem.Ident, StandInDatabases.ModelStore);
                var antigas = new List<Pergunta>
                {
                    new Pergunta { Categoria = "A", Propriadade = "Sexo" },
                    new Pergunta { Categoria = "A", Propriadade = "Idade", Ordem = 4 },
                    new Pergunta { Categoria = "B", Propriadade = "Medicação", Ordem = 1 }
                };
                // An old-style row holds a bare JSON list of questions: two in category A and one
                // in category B.
                SQL.X(BdItem.Ident, "insert into _NewModelPersistence values ('Caraterizacao#77', @m, getdate(), getdate())", SQL.Parameter("m", JsonSerializer.SerializeToString(antigas)));
                // A class whose questions are already ordered, with "Medicação" not yet for the user to fill in.
                var ordenadas = new List<Pergunta> { new Pergunta { Categoria = "B", Propriadade = "Medicação", Ordem = 1, OrdemDaCategoria = 1 } };
                SQL.X(BdItem.Ident, "insert into _NewModelPersistence values ('Caraterizacao#78', @m, getdate(), getdate())", SQL.Parameter("m", JsonSerializer.SerializeToString(ordenadas)));

                // RunMigrations is private and static, so it is found and invoked through
                // reflection.
                typeof(ConfigService).Assembly.GetType("Caracterizacao.DAL.UpdateBase")
                    .GetMethod("RunMigrations", System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Static)
                    .Invoke(null, null);

                var q = Assert.Single(Persister.DeSerializeModel<List<Questionario>>("Caraterizacao#77"));
                Assert.Equal(Modelo, q.ID);
                Assert.Equal("Questionário modelo", q.Nome);
                // The list keeps its order. Categories A, A, B give OrdemDaCategoria 1, 1, 2, and
                // Sexo, left at Ordem 0, is expected to get 5 while the given orders 4 and 1 stay.
                Assert.Equal(new[] { 1, 1, 2 }, q.Perguntas.Select(p => p.OrdemDaCategoria));
                Assert.Equal(new[] { 5, 4, 1 }, q.Perguntas.Select(p => p.Ordem));
                // The already-ordered row is expected to have its question made fillable by the
                // user.
                Assert.True(Assert.Single(Assert.Single(Persister.DeSerializeModel<List<Questionario>>("Caraterizacao#78")).Perguntas).PodeSerPreenchidoPeloUtilizador);
                // The version registry is expected at version 2 once the migrations have run.
                Assert.Equal(2, new VersionedHistoryRegistry("Gestor de questionarios").GetLastVersion().Version);
            }
            finally
            {
                StandInDatabases.Use("Ident");
            }
        }

        [Fact]
        public void AnswersAreStoredAndReadBackWithTheQuestionnaireMetadata()
        {
            var respostas = new List<LinhaDadosExtra>
            {
                new LinhaDadosExtra { Propriadade = "Horas de descanso", Resposta = "Entre 8 e 9 horas" },
                new LinhaDadosExtra { Propriadade = "Pergunta retirada", Resposta = "x" }
            };
            // The second answer has no question in the default questionnaire.
            DadosExtraService.SaveExtras("501", 2103, respostas);

            var lidas = DadosExtraService.GetExtras("501", 2103, Modelo);
            var horas = Assert.Single(lidas, l => l.Propriadade == "Horas de descanso");
            Assert.Equal("Entre 8 e 9 horas", horas.Resposta);
            Assert.Equal("Dados dos Alunos", horas.Categoria);
            // Category and answer options come from the questionnaire, not from the stored answer.
            Assert.Contains("Mais do que 10 horas", horas.OpcoesRespostas);
            Assert.DoesNotContain(lidas, l => l.Propriadade == "Pergunta retirada");
            // A question with no stored answer is still listed, with an empty answer.
            Assert.Equal("", lidas.Single(l => l.Propriadade == "Agregado").Resposta);
        }

        [Fact]
        public void AStudentAnswersOnceUntilAllowedToResubmit()
        {
            Assert.False(DadosExtraService.QuestionarioRespondido("502", 2103));
            Assert.True(DadosExtraService.AlunoPodeResponderQuestionario("502", 2103));

            // Saving with submission marks the questionnaire as answered and stops further
            // answers.
            DadosExtraService.SaveExtrasAndSetSubmetido("502", 2103, new List<LinhaDadosExtra> { new LinhaDadosExtra { Propriadade = "Agregado", Resposta = "Pais" } });
            Assert.True(DadosExtraService.QuestionarioRespondido("502", 2103));
            Assert.False(DadosExtraService.AlunoPodeResponderQuestionario("502", 2103));

            // Each call flips the permission to resubmit: the first turns it on, the second turns
            // it off again.
            DadosExtraService.TogglePodeSubmeterNovamente("502", 2103);
            Assert.True(DadosExtraService.AlunoPodeResponderQuestionario("502", 2103));
            DadosExtraService.TogglePodeSubmeterNovamente("502", 2103);
            Assert.False(DadosExtraService.AlunoPodeResponderQuestionario("502", 2103));

            // Clearing the answers still counts as answered; another year is separate.
            DadosExtraService.DeleteExtras("502", 2103);
            Assert.True(DadosExtraService.QuestionarioRespondido("502", 2103));
            Assert.True(DadosExtraService.AlunoPodeResponderQuestionario("502", 2104));
        }
    }
}
