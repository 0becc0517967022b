/*
 * Sets up the databases that every test in the 'db' collection shares. DbCollection makes xUnit
 * build one StandInDatabases before the first test of any class in that collection and keep it for
 * the run. Its constructor points each BdItem of the static SQL class at a database under a fresh
 * temporary directory, then creates the tables. Use lets a test move the questionnaire store to
 * another database. These connection settings are global, so parallel runs are turned off for the
 * whole assembly.
 */
using System;
using System.IO;
using MilaLia.Core;
using MilaLia.Core.Shared;
using Xunit;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace Caracterizacao.Tests
{
    /// <summary>
    /// Databases on the SQL Server stand-in, in a fresh directory: Ident (questionnaires and
    /// answers, also opened as BdItem.SQLite), Misi (MISI code tables), Regular (enrolments),
    /// Alunos (students), Prof (vocational enrolments) and Gestao (vocational students and codes).
    /// Each test adds the rows it needs.
    /// </summary>
    public class StandInDatabases
    {
        /// <summary>
        /// Computed once per test process; the GUID keeps each run's databases apart from the files
        /// of earlier runs.
        /// </summary>
        public static readonly string Dir = Path.Combine(Path.GetTempPath(), "caracterizacao-tests-" + Guid.NewGuid().ToString("N"));

        public static string Cnn(string db)
        {
            // Each name gives its own database in the shared directory, so Use("Migracoes")
            // reaches one that no other test touches.
            return "Data Source=standin:" + Dir + ";Initial Catalog=" + db;
        }

        public StandInDatabases()
        {
            Use("Ident");
            // The suite's Ident database already holds the model store; the questionnaire
            // migrations read it before anything in this part creates it.
            X(BdItem.Ident, ModelStore);
            // Several keys share one database: Regular and Ies go to Regular, AlunosRegular and
            // OPT to Alunos, and GestaoEvolutivo and ProfissionalGestao to Gestao. Tables created
            // through one key are therefore seen through the other.
            SQL.SetConnectionString(BdItem.Regular, Cnn("Regular"));
            SQL.SetConnectionString(BdItem.Ies, Cnn("Regular"));
            SQL.SetConnectionString(BdItem.AlunosRegular, Cnn("Alunos"));
            SQL.SetConnectionString(BdItem.OPT, Cnn("Alunos"));
            SQL.SetConnectionString(BdItem.Profissional, Cnn("Prof"));
            SQL.SetConnectionString(BdItem.GestaoEvolutivo, Cnn("Gestao"));
            SQL.SetConnectionString(BdItem.ProfissionalGestao, Cnn("Gestao"));
            // The Loader instance is dropped. It is built before the Misi tables below, and this
            // class sets no connection string for BdItem.Misi itself.
            new Load.Loader(Cnn("Ident"), Cnn("Misi"), Cnn("Regular"), Cnn("Prof"), Cnn("Regular"));

            // Code rows that the tests read, such as nationalities 1 and 2, are inserted here;
            // student and enrolment rows are left to each test class.
            X(BdItem.Misi, "create table Nacionalidade_MISI (PK_NacionalidadeMISI int, Nacionalidade varchar(50))",
                "insert into Nacionalidade_MISI values (1, 'Portuguesa'), (2, 'Brasileira')",
                "create table SituacaoMatricula (PK_SituacaoMatricula int)",
                "create table SituacaoEmprego_MISI (PK_SituacaoEmpregoMISI int, SituacaoEmp varchar(50))",
                "create table FormacaoAcademica_MISI (Pk_FormacaoAcademicaMISI int, FormacaoAcademica varchar(50))",
                "create table Parentesco_MISI (ID int, Parentesco varchar(50))",
                "insert into Parentesco_MISI values (1, 'Mãe')");
            // Year codes 6 and 7 are named here. This I_IdentAluno has the NOME and parents'
            // birth-date columns that the Gestao one lacks.
            X(BdItem.AlunosRegular, "create table D_NomeAnoEscolar (PK_NomeAnoEscolar int, NomeAbreviadoParaTurma varchar(10), Designacao varchar(50))",
                "insert into D_NomeAnoEscolar values (6, '6º', '6º ano'), (7, '7º', '7º ano')",
                "create table I_IdentAluno (PK_IdentAluno int, NumeroProcesso int, NOME varchar(100), SEXO char(1), NASCIMENTO datetime, ID_Nacionalidade int, ID_Nacionalidade_Mae int, ID_Nacionalidade_Pai int, ID_SituacaoEmp_Pai int, ID_SituacaoEmp_Mae int, Codigo_Nivel_Pai int, Codigo_Nivel_Mae int, DataNascimento_Pai datetime, DataNascimento_Mae datetime)",
                "create table D_EncarregadoEducacao (Pk_EncarregadoEducacao int, Tipo int, DataNascimento datetime, FK_Nacionalidade int, FK_SituacaoEmprego int, FK_FormacaoProfissional int)",
                "create table D_PercursoEscolarAluno (FK_Aluno int, FK_AnoEscolar int, AnoLectivo int)");
            // Every table is created empty and without keys, so nothing stops a row from being
            // inserted twice.
            X(BdItem.Regular, "create table M_Turma (PK_Turma int, AnoLectivo int, FK_Ano int)",
                "create table M_Matricula (PK_Matricula int, FK_Turma int, FK_Aluno int, Fk_Nivel int, EscalaoAse varchar(10), AlunoComNEE int, Fk_EncarregadoEducacao int, FK_SituacaoDaMatricula int, TemComputador int, TemInternet int, AlunoComEnsinoArticulado int)",
                "create table M_LinhaMatricula (PK_LinhaMatricula int, FK_Matricula int, FK_OfertaTurno int, FK_SituacaoMatricula int)",
                "create table M_OfertaTurno (PK_OfertaTurno int, FK_OfertaCurricular int)",
                "create table M_OfertaCurricular (PK_OfertaCurricular int, FK_Turma int, FK_MatrizCurricular int)",
                "create table C_MatrizCurricular (PK_MatrizCurricular int, FK_Disciplina int, FK_GrupoOpcaoDisciplinar int)",
                "create table C_Disciplina (PK_Disciplina int, NomeExtenso varchar(100))",
                "create table M_AdicaoCurriculoAluno (FK_Matricula int)",
                "create table M_LinhaMatriculaNotas (PK_LinhaMatriculaNota int, FK_LinhaMatricula int, FK_Avaliacao int)",
                "create table M_LinhaMatriculaNotasSecundario (PK_LinhaMatriculaNotasSecundario int, FK_LinhaMatriculaNotas int)",
                "create table M_Exame (FK_Matricula int, FK_Disciplina int, NotaFinal varchar(20))");
            // The vocational M_Matricula has no FK_Turma but has an AlunoRepetente flag;
            // D_NomeAnoEscolar names only year codes 14 and 15.
            X(BdItem.Profissional, "create table M_Turma (PK_Turma int, AnoLectivo int, FK_Ano int)",
                "create table M_OfertaCurricular (PK_OfertaCurricular int, FK_Turma int)",
                "create table M_OfertaTurno (PK_OfertaTurno int, FK_OfertaCurricular int)",
                "create table M_LinhaMatricula (PK_LinhaMatricula int, FK_Matricula int, FK_OfertaTurno int, FK_SituacaoMatricula int)",
                "create table M_Matricula (PK_Matricula int, FK_Aluno int, EscalaoAse varchar(10), AlunoComNEE int, EncarregadoEducacao int, TemComputador int, TemInternet int, AlunoRepetente int)",
                "create table D_NomeAnoEscolar (PK_NomeAnoEscolar int, Designacao varchar(50))",
                "insert into D_NomeAnoEscolar values (14, '10º ano'), (15, '11º ano')",
                "create table D_SituacaoMatricula (PK_SituacaoMatricula int)",
                "create table D_EncarregadoEducacao (Pk_EncarregadoEducacao int, Tipo int, FK_Nacionalidade int, FK_SituacaoEmprego int, FK_FormacaoProfissional int)",
                "create table D_ParentescoMISI (ID int, Parentesco varchar(50))");
            // SituacaoEmprego_MISI is created empty here and is filled by the class
            // characterisation tests.
            X(BdItem.GestaoEvolutivo, "create table I_IdentAluno (PK_IdentAluno int, NumeroProcesso int, SEXO char(1), NASCIMENTO datetime, ID_Nacionalidade int, ID_Nacionalidade_Mae int, ID_Nacionalidade_Pai int, ID_SituacaoEmp_Pai int, ID_SituacaoEmp_Mae int, Codigo_Nivel_Pai int, Codigo_Nivel_Mae int)",
                "create table Nacionalidade_MISI (PK_NacionalidadeMISI int, Nacionalidade varchar(50))",
                "insert into Nacionalidade_MISI values (1, 'Portuguesa')",
                "create table SituacaoEmprego_MISI (PK_SituacaoEmpregoMISI int, SituacaoEmp varchar(50))",
                "create table FormacaoAcademica_MISI (Pk_FormacaoAcademicaMISI int, FormacaoAcademica varchar(50))");
        }

        /// <summary>
        /// The only table with a primary key, so a second insert under the same key fails.
        /// </summary>
        public const string ModelStore = "create table _NewModelPersistence (Pk_NewModelPersistence varchar(100) primary key, Model text, CreatedOn datetime, ModifiedOn datetime)";

        /// <summary>Points the questionnaire store (BdItem.Ident and BdItem.SQLite) at one database file.</summary>
        public static void Use(string identDb)
        {
            SQL.SetConnectionString(BdItem.Ident, Cnn(identDb));
            SQL.SetConnectionString(BdItem.SQLite, "Data Source=" + SqlServerStandIn.StandIn.FileOf(Dir, identDb));
        }

        public static void X(BdItem bd, params string[] statements)
        {
            // Runs the statements in the given order, each as a separate call, so a create must
            // come before the inserts into its table.
            foreach (var s in statements) SQL.X(bd, s);
        }
    }

    /// <summary>
    /// Ties the 'db' collection name used by the test classes to one shared StandInDatabases
    /// instance.
    /// </summary>
    [CollectionDefinition("db")]
    public class DbCollection : ICollectionFixture<StandInDatabases>
    {
    }
}
