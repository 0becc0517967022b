/*
 * Exercises the core library's data helpers. Parameterised queries and statements run across two
 * catalogs, with a join naming the other catalog through SQL.GetBdName. Cell readers convert
 * values and fall back to defaults, rows map onto typed objects and back to tables and HTML, and a
 * version registry keeps the last version of each name. The constructor sets the connection
 * strings before each test, and all tests share one Dir, so data written by one test remains for
 * the others.
 */
using System;
using System.Collections.Generic;
using System.Data;
using System.IO;
using System.Linq;
using MilaLia.Core.Extensions;
using MilaLia.Core.Extensions.Collections;
using MilaLia.Core.Extensions.Data;
using MilaLia.Core.Shared;
using Xunit;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace MilaLia.Core.Tests
{
    public class CoreTests
    {
        /// <summary>
        /// Static, so every test instance in the run points at the same folder.
        /// </summary>
        private static readonly string Dir = Path.Combine(Path.GetTempPath(), "milalia-core-tests-" + Guid.NewGuid().ToString("N"));

        public CoreTests()
        {
            SQL.SetConnectionString(BdItem.Basico, "Data Source=standin:" + Dir + ";Initial Catalog=Escola");
            SQL.SetConnectionString(BdItem.Ident, "Data Source=standin:" + Dir + ";Initial Catalog=Ident");
            SQL.SetConnectionString(BdItem.SQLite, "Data Source=" + Path.Combine(Dir, "Local.db"));
        }

        [Fact]
        public void QueriesAndStatementsRunWithParametersAcrossDatabases()
        {
            SQL.X(BdItem.Ident, "create table I_IdentAluno (PK_IdentAluno int, Nome varchar(50))");
            // The parameters are named without @. The null for nome is accepted, and two inserted
            // rows are reported.
            Assert.Equal(2, SQL.X(BdItem.Ident, "insert into I_IdentAluno values (@a, 'Ana'), (@b, @nome)", SQL.Parameter("a", 1), SQL.Parameter("b", 2), SQL.Parameter("nome", null)));
            SQL.X(BdItem.Basico, "create table M_Matricula (PK_Matricula int, FK_Aluno int)");
            SQL.X(BdItem.Basico, "insert into M_Matricula values (10, 1), (11, 2)", 30, new List<System.Data.SqlClient.SqlParameter>());

            // The filter > 10 leaves only enrolment 11, whose student 2 has a null name, so isnull
            // yields 'sem nome'.
            var t = SQL.Q(BdItem.Basico, "select top 1 M.PK_Matricula, isnull(I.Nome, 'sem nome') Nome from M_Matricula M join " + SQL.GetBdName(BdItem.Ident) + ".dbo.I_IdentAluno I on I.PK_IdentAluno = M.FK_Aluno where M.PK_Matricula > @min order by M.PK_Matricula",
                SQL.Parameter("min", 10));

            Assert.Equal("Ident", SQL.GetBdName(BdItem.Ident));
            var row = Assert.Single(t.Rows.Cast<DataRow>());
            Assert.Equal(11, row.Try("PK_Matricula", 0));
            Assert.Equal("sem nome", row.Try("Nome"));
            Assert.True(SQL.CanConnectTo(BdItem.Ident));
            // Sage has no connection string set, so CanConnectTo gives false and a query throws
            // InvalidOperationException.
            Assert.False(SQL.CanConnectTo(BdItem.Sage));
            Assert.Throws<InvalidOperationException>(() => SQL.Q(BdItem.Sage, "select 1"));
        }

        [Fact]
        public void CellReadersConvertAndFallBackToTheDefault()
        {
            var t = new DataTable();
            t.Columns.Add("Id", typeof(long));
            t.Columns.Add("Nota", typeof(string));
            t.Rows.Add(3L, "12");
            t.Rows.Add(DBNull.Value, "x");
            t.Rows.Add(1L, null);
            t.Rows.Add(3L, "14");

            Assert.Equal(3, t.FirstCell(0));
            // An empty clone has no cell, so FirstCell gives the default 0.
            Assert.Equal(0, t.Clone().FirstCell(0));
            // Distinct skips DBNull, null and repeats, keeping first-seen order: Id gives 3, 1 and
            // Nota gives 12, x, 14.
            Assert.Equal(new[] { 3, 1 }, t.Distinct("Id"));
            Assert.Equal(new[] { "12", "x", "14" }, t.Distinct<string>("Nota"));
            Assert.Equal(12, t.Rows[0].Try("Nota", 0));
            // Text that cannot convert, a DBNull cell and a missing column all give the supplied
            // -1 instead of throwing.
            Assert.Equal(-1, t.Rows[1].Try("Nota", -1));
            Assert.Equal(-1, t.Rows[1].Try("Id", -1));
            Assert.Equal(-1, t.Rows[0].Try("Falta", -1));
            Assert.Equal("", t.Rows[2].Try("Nota"));
            var notas = t.ToDictionary<int, string>("Id", "Nota");
            // Key 3 appears twice, and the first row's 12 is kept; a missing key read with Try
            // gives the supplied default.
            Assert.Equal("12", notas[3]);
            Assert.Equal("", notas.Try(9, ""));
        }

        private class Aluno
        {
            public int Id { get; set; }
            public string Nome { get; set; }
            public DateTime? Nascimento { get; set; }
        }

        [Fact]
        public void RowsMapOntoTypesAndBack()
        {
            var t = new DataTable();
            t.Columns.Add("ID", typeof(long));
            t.Columns.Add("nome", typeof(string));
            t.Columns.Add("Nascimento", typeof(string));
            t.Rows.Add(7L, "Rui", "2010-05-04");
            t.Rows.Add(8L, DBNull.Value, DBNull.Value);

            // Column names match properties regardless of case, as ID to Id and nome to Nome. The
            // long converts to int, the date text converts to DateTime?, and DBNull leaves a
            // property at its default.
            var alunos = t.ToTypedList<Aluno>();

            Assert.Equal(new[] { 7, 8 }, alunos.Select(a => a.Id));
            Assert.Equal("Rui", alunos[0].Nome);
            Assert.Equal(new DateTime(2010, 5, 4), alunos[0].Nascimento);
            Assert.Null(alunos[1].Nascimento);
            var back = alunos.ToDataTable();
            // Columns are named after the properties, in declaration order, not after the source
            // table's columns.
            Assert.Equal(new[] { "Id", "Nome", "Nascimento" }, back.ColumnNames());
            Assert.Contains("<td>Rui</td>", back.ToHTML(1));
        }

        [Fact]
        public void VersionRegistryKeepsTheLastVersionOfEachName()
        {
            var a = new VersionedHistoryRegistry("A");
            // A name with no versions yet gives null.
            Assert.Null(a.GetLastVersion());
            a.CreateVersion("um", 1, "teste");
            a.CreateVersion("dois", 2, "teste");
            // Versions under B do not touch A, whose last version stays 2 with description dois.
            new VersionedHistoryRegistry("B").CreateVersion("outro", 5, "teste");

            var last = a.GetLastVersion();
            Assert.Equal(2, last.Version);
            Assert.Equal("dois", last.Description);
        }
    }
}
