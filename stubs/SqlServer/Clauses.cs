// Stand-in for SQL Server (see StandIn.cs): the T-SQL forms whose meaning SQLite reads otherwise,
// rewritten as SQL Server defines them: nested joins, unqualified columns of an ON clause, date
// literals compared with a datetime column and DELETE ... OUTPUT deleted.... INTO.
using System;
using System.Collections.Generic;
using System.Linq;
using System.Text;
using System.Text.RegularExpressions;

namespace SqlServerStandIn
{
    public static partial class StandIn
    {
        private static readonly Regex Token = new Regex(@"'(?:[^']|'')*'|\[[^\]]*\]|[A-Za-z_@#][\w@#$]*|\d+(?:\.\d+)?|<=|>=|<>|!=|\|\||\S");
        private static readonly HashSet<string> NotAlias = new HashSet<string>(StringComparer.OrdinalIgnoreCase)
            { "on", "join", "inner", "left", "right", "full", "cross", "outer", "where", "group", "order", "having", "union", "except", "intersect", "with", "set", "select", "limit", "output", "values", "natural", "using" };
        private static readonly HashSet<string> NotColumn = new HashSet<string>(StringComparer.OrdinalIgnoreCase)
            { "and", "or", "not", "is", "null", "in", "like", "between", "exists", "case", "when", "then", "else", "end", "collate", "escape", "as", "select" };
        private static readonly HashSet<string> EndsFrom = new HashSet<string>(StringComparer.OrdinalIgnoreCase)
            { "where", "group", "order", "having", "union", "except", "intersect", "set", "limit", "output" };

        private class TableRef
        {
            public int Token;
            public string Name, Alias;
            public IDictionary<string, string> Columns;
        }

        private class OnClause
        {
            public int LeftStart, Token;
            public readonly List<int> Names = new List<int>();
        }

        private class Scope
        {
            public bool InFrom, ExpectTable, ExpectAlias;
            public int FromStart;
            public OnClause Current;
            public readonly List<TableRef> Tables = new List<TableRef>();
            public readonly List<int[]> Pending = new List<int[]>(); // {right operand start, left operand start} of joins awaiting their ON
            public readonly List<int> Joins = new List<int>();
            public readonly List<OnClause> Ons = new List<OnClause>();
        }

        /// <summary>
        /// Reads the FROM clauses: a nested "A JOIN B JOIN C ON x ON y" gets the parentheses SQL Server
        /// implies (A JOIN (B JOIN C ON x) ON y); an unqualified column of an ON clause that more than
        /// one table of the FROM holds is qualified by the one table, among those joined so far, that
        /// holds it (SQLite would look at every table of the FROM); a date literal compared with a
        /// column declared as a date or time is compared as a date (see DateLiterals).
        /// </summary>
        private static string Clauses(string sql, Func<string, IDictionary<string, string>> columnsOf)
        {
            var tokens = Token.Matches(sql).Cast<Match>().ToList();
            var inserts = new List<KeyValuePair<int, string>>();
            var all = new List<TableRef>();
            var cache = new Dictionary<string, IDictionary<string, string>>(StringComparer.OrdinalIgnoreCase);
            Func<string, IDictionary<string, string>> columns = name =>
            {
                IDictionary<string, string> c;
                if (columnsOf == null) return null;
                if (!cache.TryGetValue(name, out c)) cache[name] = c = columnsOf(name);
                return c;
            };
            Func<int, string> text = i => i < tokens.Count ? tokens[i].Value : "";
            var scopes = new Stack<Scope>();
            var parens = new Stack<bool>();
            var cur = new Scope();
            Action finish = () => Qualify(cur, tokens, inserts);
            Func<string, bool> isWord = w => w.Length > 0 && (char.IsLetter(w[0]) || w[0] == '_' || w[0] == '[');
            for (var i = 0; i < tokens.Count; i++)
            {
                var t = text(i);
                if (t == "(")
                {
                    var sub = text(i + 1).Equals("select", StringComparison.OrdinalIgnoreCase);
                    parens.Push(sub);
                    if (!sub) continue;
                    if (cur.ExpectTable)
                    {
                        cur.Tables.Add(new TableRef { Token = i });
                        cur.ExpectTable = false;
                        cur.ExpectAlias = true;
                    }
                    scopes.Push(cur);
                    cur = new Scope();
                    continue;
                }
                if (t == ")")
                {
                    if (parens.Count > 0 && parens.Pop() && scopes.Count > 0)
                    {
                        finish();
                        cur = scopes.Pop();
                    }
                    continue;
                }
                if (t == ";")
                {
                    finish();
                    cur = new Scope();
                    continue;
                }
                var word = isWord(t);
                if (cur.ExpectAlias)
                {
                    cur.ExpectAlias = false;
                    if (t.Equals("as", StringComparison.OrdinalIgnoreCase)) word = isWord(t = text(++i));
                    if (word && !NotAlias.Contains(t))
                    {
                        cur.Tables.Last().Alias = t;
                        continue;
                    }
                }
                if (cur.ExpectTable && word)
                {
                    var table = new TableRef { Token = i, Name = t };
                    while (text(i + 1) == "." && text(i + 2) != "")
                    {
                        table.Name += "." + text(i + 2);
                        i += 2;
                    }
                    table.Columns = columns(table.Name);
                    cur.Tables.Add(table);
                    all.Add(table);
                    cur.ExpectTable = false;
                    cur.ExpectAlias = true;
                    continue;
                }
                cur.ExpectTable = false;
                var lower = t.ToLowerInvariant();
                if (lower == "from" || lower == "update" || lower == "into")
                {
                    cur.InFrom = lower == "from";
                    cur.ExpectTable = true;
                    cur.FromStart = i + 1;
                    cur.Current = null;
                }
                else if (lower == "join")
                {
                    cur.Joins.Add(i);
                    cur.ExpectTable = true;
                    cur.Current = null;
                    if (!text(i - 1).Equals("cross", StringComparison.OrdinalIgnoreCase))
                        cur.Pending.Add(new[] { i + 1, cur.Pending.Count > 0 ? cur.Pending.Last()[0] : cur.FromStart });
                }
                else if (lower == "on" && cur.InFrom && cur.Pending.Count > 0)
                {
                    var join = cur.Pending.Last();
                    cur.Pending.RemoveAt(cur.Pending.Count - 1);
                    if (cur.Joins.Any(j => j >= join[0] && j < i))
                    {
                        inserts.Add(new KeyValuePair<int, string>(tokens[join[0]].Index, "("));
                        inserts.Add(new KeyValuePair<int, string>(tokens[i].Index, ") "));
                    }
                    cur.Current = new OnClause { LeftStart = join[1], Token = i };
                    cur.Ons.Add(cur.Current);
                }
                else if (EndsFrom.Contains(lower))
                {
                    cur.InFrom = false;
                    cur.Current = null;
                    cur.Pending.Clear();
                }
                else if (lower == "," && cur.InFrom && cur.Current == null)
                    cur.ExpectTable = true;
                else if (word && text(i + 1) == "(") { }
                else if (NotAlias.Contains(lower))
                    cur.Current = null;
                else if (word && cur.Current != null && !NotColumn.Contains(lower) && text(i - 1) != "." && text(i + 1) != ".")
                    cur.Current.Names.Add(i);
            }
            finish();
            while (scopes.Count > 0)
            {
                cur = scopes.Pop();
                finish();
            }
            var result = new StringBuilder(sql);
            foreach (var insert in inserts.OrderByDescending(x => x.Key))
                result.Insert(insert.Key, insert.Value);
            return DateLiterals(result.ToString(), all);
        }

        private static string Unbracket(string name)
        {
            return name.Trim('[', ']');
        }

        /// <summary>Qualifies the ON clauses' unqualified columns of one FROM (see Clauses).</summary>
        private static void Qualify(Scope scope, List<Match> tokens, List<KeyValuePair<int, string>> inserts)
        {
            Func<TableRef, string, bool> holds = (t, c) => t.Columns != null && t.Columns.ContainsKey(c);
            foreach (var on in scope.Ons)
            {
                var joined = scope.Tables.Where(t => t.Token >= on.LeftStart && t.Token < on.Token).ToList();
                if (joined.Any(t => t.Columns == null)) continue;
                foreach (var n in on.Names)
                {
                    var column = Unbracket(tokens[n].Value);
                    var owners = joined.Where(t => holds(t, column)).ToList();
                    if (owners.Count != 1 || scope.Tables.Count(t => holds(t, column)) < 2) continue;
                    var owner = owners[0];
                    inserts.Add(new KeyValuePair<int, string>(tokens[n].Index, (owner.Alias ?? owner.Name.Split('.').Last()) + "."));
                }
            }
        }

        private const string DateLiteral = @"'\d{4}-?\d{2}-?\d{2}(?:[ T]\d{1,2}:\d{2}(?::\d{2}(?:\.\d+)?)?)?'";
        private static readonly Regex Compared = new Regex(@"(?<![\w.\]])(?<col>(?:(?:\[[^\]]+\]|\w+)\.){0,2}(?:\[[^\]]+\]|\w+))(?<op>\s*(?:<=|>=|<>|!=|=|<|>)\s*|\s+(?:not\s+)?between\s+)(?<a>" + DateLiteral + @")(?:(?<and>\s+and\s+)(?<b>" + DateLiteral + "))?", RegexOptions.IgnoreCase);

        /// <summary>
        /// A date literal ('yyyymmdd' or 'yyyy-mm-dd', with or without a time) compared with a column
        /// that a table of the statement declares as a date or time: SQL Server converts the literal to
        /// a date; here both sides become the same sortable text through standin_date (Functions.cs),
        /// whatever form the column's values were stored in.
        /// </summary>
        private static string DateLiterals(string sql, List<TableRef> tables)
        {
            return Compared.Replace(sql, m =>
            {
                var column = Unbracket(m.Groups["col"].Value.Split('.').Last());
                var between = m.Groups["op"].Value.ToLowerInvariant().Contains("between");
                if (between != m.Groups["b"].Success) return m.Value;
                string type = null;
                if (!tables.Any(t => t.Columns != null && t.Columns.TryGetValue(column, out type) && Regex.IsMatch(type, "date|time", RegexOptions.IgnoreCase)))
                    return m.Value;
                Func<string, string> literal = s =>
                {
                    var d = Dates.Parse(s.Trim('\''), 0);
                    return d == null ? s : "'" + Dates.Sortable(d.Value) + "'";
                };
                return "standin_date(" + m.Groups["col"].Value + ")" + m.Groups["op"].Value + literal(m.Groups["a"].Value)
                    + (between ? m.Groups["and"].Value + literal(m.Groups["b"].Value) : "");
            });
        }

        public const string OutputSavepoint = "savepoint standin_output";
        private static readonly Regex DeleteOutput = new Regex(@"^\s*delete\s+(?:top\s*\(?\s*(?<n>\d+)\s*\)?\s+)?(?:from\s+)?(?<t>[\w\[\].]+)\s+output\s+(?<cols>.+?)\s+into\s+(?<into>[\w\[\].]+)(?<list>\s*\([^)]*\))?(?:\s+where\s+(?<where>.+?))?\s*;?\s*$", RegexOptions.IgnoreCase | RegexOptions.Singleline);

        /// <summary>
        /// DELETE [TOP (n)] [FROM] T OUTPUT deleted.a, ..., expr INTO U [(columns)] [WHERE ...]: the
        /// rows deleted (up to n) are the rows written into U, both in one savepoint so that they
        /// move whole or not at all (StandInCommand undoes it when a statement fails). Without a
        /// column list the values fill U's columns but its identity column, as in SQL Server.
        /// </summary>
        private static string DeleteOutputInto(string sql, Func<string, IDictionary<string, string>> columnsOf)
        {
            var m = DeleteOutput.Match(sql);
            if (!m.Success) return sql;
            var target = columnsOf == null || m.Groups["list"].Success ? null : columnsOf(m.Groups["into"].Value);
            var list = target == null ? m.Groups["list"].Value
                : " (" + string.Join(", ", target.Where(c => c.Value != "integer primary key").Select(c => "[" + c.Key + "]")) + ")";
            var table = m.Groups["t"].Value;
            var where = m.Groups["where"].Success ? m.Groups["where"].Value : "1";
            var rows = m.Groups["n"].Success
                ? "rowid in (select rowid from " + table + " where " + where + " order by rowid limit " + m.Groups["n"].Value + ")"
                : where;
            var values = Regex.Replace(m.Groups["cols"].Value, @"\bdeleted\s*\.\s*", "", RegexOptions.IgnoreCase);
            return OutputSavepoint + "; insert into " + m.Groups["into"].Value + list + " select " + values + " from " + table + " where " + rows
                + "; delete from " + table + " where " + rows + "; release standin_output";
        }
    }
}
