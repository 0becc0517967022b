/*
 * Checks the class characterisation against small seeded databases. The constructor fills the
 * tables that the shared StandInDatabases fixture created, and stores the regular students'
 * answers through DadosExtraService. Two tests read per-student values from
 * Loader.GetCaracterizacaoTurma, one for a regular class and one for a vocational class. The third
 * reads the counted report lines of CaraterizacaoTurma for the regular class.
 */
using System.Collections.Generic;
using System.Linq;
using Caracterizacao.Config;
using Caracterizacao.Helpers;
using Caracterizacao.Load;
using Caracterizacao.ObjectPersister;
using Caracterizacao.ViewLogic;
using MilaLia.Core.Shared;
using ServiceStack.Text;
using Xunit;

namespace Caracterizacao.Tests
{
    /// <summary>
    /// A 7th-year class of 2023 in regular education (Ana repeats the year, Bruno speaks
    /// Portuguese as a second language and failed Mathematics's exam in 2022, Carlos has
    /// articulated teaching) and a 10th-year vocational class (Duarte repeats it; his mother
    /// works, his guardian does not; his classmate repeated the vocational 12th year in 2022).
    /// </summary>
    [Collection("db")]
    public class CaracterizacaoTurmaTests
    {
        /// <summary>
        /// ID of the default questionnaire, which QuestionarioTests expects ConfigService to
        /// create; answers and questions are read against it.
        /// </summary>
        private const string Modelo = "994DE5B7-023B-4505-A3C0-F2693879F9C9";
        /// <summary>
        /// xUnit makes a new instance for each test, so this static flag limits the inserts to the
        /// first one. The seeded tables have no primary keys, so running the inserts again would
        /// add every row twice.
        /// </summary>
        private static bool seeded;

        public CaracterizacaoTurmaTests()
        {
            if (seeded) return;
            seeded = true;
            // Student 1's only history row puts the student in year 7 in 2022, the same year as
            // the 2023 class, which gives the one retention asserted for process 101.
            StandInDatabases.X(BdItem.AlunosRegular,
                "insert into I_IdentAluno (PK_IdentAluno, NumeroProcesso, NOME, SEXO, NASCIMENTO, ID_Nacionalidade) values (1, 101, 'Ana', 'F', '2010-09-16', 1), (2, 102, 'Bruno', 'M', '2010-01-10', 2), (3, 103, 'Carlos', 'M', '2011-03-01', 1)",
                "insert into D_PercursoEscolarAluno values (1, 7, 2022)");
            // Subjects reach an enrolment through M_LinhaMatricula, M_OfertaTurno,
            // M_OfertaCurricular and C_MatrizCurricular. Enrolment 1001 gets Inglês (option group
            // 21) and Francês (group 26), expected as LE(I) and LE(II), and 1002 gets Português
            // Língua Não Materna. Enrolment 1003 has AlunoComEnsinoArticulado 0 but a row in
            // M_AdicaoCurriculoAluno, and is still expected as articulated. The 2022 exams on
            // enrolment 902 give 2 in Mathematics and 4 in English.
            StandInDatabases.X(BdItem.Regular,
                "insert into M_Turma values (10, 2023, 7), (9, 2022, 6)",
                "insert into M_Matricula values (1001, 10, 1, 7, 'A', 1, null, 1, 1, 1, 0), (1002, 10, 2, 7, 'B', 0, null, 1, 0, 0, 1), (1003, 10, 3, 7, null, 0, null, 1, 1, 1, 0), (902, 9, 2, 6, 'B', 0, null, 1, 0, 0, 0)",
                "insert into C_Disciplina values (1, 'Inglês'), (2, 'Português Língua Não Materna'), (3, 'Matemática'), (4, 'Francês')",
                "insert into C_MatrizCurricular values (1, 1, 21), (2, 2, 0), (3, 3, 0), (4, 4, 26)",
                "insert into M_OfertaCurricular values (1, 10, 1), (2, 10, 2), (3, 10, 4), (4, 9, 3)",
                "insert into M_OfertaTurno values (1, 1), (2, 2), (3, 3), (4, 4)",
                "insert into M_LinhaMatricula values (1, 1001, 1, 1), (2, 1001, 3, 1), (3, 1002, 1, 1), (4, 1002, 2, 1), (5, 1003, 1, 1)",
                "insert into M_AdicaoCurriculoAluno values (1003)",
                "insert into M_Exame values (902, 3, '2'), (902, 1, '4')");
            StandInDatabases.X(BdItem.GestaoEvolutivo,
                "insert into I_IdentAluno (PK_IdentAluno, NumeroProcesso, SEXO, NASCIMENTO, ID_Nacionalidade, ID_SituacaoEmp_Mae) values (51, 201, 'M', '2007-05-05', 1, 1), (52, 202, 'F', '2006-02-02', 1, null)",
                "insert into SituacaoEmprego_MISI values (1, 'Empregada'), (2, 'Desempregado')");
            // Here M_Matricula has no class column, so each enrolment reaches its class only
            // through its M_LinhaMatricula row, turno and offer. Student 51 is in year code 14 in
            // both 2022 and 2023, and the 2023 enrolment is flagged AlunoRepetente. Student 52's
            // flagged enrolment is in code 16 in 2022.
            StandInDatabases.X(BdItem.Profissional,
                "insert into M_Turma values (20, 2023, 14), (19, 2022, 14), (18, 2022, 16)",
                "insert into M_OfertaCurricular values (20, 20), (19, 19), (18, 18)",
                "insert into M_OfertaTurno values (20, 20), (19, 19), (18, 18)",
                "insert into M_Matricula (PK_Matricula, FK_Aluno, EscalaoAse, AlunoComNEE, TemComputador, TemInternet, AlunoRepetente, EncarregadoEducacao) values (2001, 51, '<S/D>', 0, 1, 1, 1, 5), (2002, 52, 'A', 1, 1, 0, 0, null), (1901, 51, 'A', 0, 1, 1, 0, 5), (1802, 52, 'A', 1, 1, 0, 1, null)",
                "insert into D_EncarregadoEducacao (Pk_EncarregadoEducacao, FK_SituacaoEmprego) values (5, 2)",
                "insert into M_LinhaMatricula values (21, 2001, 20, 1), (22, 2002, 20, 1), (23, 1901, 19, 1), (24, 1802, 18, 1)");
            // Two answers of 'Entre 8 e 9 horas' and one of 'Menos do que 7 horas' give the counts
            // 2 and 1 in the report test.
            DadosExtraService.SaveExtras("101", 2023, Respostas("Entre 8 e 9 horas"));
            DadosExtraService.SaveExtras("102", 2023, Respostas("Entre 8 e 9 horas"));
            DadosExtraService.SaveExtras("103", 2023, Respostas("Menos do que 7 horas"));
        }

        private static List<LinhaDadosExtra> Respostas(string horas)
        {
            return new List<LinhaDadosExtra> { new LinhaDadosExtra { Propriadade = "Horas de descanso", Resposta = horas } };
        }

        private static Loader Loader()
        {
            return new Loader(StandInDatabases.Cnn("Ident"), StandInDatabases.Cnn("Misi"), StandInDatabases.Cnn("Regular"), StandInDatabases.Cnn("Prof"), StandInDatabases.Cnn("Regular"));
        }

        [Fact]
        public void RegularClassCharacterisationJoinsEnrolmentHistoryAndAnswers()
        {
            var alunos = Loader().GetCaracterizacaoTurma(new[] { 101, 102, 103 }, 2023, TipoDeEnsino.Regular, Modelo).ToDictionary(a => a.Processo);

            Assert.Equal(new[] { "101", "102", "103" }, alunos.Keys.OrderBy(k => k));
            Assert.DoesNotContain(alunos["101"].Propriadades(), p => p.StartsWith("LOAD_HELPER_"));
            var ana = alunos["101"];
            Assert.Equal("Feminino", ana.Valor("Sexo"));
            Assert.Equal("Portuguesa", ana.Valor("Nacionalidade"));
            // Born 16 September 2010, this student is one day short of 13 on 15 September 2023, so
            // the expected value is 12.
            Assert.Equal("12", ana.Valor("Idade 15 Set"));
            Assert.Equal("Sim", ana.Valor("NEE"));
            Assert.Equal("Inglês", ana.Valor("LE(I)"));
            Assert.Equal("Francês", ana.Valor("LE(II)"));
            // The retention year's label matches the Designacao of code 7 in the Alunos
            // D_NomeAnoEscolar, and the list is stored as JSON.
            Assert.Equal("1", ana.Valor("Retenções no ano de escolaridade atual"));
            Assert.Equal("1", ana.Valor("Nº de retenções"));
            Assert.Equal(new[] { "7º ano" }, JsonSerializer.DeserializeFromString<List<string>>(ana.Valor("Ano de escolaridade das retenções")));
            Assert.Equal("Entre 8 e 9 horas", ana.Valor("Horas de descanso"));
            var bruno = alunos["102"];
            Assert.Equal("Brasileira", bruno.Valor("Nacionalidade"));
            Assert.Equal("Sim", bruno.Valor("Portugues lingua não materna"));
            Assert.Equal("Sim", bruno.Valor("Ensino articulado"));
            Assert.Equal("0", bruno.Valor("Retenções no ano de escolaridade atual"));
            // Only the Mathematics grade of 2 is expected as a negative; the 4 in English is not.
            Assert.Equal("1", bruno.Valor("Nº de negativas no ano anterior"));
            Assert.Equal(new[] { "Matemática" }, JsonSerializer.DeserializeFromString<List<string>>(bruno.Valor("Disciplinas com negativa (no secundário, CIF negativa) no ano anterior")));
            Assert.Equal("Sim", alunos["103"].Valor("Ensino articulado"));
            Assert.Equal("Não", alunos["103"].Valor("Portugues lingua não materna"));
        }

        [Fact]
        public void VocationalClassCountsRetentionsOfTheCurrentYear()
        {
            var alunos = Loader().GetCaracterizacaoTurma(new[] { 201, 202 }, 2023, TipoDeEnsino.Profissional, Modelo).ToDictionary(a => a.Processo);

            Assert.Equal(2, alunos.Count);
            var duarte = alunos["201"];
            Assert.DoesNotContain(duarte.Propriadades(), p => p.StartsWith("LOAD_HELPER_"));
            Assert.Equal("Masculino", duarte.Valor("Sexo"));
            // The stored EscalaoAse '<S/D>' is expected as an empty value.
            Assert.Equal("", duarte.Valor("Escalão ASE"));
            Assert.Equal("1", duarte.Valor("Retenções no ano de escolaridade atual"));
            Assert.Equal("1", duarte.Valor("Nº de retenções"));
            // The mother's situation comes from I_IdentAluno.ID_SituacaoEmp_Mae and the guardian's
            // from D_EncarregadoEducacao row 5, so the two differ.
            Assert.Equal("Empregada", duarte.Valor("Sit. Emprego da Mãe"));
            Assert.Equal("Desempregado", duarte.Valor("Sit. Emprego do Encarregado de Educação"));
            Assert.Equal(new[] { "10º(Pro)" }, JsonSerializer.DeserializeFromString<List<string>>(duarte.Valor("Ano de escolaridade das retenções")));
            // Student 202 was flagged as repeating in 2022, not in the current year, so this count
            // is 0 while the list still names that year.
            Assert.Equal("0", alunos["202"].Valor("Retenções no ano de escolaridade atual"));
            Assert.Equal(new[] { "12º(Pro)" }, JsonSerializer.DeserializeFromString<List<string>>(alunos["202"].Valor("Ano de escolaridade das retenções")));
            Assert.Equal("Sim", alunos["202"].Valor("NEE"));
        }

        [Fact]
        public void ReportLinesCountEachOptionWithTotalsAndMean()
        {
            var turma = new CaraterizacaoTurma(StandInDatabases.Cnn("Ident"), StandInDatabases.Cnn("Misi"), StandInDatabases.Cnn("Regular"), StandInDatabases.Cnn("Prof"), StandInDatabases.Cnn("Regular"),
                new[] { 101, 102, 103 }, 2023, TipoDeEnsino.Regular, Modelo);

            // Takes the single 'Dados dos Alunos' group and keys its lines by legend.
            var linhas = turma.GetLines().Single(h => h.Categoria == "Dados dos Alunos").ListaDeLinhas.ToDictionary(l => l.Legenda);

            var genero = linhas["Género"];
            Assert.Equal(new[] { "masculino", "feminino" }, genero.Items.Select(i => i.Item1));
            Assert.Equal(new[] { 2, 1 }, genero.Items.Select(i => i.Item2));
            Assert.Equal("3", genero.OtherItems.Single(o => o.Item1 == "Total").Item2);
            var idade = linhas["Idade"];
            // The ages are 12 (101), 13 (102, born January 2010) and 12 (103). The mean 37 / 3 =
            // 12.33 is compared to two decimal places.
            Assert.Equal(new[] { "13", "12" }, idade.Items.Select(i => i.Item1));
            Assert.Equal(12.33, double.Parse(idade.OtherItems.Single(o => o.Item1 == "Média").Item2), 2);
            // Answers stored as 'Horas de descanso' appear under this legend, and an option nobody
            // chose still gets a line with 0.
            var horas = linhas["Quantas horas costumas dormir por dia?"].Items.ToDictionary(i => i.Item1, i => i.Item2);
            Assert.Equal(2, horas["Entre 8 e 9 horas"]);
            Assert.Equal(1, horas["Menos do que 7 horas"]);
            Assert.Equal(0, horas["Mais do que 10 horas"]);
            // No group is expected for the framing question's category.
            Assert.DoesNotContain(turma.GetLines(), h => h.Categoria == DefaultConfig.GetPerguntaEnquadramento().Categoria);
        }
    }
}
