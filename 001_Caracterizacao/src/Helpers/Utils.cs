/*
 * Provides static helpers for the characterization code. They cover string tests built on double
 * and int parsing, an age calculation from a birth date, and two lookups that read school-year
 * designations and student names from the OPT database. They also include a formatter that groups
 * repeated year labels and a fixed id-to-label table. The two query helpers write caller ids into
 * the SQL text with FormatWith and map the returned rows into lists or dictionaries keyed by id.
 * Vars holds the id sets that MatriculasProfijLoader uses to route disciplines into the LE(I),
 * LE(II) and LE(III) columns.
 */
using MilaLia.Core;
using MilaLia.Core.Shared;
using MilaLia.Core.Extensions;
using MilaLia.Core.Extensions.Collections;
using MilaLia.Core.Extensions.Data;
using System;
using System.Collections.Generic;
using System.Data;
using System.Linq;

namespace Caracterizacao.Helpers
{
    public static class Utils
    {
        /// <summary>
        /// Collapses repeated labels into one entry with its count, keeping the order in which each
        /// label first appears; for ["A","A","B"] the result is "A(2),B", and an empty input gives
        /// "".
        /// </summary>
        public static string GetStringAnosAgrupado(IEnumerable<string> anos)
        {
            var anosAgrupados = anos.GroupBy(x => x);

            var anosAgrupadosList = new List<string>();
            foreach (var anoGrupo in anosAgrupados)
            {
                var key = anoGrupo.Key;
                var count = anoGrupo.Count();

                // Single occurrences keep the bare label, so only repeated labels carry a "(n)"
                // suffix.
                if (count > 1)
                    key += "(" + count + ")";

                anosAgrupadosList.Add(key);
            }

            return string.Join(",", anosAgrupadosList);
        }

        public static List<string> GetAnosString(IEnumerable<int> idsAnos)
        {
            var anos = new List<string>();

            // The ids are written straight into the IN list of the query text rather than passed
            // as parameters.
            var dt = SQL.Q(BdItem.OPT, @"select PK_NomeAnoEscolar, Designacao from d_nomeanoescolar where PK_NomeAnoEscolar in ({0}) ".FormatWith(idsAnos.ToCsv()), SQL.EmptyParam);

            var dic = dt.ToDictionary("PK_NomeAnoEscolar", "Designacao");
            // Results follow ascending id order, not the caller's order, and a repeated id yields
            // a repeated designation.
            foreach (var ano in idsAnos.OrderBy(x => x))
            {
                // An id with no matching row contributes "", so the list length still equals the
                // number of ids passed in.
                var anoString = dic.Try(ano, "");
                anos.Add(anoString);
            }

            return anos;

        }

        /// <summary>
        /// Returns true only for the empty string; null and whitespace-only strings give false.
        /// </summary>
        public static bool IsEmpty(this string s)
        {
            return new List<string> { "" }.Contains(s);
        }

        /// <summary>
        /// For "3" the parse yields 3 and the result is true; "0", "-2" and non-numeric text give
        /// false. Parsing uses the current culture, as IsNumeric does.
        /// </summary>
        public static bool IsNumericAndGreaterThanZero(this string s)
        {
            if (IsNumeric(s))
            {
                double res;
                double.TryParse(s, out res);
                return res > 0;
            }

            return false;
        }

        /// <summary>
        /// Checks if a given string can be converted to double (not All Cultures)
        /// </summary>
        /// <param name="value">a string</param>
        /// <returns>true if it can be converted</returns>
        public static bool IsNumeric(this string value)
        {
            double retNum;
            return double.TryParse(value, out retNum);
        }

        /// <summary>
        /// Same check for whole numbers in int range; "2.5" and values beyond int range give false.
        /// </summary>
        public static bool IsInteger(this string value)
        {
            int retNum;
            return int.TryParse(value, out retNum);
        }

        /// <summary>
        /// Takes the difference in years and subtracts one when the current month and day have not
        /// yet reached the birth month and day. Someone born on day 20 of month 5 and checked on
        /// day 19 of month 5 fourteen years later gives 14 - 1 = 13. The result depends on the
        /// local clock.
        /// </summary>
        public static int CalculateIdade(DateTime DataNascimento)
        {
            var anos = DateTime.Now.Year - DataNascimento.Year;

            if (DateTime.Now.Month < DataNascimento.Month || (DateTime.Now.Month == DataNascimento.Month && DateTime.Now.Day < DataNascimento.Day))
                anos--;

            return anos;
        }

        /// <summary>
        /// Não usar!
        /// </summary>
        /// <returns></returns>
        public static Dictionary<int, string> HashAnosEscolares()
        {
            // Keys run from 1 to 49 with no gaps; several keys map to the same label, so the table
            // cannot be inverted.
            var res = new Dictionary<int, string>();

            // PE
            res[1] = "P3";
            res[2] = "P4";
            res[3] = "P5";
            res[4] = "P6";

            // ANOS
            res[5] = "1º ano";
            res[6] = "2º ano";
            res[7] = "3º ano";
            res[8] = "4º ano";
            res[9] = "5º ano";
            res[10] = "6º ano";
            res[11] = "7º ano";
            res[12] = "8º ano";
            res[13] = "9º ano";
            res[14] = "10º ano";
            res[15] = "11º ano";
            res[16] = "12º ano";

            // PP
            res[17] = "P-CIDSE";
            res[18] = "CEF 1A - 1";
            res[19] = "CEF 1A - 2";
            res[20] = "CEF 1B";
            res[21] = "CEF 2 - 1";
            res[22] = "CEF 2 - 2";
            res[23] = "CEF 3";
            res[24] = "OP-I";
            res[25] = "OP-II";
            res[26] = "OP-III";
            res[27] = "P-CIDSE";
            res[28] = "P-CIDDOV";
            res[29] = "P-CIDPP";
            res[30] = "P-CIDOCUP";
            res[31] = "OP-PROF";

            // PROFIJ
            res[32] = "PROFIJ N 1";
            res[33] = "PROFIJ N 2 T 2";
            res[34] = "PROFIJ N 2 T 2";
            res[35] = "PROFIJ N 2 T 3";
            res[36] = "PROFIJ N 3";
            res[37] = "PROFIJ N 3";
            res[38] = "PROFIJ N 3";

            // Creche
            res[39] = "Creche";
            res[40] = "Creche";
            res[41] = "Creche";

            // Adultos
            res[42] = "CEF 5 - 1";
            res[43] = "CEF 5 - 2";
            res[44] = "CEF 6";
            res[45] = "CFC";
            res[46] = "UNECA";
            res[47] = "CEF 4";

            // EFA
            res[48] = "Voc 2";
            res[49] = "Voc 3";

            return res;
        }

        /// <summary>
        /// Label groups for student, parent and guardian data fields.
        /// </summary>
        static string[] NomesDadosAluno = new string[]
        {
                                            "Retenções ano",
                                            "Retenções global",
                                            "LE(I)",
                                            "LE(II)", 
                                            "LE(III)",
                                            "Ensino articulado",
                                            "Portugues lingua não materna",
                                            "Sexo",
                                            "Nacionalidade",
                                            "Escalão ASE",
                                            "NEE",
                                            "Idade 15 Set",
                                            "Idade 31 Dez"
        };

        static string[] NomesDadosPais = new string[]
        {
                                            "Nacionalidade mãe",
                                            "Nacionalidade pai",
                                            "Parentesco do E. Edu",
                                            "Sit. Emprego do Pai", 
                                            "Form. Académica do Pai",
                                            "Sit. Emprego da Mãe",
                                            "Form. Académica da Mãe",
                                            "Idade Pai",
                                            "Idade Mãe"                                            
        };

        static string[] NomesDadosEE = new string[]
        {
                                            "Parentesco do E. Edu.",
                                            "Form. Académica do E. Edu.",
                                            "Sit. Emprego do E. Edu.",
                                            "Nacionalidade E. Edu.",
                                            "Idade Encarregado de Educação"
        };

        /// <summary>
        /// Maps each process number to the student's NOME; a process number with no row is absent
        /// from the result, and a repeated number keeps the last row read.
        /// </summary>
        public static Dictionary<int, string> GetAlunos(List<int> l)
        {
            var dic = new Dictionary<int, string>();

            // The numbers are joined with commas into the IN clause of the query text.
            var query = @"SELECT NOME, NumeroProcesso FROM I_IdentAluno where NumeroProcesso in({0})".FormatWith(string.Join(",", l));
            var dt = SQL.Q(BdItem.OPT, query, SQL.EmptyParam);
            foreach (DataRow r in dt.Rows)
            {
                dic[r.Try("NumeroProcesso", 0)] = r.Try("NOME", "");
            }

            return dic;
        }

        /// <summary>
        /// Only the first and last characters are checked, not the content: "[]" and "[a]" give
        /// true, while "a" and "[" give false.
        /// </summary>
        public static bool EJson(string s)
        {
            return s.StartsWith("[") && s.EndsWith("]");
        }
    }
    /// <summary>
    /// Each array lists ids that the loader compares with the int of each tuple from
    /// HashGruposOpcaoDisciplinar to decide whether that discipline fills LE(I), LE(II) or LE(III);
    /// an id present in two arrays would fill both columns.
    /// </summary>
    public class Vars
    {
        public Vars()
        {
        }

        public static readonly int[] LEI = new int[] { 21, 25, 22 };
        public static readonly int[] LEII = new int[] { 26, 23, 24 };
        public static readonly int[] LEIII = new int[] { 43 };

    }
}
