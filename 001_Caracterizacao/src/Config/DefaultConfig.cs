/*
 * Builds the default questionnaire in memory, using only literal values. GetQuestionariosDefault
 * wraps the result of DefaultConfigIncial in a single Questionario with a fixed ID and name.
 * DefaultConfigIncial gets two of its entries from GetPerguntaEnquadramento and
 * GetPerguntaDisciplinasComNegativaAnoAnterior, so either entry can also be rebuilt on its own
 * through that helper. No state survives between calls: every call creates new Pergunta objects
 * and new lists, so a caller may change what it gets back without affecting later calls. Each
 * Categoria is paired with one OrdemDaCategoria value from 0 to 4, and entries are added already
 * in ascending order of OrdemDaCategoria and then Ordem.
 */
using System.Collections.Generic;
using System.Linq;
using Caracterizacao.Helpers;

namespace Caracterizacao.Config
{
    /// <summary>
    /// Has only static members and constants and no instance state, so every caller gets the same
    /// content from it. The constants below feed every questionnaire built by
    /// GetQuestionariosDefault.
    /// </summary>
    public class DefaultConfig
    {
        /// <summary>
        /// Fixed ID for the default questionnaire. Because it is a constant, two results of
        /// separate calls to GetQuestionariosDefault carry equal IDs even though they are different
        /// objects.
        /// </summary>
        private const string GUIDDEFAULT = "994DE5B7-023B-4505-A3C0-F2693879F9C9";
        /// <summary>
        /// Name given to the default questionnaire. As a const, it is copied into the Nome of every
        /// default Questionario built here.
        /// </summary>
        private const string NOMEDEFAULT = "Questionário modelo";
        /// <summary>
        /// Returns a list with exactly one item, the default questionnaire, whose Perguntas come
        /// from a fresh call to DefaultConfigIncial. It never returns null or an empty list, and
        /// the outcome depends on no input, so every call yields equal content.
        /// </summary>
        public static List<Questionario> GetQuestionariosDefault()
        {
            // A new list and a new Questionario are built on each call and nothing is cached, so a
            // caller that mutates the returned questionnaire or its Perguntas cannot change what
            // the next call returns.
            return new List<Questionario>
            {
                new Questionario
                {
                    // ID and Nome come from the two constants, so the only difference between the
                    // results of two calls is object identity, not content.
                    ID = GUIDDEFAULT,
                    Nome = NOMEDEFAULT,
                    Perguntas = DefaultConfigIncial()
                }
            };
        }


        /// <summary>
        /// Builds the full list of default questions in display order. The introductory entry comes
        /// first, followed by the student section (OrdemDaCategoria 1, Ordem 1 to 37), then father
        /// (2), mother (3) and guardian (4). Each Pergunta is a new object. The two shared string
        /// arrays are turned into separate lists with ToList at each use, so no two entries share a
        /// list instance. Nothing here reads input or state, so the content is the same on every
        /// call.
        /// </summary>
        public static List<Pergunta> DefaultConfigIncial()
        {
            
            // Academic qualification levels. They become the OrdemEmLista of the three "Form.
            // Académica" entries (father, mother and guardian). Each use calls ToList, which
            // creates a separate List<string>, so editing one entry's OrdemEmLista leaves the
            // other two and this array untouched. The array order, from "Sem Habilitações" to
            // "Outra", is exactly the order copied into those lists.
            string[] habilitacoesAcademicas = new[]
                                                          {
                                                              "Sem Habilitações",
                                                              "Formação Desconhecida",
                                                              "Básico (1º ciclo)",
                                                              "Básico (2º ciclo)",
                                                              "Básico (3º ciclo)",
                                                              "Secundário",
                                                              "Pós-graduação",
                                                              "Bacharelato",
                                                              "Licenciatura",
                                                              "Mestrado",
                                                              "Doutoramento",
                                                              "Outra"
                                                          };
            // School years "1" to "12", written as text in numeric order. Used only as the
            // OrdemEmLista of "Ano de escolaridade das retenções". Being strings, a plain ordinal
            // sort would give 1, 10, 11, 12, 2, … so the order written here is what that entry
            // carries.
            string[] AnosRetencoes = {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"};


            // Collects the questions in the order they are added. Nothing below sorts the list, so
            // insertion order is the final order. The first student entry added after the
            // introductory one, Sexo at Ordem 1, sets ParaAgregacao, ComTotais and OrdemByValue,
            // the same flags as the next two entries.
            var questionario = new List<Pergunta>();


            //enquadramento
            questionario.Add(GetPerguntaEnquadramento());

            //dados dos alunos
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados dos Alunos",
                                     Propriadade = "Sexo",
                                     ParaAgregacao = true,
                                     Ativo = true,
                                     Legenda = "Género",
                                     Ordem = 1,
                                     OrdemDaCategoria = 1,
                                     TipoResposta = TiposResposta.Valor,
                                     ComTotais = true,
                                     OrdemByValue = true
                                 });
            // Retentions in the current school year, at Ordem 2, with the same flags as Sexo.
            // Propriadade and Legenda are separate strings even when their text is equal, so
            // editing the caption leaves the property key as it is.
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados dos Alunos",
                                     Ativo = true,
                                     ParaAgregacao = true,
                                     Propriadade =
                                         "Retenções no ano de escolaridade atual",
                                     Legenda =
                                         "Retenções no ano de escolaridade atual",
                                     Ordem = 2,
                                     OrdemDaCategoria = 1,
                                     TipoResposta = TiposResposta.Valor,
                                     ComTotais = true,
                                     OrdemByValue = true
                                 });
            // Number of retentions, at Ordem 3. Every Propriadade in this list is distinct, while
            // Legenda repeats ("Idade", "Nacionalidade", "Outros", "Email" and others).
            // Propriadade, not Legenda, is therefore the value that tells entries apart.
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados dos Alunos",
                                     ParaAgregacao = true,
                                     Ativo = true,
                                     Propriadade = "Nº de retenções",
                                     Legenda = "Nº de retenções",
                                     Ordem = 3,
                                     OrdemDaCategoria = 1,
                                     TipoResposta = TiposResposta.Valor,
                                     OrdemByValue = true,
                                     ComTotais = true
                                 });
            // Multi-choice entry with an empty Opcoes list, so no fixed answers are supplied here.
            // OrdemEmLista is filled from AnosRetencoes instead and holds the twelve year labels
            // in numeric order. It sets ComTotais but not OrdemByValue, unlike the three entries
            // before it.
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados dos Alunos",
                                     ParaAgregacao = true,
                                     Ativo = true,
                                     Opcoes = new string[] { }.ToList(),
                                     Propriadade = "Ano de escolaridade das retenções",
                                     Legenda = "Ano de escolaridade das retenções",
                                     Ordem = 4,
                                     OrdemDaCategoria = 1,
                                     TipoResposta = TiposResposta.OpcoesMultiplas,
                                     ComTotais = true,
                                     OrdemEmLista = AnosRetencoes.ToList()
                                 });
            // Student nationality, keyed by the bare "Nacionalidade". The father, mother and
            // guardian nationality entries add a suffix to this key. That keeps all four
            // Propriadade values distinct even though all four show the caption "Nacionalidade".
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados dos Alunos",
                                     ParaAgregacao = true,
                                     Ativo = true,
                                     Propriadade = "Nacionalidade",
                                     Legenda = "Nacionalidade",
                                     Ordem = 5,
                                     OrdemDaCategoria = 1,
                                     TipoResposta = TiposResposta.Valor,
                                     ComTotais = true,
                                     OrdemByValue = true
                                 });
            // Age entry. Its key "Idade 15 Set" differs from its caption "Idade". It is the only
            // entry in the whole list with ComMedia set, and it does not set OrdemByValue.
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados dos Alunos",
                                     ParaAgregacao = true,
                                     Ativo = true,
                                     Propriadade = "Idade 15 Set",
                                     Legenda = "Idade",
                                     Ordem = 6,
                                     OrdemDaCategoria = 1,
                                     TipoResposta = TiposResposta.Valor,
                                     ComMedia = true,
                                     ComTotais = true
                                 });
            // ASE entry, keyed "Escalão ASE" and captioned "ASE". It sets ComTotais without
            // OrdemByValue, like the age entry before it.
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados dos Alunos",
                                     ParaAgregacao = true,
                                     Ativo = true,
                                     Propriadade = "Escalão ASE",
                                     Legenda = "ASE",
                                     OrdemDaCategoria = 1,
                                     Ordem = 7,
                                     TipoResposta = TiposResposta.Valor,
                                     ComTotais = true
                                 });
            // LE(I), LE(II) and LE(III) all use Ordem 8 with identical flags. Because their Ordem
            // values tie, their relative position in the returned list is fixed only by the
            // sequence of these three Add calls. A stable sort on Ordem keeps that sequence.
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados dos Alunos",
                                     ParaAgregacao = true,
                                     Ativo = true,
                                     Propriadade = "LE(I)",
                                     Legenda = "LE(I)",
                                     OrdemDaCategoria = 1,
                                     Ordem = 8,
                                     TipoResposta = TiposResposta.Valor,
                                     ComTotais = true,
                                     OrdemByValue = true
                                 });
            // Second of the three entries sharing Ordem 8. The next student entry takes Ordem 9,
            // so the numbering gives LE(II) and LE(III) no slots of their own.
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados dos Alunos",
                                     ParaAgregacao = true,
                                     Ativo = true,
                                     Propriadade = "LE(II)",
                                     Legenda = "LE(II)",
                                     OrdemDaCategoria = 1,
                                     Ordem = 8,
                                     TipoResposta = TiposResposta.Valor,
                                     ComTotais = true,
                                     OrdemByValue = true
                                 });
            // Last of the Ordem 8 group. No entry added after this one, in any category, sets
            // ComTotais.
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados dos Alunos",
                                     ParaAgregacao = true,
                                     Ativo = true,
                                     Propriadade = "LE(III)",
                                     Legenda = "LE(III)",
                                     OrdemDaCategoria = 1,
                                     Ordem = 8,
                                     TipoResposta = TiposResposta.Valor,
                                     ComTotais = true,
                                     OrdemByValue = true
                                 });
            // Ensino articulado, NEE and "Portugues lingua não materna" (Ordem 9 to 11) share the
            // caption "Outros" and keep distinct keys. None of the three sets ComTotais,
            // OrdemByValue or PodeSerPreenchidoPeloUtilizador.
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados dos Alunos",
                                     ParaAgregacao = true,
                                     Ativo = true,
                                     Propriadade = "Ensino articulado",
                                     Legenda = "Outros",
                                     TipoResposta = TiposResposta.Valor,
                                     OrdemDaCategoria = 1,
                                     Ordem = 9
                                 });
            // NEE at Ordem 10. It has the same shape as the entry before and differs only in
            // Propriadade and Ordem.
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados dos Alunos",
                                     ParaAgregacao = true,
                                     Ativo = true,
                                     Propriadade = "NEE",
                                     Legenda = "Outros",
                                     TipoResposta = TiposResposta.Valor,
                                     OrdemDaCategoria = 1,
                                     Ordem = 10
                                 });

            // Ordem 11, the third "Outros" entry. Its key is separate from "PLNM" at Ordem 14,
            // which is a Sim/Não question the user may answer.
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados dos Alunos",
                                     ParaAgregacao = true,
                                     Ativo = true,
                                     Propriadade = "Portugues lingua não materna",
                                     Legenda = "Outros",
                                     TipoResposta = TiposResposta.Valor,
                                     OrdemDaCategoria = 1,
                                     Ordem = 11
                                 });
            // Number of negative marks in the previous year. It sets OrdemByValue without
            // ComTotais. The Ordem 13 entry is not written inline here: it comes from
            // GetPerguntaDisciplinasComNegativaAnoAnterior in the next call, so the sequence 12,
            // 13, 14 runs across the two.
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados dos Alunos",
                                     ParaAgregacao = true,
                                     Ativo = true,
                                     Propriadade = "Nº de negativas no ano anterior",
                                     Legenda =
                                         "Nº de negativas no ano anterior",
                                     TipoResposta = TiposResposta.Valor,
                                     OrdemByValue = true,
                                     OrdemDaCategoria = 1,
                                     Ordem = 12
                                 });

            // Adds the Ordem 13 entry built by the helper. Keeping this call between the Ordem 12
            // and Ordem 14 entries is what keeps the student section in ascending Ordem. Moving it
            // elsewhere would leave the list out of that order.
            questionario.Add(GetPerguntaDisciplinasComNegativaAnoAnterior());

            // First entry with PodeSerPreenchidoPeloUtilizador set. From here on, the student
            // entries are mostly questions addressed to the student with fixed Opcoes. This one is
            // a single choice between "Sim" and "Não".
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados dos Alunos",
                                     ParaAgregacao = true,
                                     Ativo = true,
                                     Opcoes =
                                         new string[]
                                     {
                                        "Sim",
                                        "Não"
                                     }.
                                             ToList(),
                                     Propriadade = "PLNM",
                                     Legenda =
                                         "O português é a tua língua materna?",
                                     PodeSerPreenchidoPeloUtilizador = true,
                                     TipoResposta = TiposResposta.Opcoes,
                                     OrdemDaCategoria = 1,
                                     Ordem = 14
                                 });
            // Free value answer (TiposResposta.Valor) that the user may fill in. No Opcoes are
            // given, as with every Valor entry in this list.
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados dos Alunos",
                                     ParaAgregacao = true,
                                     Ativo = true,
                                     Propriadade = "Agregado",
                                     Legenda =
                                         "Com quem vives habitualmente?",
                                     PodeSerPreenchidoPeloUtilizador = true,
                                     TipoResposta = TiposResposta.Valor,
                                     OrdemDaCategoria = 1,
                                     Ordem = 15
                                 });
            // Single-choice question with five sleep ranges ordered from fewest to most hours.
            // Neither OrdemByValue nor OrdemEmLista is set, so the order of this options list is
            // the only ordering this entry supplies.
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados dos Alunos",
                                     ParaAgregacao = true,
                                     Ativo = true,
                                     Opcoes =
                                         new string[]
                                     {
                                        "Menos do que 7 horas",
                                        "Entre 7 e 8 horas",
                                        "Entre 8 e 9 horas",
                                        "Entre 9 e 10 horas",
                                        "Mais do que 10 horas"
                                     }.
                                             ToList(),
                                     Propriadade = "Horas de descanso",
                                     Legenda =
                                         "Quantas horas costumas dormir por dia?",
                                     PodeSerPreenchidoPeloUtilizador = true,
                                     TipoResposta = TiposResposta.Opcoes,
                                     OrdemDaCategoria = 1,
                                     Ordem = 16
                                 });
            // Single choice among four places, including "Não tomo" as an explicit answer for a
            // student who does not have breakfast.
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados dos Alunos",
                                     ParaAgregacao = true,
                                     Ativo = true,
                                     Opcoes =
                                         new string[]
                                     {
                                        "Em casa",
                                        "No café",
                                        "Na escola",
                                        "Não tomo"
                                     }.ToList(),
                                     Propriadade = "Pequeno-almoço",
                                     Legenda =
                                         "Onde costumas tomar o pequeno-almoço?",
                                     PodeSerPreenchidoPeloUtilizador = true,
                                     TipoResposta = TiposResposta.Opcoes,
                                     OrdemDaCategoria = 1,
                                     Ordem = 17
                                 });
            // Yes/no health question. The follow-up at Ordem 19 ("Se sim, quais?") is tied to it
            // only by position and wording: nothing in either entry's settings refers to the
            // other.
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados dos Alunos",
                                     ParaAgregacao = true,
                                     Ativo = true,
                                     Opcoes =
                                         new string[] { "Sim", "Não" }.
                                             ToList(),
                                     Propriadade = "Saúde",
                                     Legenda = "Tens problemas de saúde?",
                                     PodeSerPreenchidoPeloUtilizador = true,
                                     TipoResposta = TiposResposta.Opcoes,
                                     OrdemDaCategoria = 1,
                                     Ordem = 18
                                 });
            // Multi-choice follow-up to Ordem 18, with nine options ending in "Outra". Unlike the
            // retention-year and failed-subject multi-choice entries, its Opcoes are filled here.
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados dos Alunos",
                                     ParaAgregacao = true,
                                     Ativo = true,
                                     Opcoes = new string[]
                                                        {
                                                            "Dificuldades visuais",
                                                            "Dificuldades auditivas",
                                                            "Dificuldades motoras",
                                                            "Dificuldades de linguagem",
                                                            "Alergia(s)",
                                                            "Asma",
                                                            "Diabetes",
                                                            "Epilepsia",
                                                            "Outra"
                                                        }.ToList(),
                                     Propriadade = "Problemas de saúde",
                                     Legenda = "Se sim, quais?",
                                     PodeSerPreenchidoPeloUtilizador = true,
                                     TipoResposta =
                                         TiposResposta.OpcoesMultiplas,
                                     OrdemDaCategoria = 1,
                                     Ordem = 19
                                 });
            // Yes/no medication question. Ordem 21 holds its free-text follow-up, again linked
            // only by position and caption.
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados dos Alunos",
                                     ParaAgregacao = true,
                                     Ativo = true,
                                     Opcoes =
                                         new string[] { "Sim", "Não" }.
                                             ToList(),
                                     Propriadade = "Medicação",
                                     Legenda =
                                         "Tomas alguma medicação habitualmente?",
                                     PodeSerPreenchidoPeloUtilizador = true,
                                     TipoResposta = TiposResposta.Opcoes,
                                     OrdemDaCategoria = 1,
                                     Ordem = 20
                                 });
            // Free value follow-up to Ordem 20. Nothing in its settings makes it depend on the
            // answer given to "Medicação".
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados dos Alunos",
                                     ParaAgregacao = true,
                                     Ativo = true,
                                     Propriadade = "Medicação feita",
                                     Legenda = "Se sim, que medicação fazes?",
                                     PodeSerPreenchidoPeloUtilizador = true,
                                     TipoResposta = TiposResposta.Valor,
                                     OrdemDaCategoria = 1,
                                     Ordem = 21
                                 });
            // Single choice of the situation in which the student learns best, among four options.
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados dos Alunos",
                                     ParaAgregacao = true,
                                     Ativo = true,
                                     Opcoes =
                                         new string[]
                                     {
                                        "Sozinho",
                                        "Em grupo",
                                        "Com um explicador",
                                        "Nas aulas"
                                     }.
                                             ToList(),
                                     Propriadade = "Aprendizagem",
                                     Legenda = "Em que situação aprendes melhor?",
                                     PodeSerPreenchidoPeloUtilizador = true,
                                     TipoResposta = TiposResposta.Opcoes,
                                     OrdemDaCategoria = 1,
                                     Ordem = 22
                                 });
            // Single choice on how often school is discussed at home, with options ordered from
            // most to least often.
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados dos Alunos",
                                     ParaAgregacao = true,
                                     Ativo = true,
                                     Opcoes =
                                         new string[]
                                     {
                                        "Frequentemente",
                                        "Raramente",
                                        "Nunca"
                                     }.
                                             ToList(),
                                     Propriadade = "Diálogo sobre escola",
                                     Legenda =
                                         "Em casa, falas sobre escola/estudo?",
                                     PodeSerPreenchidoPeloUtilizador = true,
                                     TipoResposta = TiposResposta.Opcoes,
                                     OrdemDaCategoria = 1,
                                     Ordem = 23
                                 });
            // Yes/no computer question. Unlike the user-answered questions around it, this entry
            // and the next one (PC and Internet, Ordem 24 and 25) do not set
            // PodeSerPreenchidoPeloUtilizador.
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados dos Alunos",
                                     ParaAgregacao = true,
                                     Ativo = true,
                                     Opcoes =
                                         new string[] { "Sim", "Não" }.
                                             ToList(),
                                     Propriadade = "PC",
                                     Legenda = "Tens computador em casa?",
                                     TipoResposta = TiposResposta.Opcoes,
                                     OrdemDaCategoria = 1,
                                     Ordem = 24
                                 });
            // Internet question with the same shape as PC: fixed Sim/Não options and no
            // PodeSerPreenchidoPeloUtilizador.
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados dos Alunos",
                                     ParaAgregacao = true,
                                     Ativo = true,
                                     Opcoes =
                                         new string[] { "Sim", "Não" }.
                                             ToList(),
                                     Propriadade = "Internet",
                                     Legenda =
                                         "Em casa, tens ligação à internet?",
                                     TipoResposta = TiposResposta.Opcoes,
                                     OrdemDaCategoria = 1,
                                     Ordem = 25
                                 });
            // Favourite subject as a free value the user may fill in.
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados dos Alunos",
                                     ParaAgregacao = true,
                                     Ativo = true,
                                     Propriadade = "Disciplina favorita",
                                     Legenda =
                                         "Qual a tua disciplina favorita?",
                                     PodeSerPreenchidoPeloUtilizador = true,
                                     TipoResposta = TiposResposta.Valor,
                                     OrdemDaCategoria = 1,
                                     Ordem = 26
                                 });
            // The key "Disciplina difícil" is paired with a caption asking for the least liked
            // subject. The stored key and the shown text are independent strings.
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados dos Alunos",
                                     ParaAgregacao = true,
                                     Ativo = true,
                                     Propriadade = "Disciplina difícil",
                                     Legenda =
                                         "Qual a disciplina de que menos gostas?",
                                     PodeSerPreenchidoPeloUtilizador = true,
                                     TipoResposta = TiposResposta.Valor,
                                     OrdemDaCategoria = 1,
                                     Ordem = 27
                                 });
            // Six causes offered as a single choice (TiposResposta.Opcoes), so one answer is
            // recorded per student.
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados dos Alunos",
                                     ParaAgregacao = true,
                                     Ativo = true,
                                     Opcoes = new string[]
                                                        {
                                                            "Conteúdos difíceis",
                                                            "Desinteresse pela disciplina",
                                                            "Falta de estudo",
                                                            "Dificuldades em compreender o professor",
                                                            "Indisciplina na sala de aula",
                                                            "Falta de atenção/concentração"
                                                        }.ToList(),
                                     Propriadade = "Insucesso",
                                     Legenda =
                                         "O que contribui mais para o insucesso escolar dos alunos?",
                                     PodeSerPreenchidoPeloUtilizador = true,
                                     TipoResposta =
                                         TiposResposta.Opcoes,
                                     OrdemDaCategoria = 1,
                                     Ordem = 28
                                 });
            // Three-level self-assessment, ordered "Bom", "Médio", "Fraco".
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados dos Alunos",
                                     ParaAgregacao = true,
                                     Ativo = true,
                                     Opcoes =
                                         new string[]
                                     {
                                        "Bom",
                                        "Médio",
                                        "Fraco"
                                     }.
                                             ToList(),
                                     Propriadade = "Autoavaliação",
                                     Legenda = "Consideras-te um aluno...",
                                     PodeSerPreenchidoPeloUtilizador = true,
                                     TipoResposta = TiposResposta.Opcoes,
                                     OrdemDaCategoria = 1,
                                     Ordem = 29
                                 });
            // Only two options, listed in ascending order of schooling.
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados dos Alunos",
                                     ParaAgregacao = true,
                                     Ativo = true,
                                     Opcoes =
                                         new string[]
                                     {
                                        "12º ano",
                                        "Ensino superior"
                                     }.
                                             ToList(),
                                     Propriadade = "Expetativa",
                                     Legenda = "Até quando pensas estudar?",
                                     PodeSerPreenchidoPeloUtilizador = true,
                                     TipoResposta = TiposResposta.Opcoes,
                                     OrdemDaCategoria = 1,
                                     Ordem = 30
                                 });
            // Yes/no question on whether the student likes to study.
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados dos Alunos",
                                     ParaAgregacao = true,
                                     Ativo = true,
                                     Opcoes =
                                         new string[] { "Sim", "Não" }.
                                             ToList(),
                                     Propriadade = "Gosto pelo estudo",
                                     Legenda = "Gostas de estudar?",
                                     PodeSerPreenchidoPeloUtilizador = true,
                                     TipoResposta = TiposResposta.Opcoes,
                                     OrdemDaCategoria = 1,
                                     Ordem = 31
                                 });
            // Multi-choice list of nine leisure activities. After "Problemas de saúde", it is the
            // second multi-choice entry in this list whose options are filled here.
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados dos Alunos",
                                     ParaAgregacao = true,
                                     Ativo = true,
                                     Opcoes = new string[]
                                                        {
                                                            "Oiço música",
                                                            "Leio",
                                                            "Passeio",
                                                            "Vejo televisão",
                                                            "Pratico desporto",
                                                            "Vou ao cinema",
                                                            "Encontro-me com amigos",
                                                            "Vou à internet",
                                                            "Jogo no computador"
                                                        }.ToList(),
                                     Propriadade = "Tempos livres",
                                     Legenda =
                                         "O que costumas fazer nos tempos livres?",
                                     PodeSerPreenchidoPeloUtilizador = true,
                                     TipoResposta =
                                         TiposResposta.OpcoesMultiplas,
                                     OrdemDaCategoria = 1,
                                     Ordem = 32
                                 });
            // Single choice on when the student studies, ordered from most to least regular.
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados dos Alunos",
                                     ParaAgregacao = true,
                                     Ativo = true,
                                     Opcoes =
                                         new string[]
                                     {
                                        "Diariamente",
                                        "Em véspera de teste",
                                        "Raramente",
                                        "Nunca"
                                     }.
                                             ToList(),
                                     Propriadade = "Hábitos de estudo",
                                     Legenda = "Quando estudas?",
                                     PodeSerPreenchidoPeloUtilizador = true,
                                     TipoResposta = TiposResposta.Opcoes,
                                     OrdemDaCategoria = 1,
                                     Ordem = 33
                                 });
            // Single choice of study place among seven options. "Não estudo" is included, so a
            // student who does not study still has an answer to pick.
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados dos Alunos",
                                     ParaAgregacao = true,
                                     Ativo = true,
                                     Opcoes = new string[]
                                                        {
                                                            "Em casa",
                                                            "Na escola",
                                                            "Em casa de amigos",
                                                            "Na explicação",
                                                            "Em casa de familiares",
                                                            "Noutro local",
                                                            "Não estudo"
                                                        }.ToList(),
                                     Propriadade = "Local de estudo",
                                     Legenda = "Onde costumas estudar?",
                                     PodeSerPreenchidoPeloUtilizador = true,
                                     TipoResposta = TiposResposta.Opcoes,
                                     OrdemDaCategoria = 1,
                                     Ordem = 34
                                 });
            // Yes/no question on whether the student has help with studying.
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados dos Alunos",
                                     ParaAgregacao = true,
                                     Ativo = true,
                                     Opcoes =
                                         new string[] { "Sim", "Não" }.
                                             ToList(),
                                     Propriadade = "Apoio no estudo",
                                     Legenda = "Tens ajuda no estudo?",
                                     PodeSerPreenchidoPeloUtilizador = true,
                                     TipoResposta = TiposResposta.Opcoes,
                                     OrdemDaCategoria = 1,
                                     Ordem = 35
                                 });
            // Desired profession as a free value the user may fill in.
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados dos Alunos",
                                     ParaAgregacao = true,
                                     Ativo = true,
                                     Propriadade = "Profissão",
                                     Legenda =
                                         "Que profissão gostarias de ter?",
                                     PodeSerPreenchidoPeloUtilizador = true,
                                     TipoResposta = TiposResposta.Valor,
                                     OrdemDaCategoria = 1,
                                     Ordem = 36
                                 });
            // Last student entry, at Ordem 37: free text addressed to the DT. After it, the father
            // section starts with "Nacionalidade Pai" at OrdemDaCategoria 2, Ordem 1. Unlike the
            // mother and guardian nationality entries, that entry does not set OrdemByValue.
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados dos Alunos",
                                     ParaAgregacao = true,
                                     Ativo = true,
                                     Propriadade = "Info adicional",
                                     Legenda =
                                         "Escreve aqui o que considerares importante o teu DT saber",
                                     PodeSerPreenchidoPeloUtilizador = true,
                                     TipoResposta = TiposResposta.Valor,
                                     OrdemDaCategoria = 1,
                                     Ordem = 37
                                 });
            //termina aqui as dos alunos

            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados do Pai",
                                     ParaAgregacao = true,
                                     Ativo = true,
                                     Propriadade = "Nacionalidade Pai",
                                     Legenda = "Nacionalidade",
                                     TipoResposta = TiposResposta.Valor,
                                     OrdemDaCategoria = 2,
                                     Ordem = 1
                                 });
            // Father's academic qualification. OrdemEmLista gets its own ToList copy of
            // habilitacoesAcademicas, so this entry carries an explicit list of twelve levels and
            // does not set OrdemByValue.
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados do Pai",
                                     ParaAgregacao = true,
                                     Ativo = true,
                                     Propriadade =
                                         "Form. Académica do Pai",
                                     Legenda = "Form. Académica",
                                     TipoResposta = TiposResposta.Valor,
                                     OrdemDaCategoria = 2,
                                     Ordem = 2,
                                     OrdemEmLista =
                                         habilitacoesAcademicas.ToList()
                                 });
            // Father's employment situation, at Ordem 3, with OrdemByValue set.
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados do Pai",
                                     ParaAgregacao = true,
                                     Ativo = true,
                                     Propriadade = "Sit. Emprego do Pai",
                                     Legenda = "Sit. Emprego",
                                     TipoResposta = TiposResposta.Valor,
                                     OrdemDaCategoria = 2,
                                     Ordem = 3,
                                     OrdemByValue = true
                                 });
            // Father's age at Ordem 4. In the guardian section the age entry comes last (Ordem 7)
            // instead.
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados do Pai",
                                     ParaAgregacao = true,
                                     Ativo = true,
                                     Propriadade = "Idade Pai",
                                     Legenda = "Idade",
                                     TipoResposta = TiposResposta.Valor,
                                     OrdemDaCategoria = 2,
                                     Ordem = 4,
                                     OrdemByValue = true
                                 });
            // Father's phone. ParaAgregacao is false here, as on every phone and email entry.
            // These six contact entries are the only ones in the list that set it to false
            // explicitly. They are also the only parent or guardian entries the user may fill in.
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados do Pai",
                                     ParaAgregacao = false,
                                     Ativo = true,
                                     Propriadade =
                                         "Contacto telefónico Pai",
                                     Legenda = "Nº telefone",
                                     PodeSerPreenchidoPeloUtilizador = true,
                                     TipoResposta = TiposResposta.Valor,
                                     OrdemDaCategoria = 2,
                                     Ordem = 5,
                                     OrdemByValue = true
                                 });
            // Father's email, with the same flags as the phone entry before it. Last entry of
            // OrdemDaCategoria 2.
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados do Pai",
                                     ParaAgregacao = false,
                                     Ativo = true,
                                     Propriadade = "Email Pai",
                                     Legenda = "Email",
                                     PodeSerPreenchidoPeloUtilizador = true,
                                     TipoResposta = TiposResposta.Valor,
                                     OrdemDaCategoria = 2,
                                     Ordem = 6,
                                     OrdemByValue=true
                                 });
            // Mother section (OrdemDaCategoria 3), which repeats the father's Ordem 1 to 6 layout.
            // Its keys end in "Mãe", so they stay distinct from the father's while the captions
            // repeat.
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados da Mãe",
                                     ParaAgregacao = true,
                                     Ativo = true,
                                     Propriadade = "Nacionalidade Mãe",
                                     Legenda = "Nacionalidade",
                                     TipoResposta = TiposResposta.Valor,
                                     OrdemDaCategoria = 3,
                                     Ordem = 1,
                                     OrdemByValue = true
                                 });
            // Mother's academic qualification, with its own ToList copy of habilitacoesAcademicas.
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados da Mãe",
                                     ParaAgregacao = true,
                                     Ativo = true,
                                     Propriadade =
                                         "Form. Académica da Mãe",
                                     Legenda = "Form. Académica",
                                     TipoResposta = TiposResposta.Valor,
                                     OrdemDaCategoria = 3,
                                     Ordem = 2,
                                     OrdemEmLista =
                                         habilitacoesAcademicas.ToList()
                                 });
            // Mother's employment situation, with OrdemByValue set.
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados da Mãe",
                                     ParaAgregacao = true,
                                     Ativo = true,
                                     Propriadade = "Sit. Emprego da Mãe",
                                     Legenda = "Sit. Emprego",
                                     TipoResposta = TiposResposta.Valor,
                                     OrdemDaCategoria = 3,
                                     Ordem = 3,
                                     OrdemByValue = true
                                 });
            // Mother's age at Ordem 4, with OrdemByValue set.
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados da Mãe",
                                     ParaAgregacao = true,
                                     Ativo = true,
                                     Propriadade = "Idade Mãe",
                                     Legenda = "Idade",
                                     TipoResposta = TiposResposta.Valor,
                                     OrdemDaCategoria = 3,
                                     Ordem = 4,
                                     OrdemByValue = true
                                 });
            // Mother's phone: left out of aggregation and fillable by the user, as for the father.
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados da Mãe",
                                     ParaAgregacao = false,
                                     Ativo = true,
                                     Propriadade =
                                         "Contacto telefónico Mãe",
                                     Legenda = "Nº telefone",
                                     PodeSerPreenchidoPeloUtilizador = true,
                                     TipoResposta = TiposResposta.Valor,
                                     OrdemDaCategoria = 3,
                                     Ordem = 5,
                                     OrdemByValue = true
                                 });
            // Mother's email, the last entry of OrdemDaCategoria 3.
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados da Mãe",
                                     ParaAgregacao = false,
                                     Ativo = true,
                                     Propriadade = "Email Mãe",
                                     Legenda = "Email",
                                     PodeSerPreenchidoPeloUtilizador = true,
                                     TipoResposta = TiposResposta.Valor,
                                     OrdemDaCategoria = 3,
                                     Ordem = 6,
                                     OrdemByValue=true
                                 });



            // Guardian section (OrdemDaCategoria 4) with seven entries. It starts with the
            // relationship to the student at Ordem 1, which moves nationality, qualification and
            // employment one place later than in the parent sections.
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados do Encarregado de Educação",
                                     ParaAgregacao = true,
                                     Ativo = true,
                                     Propriadade = "Parentesco do Encarregado de Educação",
                                     Legenda = "Parentesco",
                                     TipoResposta = TiposResposta.Valor,
                                     OrdemDaCategoria = 4,
                                     Ordem = 1,
                                     OrdemByValue=true
                                 });
            // Guardian nationality at Ordem 2, with OrdemByValue set.
            questionario.Add(new Pergunta
            {
                Categoria = "Dados do Encarregado de Educação",
                ParaAgregacao = true,
                Ativo = true,
                Propriadade = "Nacionalidade Encarregado de Educação",
                Legenda = "Nacionalidade",
                TipoResposta = TiposResposta.Valor,
                OrdemDaCategoria = 4,
                Ordem = 2,
                OrdemByValue = true
            });
            // Guardian academic qualification, the third and last ToList copy of
            // habilitacoesAcademicas.
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados do Encarregado de Educação",
                                     ParaAgregacao = true,
                                     Ativo = true,
                                     Propriadade =
                                         "Form. Académica do Encarregado de Educação",
                                     Legenda = "Form. Académica",
                                     TipoResposta = TiposResposta.Valor,
                                     OrdemDaCategoria = 4,
                                     Ordem = 3,
                                     OrdemEmLista =
                                         habilitacoesAcademicas.ToList()
                                 });
            // Guardian employment situation at Ordem 4.
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados do Encarregado de Educação",
                                     ParaAgregacao = true,
                                     Ativo = true,
                                     Propriadade = "Sit. Emprego do Encarregado de Educação",
                                     Legenda = "Sit. Emprego",
                                     TipoResposta = TiposResposta.Valor,
                                     OrdemDaCategoria = 4,
                                     Ordem = 4,
                                     OrdemByValue = true
                                 });
            // Guardian phone at Ordem 5, with ParaAgregacao false like the other contact entries.
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados do Encarregado de Educação",
                                     ParaAgregacao = false,
                                     Ativo = true,
                                     Propriadade =
                                         "Contacto telefónico Encarregado de Educação",
                                     Legenda = "Nº telefone",
                                     PodeSerPreenchidoPeloUtilizador = true,
                                     TipoResposta = TiposResposta.Valor,
                                     OrdemDaCategoria = 4,
                                     Ordem = 5,
                                     OrdemByValue = true
                                 });
            // Guardian email at Ordem 6, fillable by the user.
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados do Encarregado de Educação",
                                     ParaAgregacao = false,
                                     Ativo = true,
                                     Propriadade = "Email Encarregado de Educação",
                                     Legenda = "Email",
                                     PodeSerPreenchidoPeloUtilizador = true,
                                     TipoResposta = TiposResposta.Valor,
                                     OrdemDaCategoria = 4,
                                     Ordem = 6,
                                     OrdemByValue=true
                                 });
            // Guardian age is added last, at Ordem 7, so the section still ascends by Ordem.
            // Placing it at Ordem 4 as in the parent sections would mean renumbering the three
            // entries after it.
            questionario.Add(new Pergunta
                                 {
                                     Categoria = "Dados do Encarregado de Educação",
                                     ParaAgregacao = true,
                                     Ativo = true,
                                     Propriadade = "Idade Encarregado de Educação",
                                     Legenda = "Idade",
                                     TipoResposta = TiposResposta.Valor,
                                     OrdemDaCategoria = 4,
                                     Ordem = 7,
                                     OrdemByValue = true
                                 });


            // ToList copies the collected list into a new List<Pergunta> that holds the same
            // Pergunta references, with the same count and order as questionario.
            var listaQuestionario = questionario.ToList();

            // Returns the copy. questionario goes out of scope here, so the caller holds the only
            // reference to these Pergunta objects.
            return listaQuestionario;
        }

        /// <summary>
        /// Builds the introductory entry that DefaultConfigIncial places first. It is the only
        /// entry with IsEnquadramento set or Ativo false, and the only one with both
        /// OrdemDaCategoria and Ordem at 0. That puts it ahead of every other entry when sorting by
        /// category and then order. ParaAgregacao is not set. A new object is returned on every
        /// call.
        /// </summary>
        public static Pergunta GetPerguntaEnquadramento()
        {
            // Uses TiposResposta.Valor with no Opcoes. Propriadade and Legenda both hold "Texto
            // introdutório".
            var perguntaEnquadramento = new Pergunta
                                            {
                                                Categoria = "Enquadramento",
                                                Propriadade = "Texto introdutório",
                                                Ativo = false,
                                                Legenda = "Texto introdutório",
                                                Ordem = 0,
                                                OrdemDaCategoria = 0,
                                                TipoResposta = TiposResposta.Valor,
                                                IsEnquadramento = true
                                            };

            return perguntaEnquadramento;
        }
        /// <summary>
        /// Builds the student entry for subjects with a negative mark in the previous year: Ordem
        /// 13 in OrdemDaCategoria 1, which DefaultConfigIncial inserts between Ordem 12 and 14.
        /// Like "Ano de escolaridade das retenções", it is multi-choice with an empty Opcoes list,
        /// but it sets OrdemByValue and sets neither ComTotais nor OrdemEmLista.
        /// </summary>
        public static Pergunta GetPerguntaDisciplinasComNegativaAnoAnterior()
        {
            // Opcoes is a new empty list on every call, so a caller can fill it without touching
            // the list of an entry from another call.
            var pergunta = new Pergunta
            {
                Categoria = "Dados dos Alunos",
                ParaAgregacao = true,
                Ativo = true,
                Opcoes = new string[]{}.ToList(),
                Propriadade = "Disciplinas com negativa (no secundário, CIF negativa) no ano anterior",
                Legenda = "Disciplinas com negativa (no secundário, CIF negativa) no ano anterior",
                TipoResposta = TiposResposta.OpcoesMultiplas,
                OrdemByValue = true,
                OrdemDaCategoria = 1,
                Ordem = 13
            };

            return pergunta;
        }
    }


}
