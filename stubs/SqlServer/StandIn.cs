// Stand-in for SQL Server, which can't be had here: the same SQL runs on SQLite through
// Mono.Data.Sqlite. A "server" is a directory and each database one file <name>.db in it.
// Connection string form: "Data Source=standin:<directory>;Initial Catalog=<database>".
// Only the T-SQL forms the jobs' SQL uses and SQLite lacks are rewritten (see Rewrite).
using System;
using System.Collections.Generic;
using System.Data.Common;
using System.IO;
using System.Linq;
using System.Text;
using System.Text.RegularExpressions;

namespace SqlServerStandIn
{
    public static partial class StandIn
    {
        public const string Prefix = "standin:";

        /// <summary>True when the connection string names the stand-in rather than a real server.</summary>
        public static bool Handles(string connectionString)
        {
            return Directory(connectionString) != null;
        }

        /// <summary>A connection (not yet open) to the database the connection string names.</summary>
        public static DbConnection Open(string connectionString)
        {
            var dir = Directory(connectionString);
            if (dir == null) throw new ArgumentException("Not a stand-in connection string: " + connectionString);
            return new StandInConnection(dir, Catalog(connectionString), connectionString);
        }

        /// <summary>The SQLite file that holds database <paramref name="name"/> in directory <paramref name="dir"/>.</summary>
        public static string FileOf(string dir, string name)
        {
            System.IO.Directory.CreateDirectory(dir);
            var existing = System.IO.Directory.GetFiles(dir, "*.db")
                .FirstOrDefault(f => string.Equals(Path.GetFileNameWithoutExtension(f), name, StringComparison.OrdinalIgnoreCase));
            return existing ?? Path.Combine(dir, name + ".db");
        }

        internal static string Directory(string connectionString)
        {
            if (string.IsNullOrEmpty(connectionString)) return null;
            var b = new DbConnectionStringBuilder { ConnectionString = connectionString };
            object ds;
            if (!b.TryGetValue("Data Source", out ds) && !b.TryGetValue("Server", out ds)) return null;
            var s = Convert.ToString(ds);
            return s.StartsWith(Prefix, StringComparison.OrdinalIgnoreCase) ? s.Substring(Prefix.Length) : null;
        }

        internal static string Catalog(string connectionString)
        {
            var b = new DbConnectionStringBuilder { ConnectionString = connectionString };
            object c;
            if (b.TryGetValue("Initial Catalog", out c) || b.TryGetValue("Database", out c)) return Convert.ToString(c);
            return "master";
        }

        private static readonly Regex ThreePart = new Regex(@"\[?([A-Za-z_][\w]*)\]?\s*\.\s*(?:\[?dbo\]?)?\s*\.(?=\s*\[?[A-Za-z_])", RegexOptions.IgnoreCase);
        private static readonly Regex TwoPart = new Regex(@"(?<![\w\].])\[?dbo\]?\.(?=\s*\[?[A-Za-z_])", RegexOptions.IgnoreCase);
        private static readonly Regex Top = new Regex(@"^(\s*select\s+(?:distinct\s+)?)top\s*\(?\s*(\d+)\s*\)?\s+", RegexOptions.IgnoreCase);
        private static readonly Regex IfExists = new Regex(@"^\s*if\s+(not\s+)?exists\s*\(\s*select\s+\w+\s+from\s+information_schema\.tables\s+where\s+table_name\s*=\s*'([^']*)'\s*\)\s*(.*)$", RegexOptions.IgnoreCase | RegexOptions.Singleline);

        /// <summary>
        /// The statement of "if [not] exists (select table_name from information_schema.tables
        /// where table_name = 'T') statement", with whether it runs when T exists; null for other SQL.
        /// </summary>
        public static Tuple<string, string, bool> IfTableExists(string sql)
        {
            var m = IfExists.Match(sql);
            if (!m.Success) return null;
            return Tuple.Create(m.Groups[2].Value, m.Groups[3].Value, !m.Groups[1].Success);
        }

        /// <summary>
        /// Rewrites the T-SQL forms SQLite lacks: db.dbo.Table and db..Table (the databases named are
        /// added to <paramref name="databases"/> so the caller can attach them; the connection's own
        /// database becomes main), dbo.Table, DELETE without FROM, TOP n of a single select, getdate(), isnull(), len(),
        /// N'' literals, + next to a string literal (concatenation), the type argument of
        /// datediff/convert (see Functions.cs), "(select ...) union (select ...)", and the forms of
        /// Clauses.cs, which read the columns a table declares through <paramref name="columnsOf"/>.
        /// Text inside string literals is left alone.
        /// </summary>
        public static string Rewrite(string sql, string ownCatalog, ISet<string> databases, Func<string, IDictionary<string, string>> columnsOf = null)
        {
            var parts = Regex.Split(sql, @"('(?:[^']|'')*')");
            for (var i = 0; i < parts.Length; i += 2)
            {
                var p = parts[i];
                p = ThreePart.Replace(p, m =>
                {
                    var db = m.Groups[1].Value;
                    if (string.Equals(db, ownCatalog, StringComparison.OrdinalIgnoreCase)) return "main.";
                    databases.Add(db);
                    return "[" + db + "].";
                });
                p = TwoPart.Replace(p, "");
                p = Regex.Replace(p, @"\bgetdate\s*\(\s*\)", "datetime('now','localtime')", RegexOptions.IgnoreCase);
                p = Regex.Replace(p, @"\bisnull\s*\(", "ifnull(", RegexOptions.IgnoreCase);
                p = Regex.Replace(p, @"\blen\s*\(", "length(", RegexOptions.IgnoreCase);
                p = Regex.Replace(p, @"(^|;)(\s*)delete\s+(?!from\b|top\b)", "$1$2delete from ", RegexOptions.IgnoreCase);
                p = Regex.Replace(p, @"\b(datediff)\s*\(\s*(\w+)\s*,", "$1('$2',", RegexOptions.IgnoreCase);
                p = Regex.Replace(p, @"\b(convert)\s*\(\s*(\w+)\s*(?:\(\s*(?:\d+|max)\s*\))?\s*,", "$1('$2',", RegexOptions.IgnoreCase);
                if (i + 1 < parts.Length)
                {
                    p = Regex.Replace(p, @"\bN$", "");
                    p = Regex.Replace(p, @"\+(\s*)$", "||$1");
                }
                if (i > 0) p = Regex.Replace(p, @"^(\s*)\+", "$1||");
                parts[i] = p;
            }
            var result = string.Concat(parts);
            if (Regex.IsMatch(result, @"^\s*\(\s*select\b", RegexOptions.IgnoreCase))
            {
                result = Regex.Replace(result, @"^\s*\(", "select * from (");
                result = Regex.Replace(result, @"\)\s*union(\s+all)?\s*\(\s*(?=select\b)", ") union$1 select * from (", RegexOptions.IgnoreCase);
            }
            var top = Top.Match(result);
            if (top.Success && !result.TrimEnd().TrimEnd(';').Contains(";"))
                result = Top.Replace(result, "$1").TrimEnd().TrimEnd(';') + " LIMIT " + top.Groups[2].Value;
            return DeleteOutputInto(Clauses(result, columnsOf), columnsOf);
        }
    }
}
