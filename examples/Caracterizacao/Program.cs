/*
 * Builds a small school in empty databases under one directory, then runs a class characterisation
 * over three students and prints it. Main picks and wipes the directory, points eight BdItem
 * connections at four catalogs there, creates and fills tables through SQL.X, then builds
 * CaraterizacaoTurma for process numbers 101–103 in 2023. The shared dir must be set before Cnn is
 * first called, which is why connection setup follows the directory choice. Categories and their
 * lines are printed in Ordem order, and lines with no positive count are skipped.
 */
using System;
using System.IO;
using System.Linq;
using Caracterizacao.Helpers;
using Caracterizacao.ViewLogic;
using MilaLia.Core;
using MilaLia.Core.Shared;

/// <summary>
/// Characterises a 7th-year class of 2023 on the SQL Server stand-in and prints its report lines.
/// It does the host's part: a small school in fresh database files, the connection strings the
/// web app's config would hold, then the part's own CaraterizacaoTurma.
/// </summary>
internal static class Program
{
    /// <summary>
    /// Set once at the start of Main and read by Cnn; before that it is null, and the concatenation
    /// in Cnn would yield "Data Source=standin:;Initial Catalog=Regular" with no directory.
    /// </summary>
    private static string dir;

    /// <summary>
    /// Joins the directory and catalog name; for example, dir "/tmp/c" and db "Misi" give "Data
    /// Source=standin:/tmp/c;Initial Catalog=Misi".
    /// </summary>
    private static string Cnn(string db)
    {
        return "Data Source=standin:" + dir + ";Initial Catalog=" + db;
    }

    /// <summary>
    /// Runs the statements one by one in the given order, so an insert can follow the create of its
    /// table in the same call.
    /// </summary>
    private static void X(BdItem bd, params string[] statements)
    {
        foreach (var s in statements) SQL.X(bd, s);
    }

    private static void Main(string[] args)
    {
        // The first argument overrides the directory; otherwise the same folder under the temp
        // path is reused on every run.
        dir = args.Length > 0 ? args[0] : Path.Combine(Path.GetTempPath(), "caracterizacao-example");
        // Removes the whole tree, so the create statements below run against catalogs with no
        // tables from an earlier run.
        if (Directory.Exists(dir)) Directory.Delete(dir, true);
        // Regular, Ies and Eb share the "Regular" catalog, and AlunosRegular and OPT share
        // "Alunos", so tables created through one of them are seen through the others; SQLite gets
        // a plain file path instead.
        SQL.SetConnectionString(BdItem.Regular, Cnn("Regular"));
        SQL.SetConnectionString(BdItem.Ies, Cnn("Regular"));
        SQL.SetConnectionString(BdItem.Eb, Cnn("Regular"));
        SQL.SetConnectionString(BdItem.Misi, Cnn("Misi"));
        SQL.SetConnectionString(BdItem.AlunosRegular, Cnn("Alunos"));
        SQL.SetConnectionString(BdItem.OPT, Cnn("Alunos"));
        SQL.SetConnectionString(BdItem.Ident, Cnn("Ident"));
        SQL.SetConnectionString(BdItem.SQLite, "Data Source=" + Path.Combine(dir, "Ident.db"));

        // The Ident catalog holds only this table, and its connection string is the first one
        // handed to CaraterizacaoTurma.
        X(BdItem.Ident, "create table _NewModelPersistence (Pk_NewModelPersistence varchar(100) primary key, Model text, CreatedOn datetime, ModifiedOn datetime)");
        // Nationality ids 1 and 2 are the values used by I_IdentAluno.ID_Nacionalidade below.
        X(BdItem.Misi, "create table Nacionalidade_MISI (PK_NacionalidadeMISI int, Nacionalidade varchar(50))",
            "insert into Nacionalidade_MISI values (1, 'Portuguesa'), (2, 'Ucraniana')",
            "create table SituacaoMatricula (PK_SituacaoMatricula int)",
            "create table SituacaoEmprego_MISI (PK_SituacaoEmpregoMISI int, SituacaoEmp varchar(50))",
            "create table FormacaoAcademica_MISI (Pk_FormacaoAcademicaMISI int, FormacaoAcademica varchar(50))",
            "create table Parentesco_MISI (ID int, Parentesco varchar(50))");
        // Students 1–3 carry process numbers 101–103; only student 1 has a D_PercursoEscolarAluno
        // row, for year 7 in 2022.
        X(BdItem.AlunosRegular, "create table D_NomeAnoEscolar (PK_NomeAnoEscolar int, NomeAbreviadoParaTurma varchar(10), Designacao varchar(50))",
            "insert into D_NomeAnoEscolar values (7, '7º', '7º ano')",
            "create table I_IdentAluno (PK_IdentAluno int, NumeroProcesso int, SEXO char(1), NASCIMENTO datetime, ID_Nacionalidade int, ID_Nacionalidade_Mae int, ID_Nacionalidade_Pai int, ID_SituacaoEmp_Pai int, ID_SituacaoEmp_Mae int, Codigo_Nivel_Pai int, Codigo_Nivel_Mae int, DataNascimento_Pai datetime, DataNascimento_Mae datetime)",
            "insert into I_IdentAluno (PK_IdentAluno, NumeroProcesso, SEXO, NASCIMENTO, ID_Nacionalidade) values (1, 101, 'F', '2010-09-16', 1), (2, 102, 'M', '2010-01-10', 2), (3, 103, 'M', '2011-03-01', 1)",
            "create table D_EncarregadoEducacao (Pk_EncarregadoEducacao int, Tipo int, DataNascimento datetime, FK_Nacionalidade int, FK_SituacaoEmprego int, FK_FormacaoProfissional int)",
            "create table D_PercursoEscolarAluno (FK_Aluno int, FK_AnoEscolar int, AnoLectivo int)",
            "insert into D_PercursoEscolarAluno values (1, 7, 2022)");
        // Class 10 is year 7 of 2023, with enrolments 1001–1003 for students 1–3; the curriculum
        // and exam tables stay empty.
        X(BdItem.Regular, "create table M_Turma (PK_Turma int, AnoLectivo int, FK_Ano int)",
            "insert into M_Turma values (10, 2023, 7)",
            "create table M_Matricula (PK_Matricula int, FK_Turma int, FK_Aluno int, Fk_Nivel int, EscalaoAse varchar(10), AlunoComNEE int, Fk_EncarregadoEducacao int, FK_SituacaoDaMatricula int, TemComputador int, TemInternet int, AlunoComEnsinoArticulado int)",
            "insert into M_Matricula values (1001, 10, 1, 7, 'A', 1, null, 1, 1, 1, 0), (1002, 10, 2, 7, 'B', 0, null, 1, 0, 0, 1), (1003, 10, 3, 7, null, 0, null, 1, 1, 1, 0)",
            "create table M_LinhaMatricula (PK_LinhaMatricula int, FK_Matricula int, FK_OfertaTurno int, FK_SituacaoMatricula int)",
            "create table M_OfertaTurno (PK_OfertaTurno int, FK_OfertaCurricular int)",
            "create table M_OfertaCurricular (PK_OfertaCurricular int, FK_Turma int, FK_MatrizCurricular int)",
            "create table C_MatrizCurricular (PK_MatrizCurricular int, FK_Disciplina int, FK_GrupoOpcaoDisciplinar int)",
            "create table C_Disciplina (PK_Disciplina int, NomeExtenso varchar(100))",
            "create table M_AdicaoCurriculoAluno (FK_Matricula int)",
            "create table M_Exame (FK_Matricula int, FK_Disciplina int, NotaFinal varchar(20))");

        const string questionario = "994DE5B7-023B-4505-A3C0-F2693879F9C9";
        // The numbers 101–103 are the NumeroProcesso values inserted above, and 2023 is the
        // AnoLectivo of class 10.
        var turma = new CaraterizacaoTurma(Cnn("Ident"), Cnn("Misi"), Cnn("Regular"), Cnn("Regular"), Cnn("Regular"),
            new[] { 101, 102, 103 }, 2023, TipoDeEnsino.Regular, questionario);

        // OrderBy is stable, so categories with equal Ordem keep the order GetLines returned them
        // in.
        foreach (var categoria in turma.GetLines().OrderBy(c => c.Ordem))
        {
            Console.WriteLine(categoria.Categoria);
            // A line is printed only when some Item2 is above zero; items ("a",1),("b",2) with no
            // OtherItems print "  Legenda: a 1, b 2".
            foreach (var linha in categoria.ListaDeLinhas.OrderBy(l => l.Ordem).Where(l => l.Items.Any(i => i.Item2 > 0)))
                Console.WriteLine("  {0}: {1}{2}", linha.Legenda,
                    string.Join(", ", linha.Items.Select(i => i.Item1 + " " + i.Item2)),
                    string.Concat(linha.OtherItems.Select(o => "; " + o.Item1 + " " + o.Item2)));
        }
    }
}
