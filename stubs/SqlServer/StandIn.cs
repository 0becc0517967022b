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
    public static class StandIn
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

        /// <summary>
        /// Rewrites the T-SQL forms SQLite lacks: db.dbo.Table and db..Table (the databases named are
        /// returned so the caller can attach them; the connection's own database becomes main),
        /// dbo.Table, TOP n of a single select, getdate(), isnull(), len() and N'' literals.
        /// Text inside string literals is left alone.
        /// </summary>
        public static string Rewrite(string sql, string ownCatalog, ISet<string> databases)
        {
            var parts = Regex.Split(sql, @"('(?:[^']|'')*')");
            var sb = new StringBuilder();
            for (var i = 0; i < parts.Length; i++)
            {
                var p = parts[i];
                if (i % 2 == 1) { sb.Append(p); continue; }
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
                p = Regex.Replace(p, @"\bN$", "");
                sb.Append(p);
            }
            var result = sb.ToString();
            var top = Top.Match(result);
            if (top.Success && !result.TrimEnd().TrimEnd(';').Contains(";"))
                result = Top.Replace(result, "$1").TrimEnd().TrimEnd(';') + " LIMIT " + top.Groups[2].Value;
            return result;
        }
    }
}
