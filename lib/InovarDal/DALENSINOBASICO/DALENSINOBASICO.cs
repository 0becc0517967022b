// InovarDal: SubSonic 2 ActiveRecord classes of the DALENSINOBASICO database (table, columns, collection), written the way SubSonic generates them.
using System;
using SubSonic;

namespace InovarDal.DALENSINOBASICO
{
    /// <summary>Query entry points on this database's provider.</summary>
    public static class DB
    {
        /// <summary>
        /// Each call returns a new, empty SubSonic Select bound to DB.Provider, so any query
        /// started here runs on the Basico provider. The caller still has to add From, Where and an
        /// execute call before anything reaches the database.
        /// </summary>
        public static Select Select() { return new Select(Provider); }
        /// <summary>
        /// The column names are passed straight into the Select and end up in the SQL. Use the
        /// Columns strings, such as "PK_Turma", not the C# property names, whose prefixes are cased
        /// differently (Pk_Turma).
        /// </summary>
        public static Select Select(params string[] columns) { return new Select(Provider, columns); }
        /// <summary>
        /// This overload builds a Select that carries only the given aggregates, for counts or
        /// sums, and it is still bound to the Basico provider.
        /// </summary>
        public static Select Select(params Aggregate[] aggregates) { return new Select(Provider, aggregates); }
        /// <summary>
        /// Returns a Delete on the Basico provider. No row is removed until the caller names a
        /// table, adds a condition and executes it.
        /// </summary>
        public static Delete Delete() { return new Delete(Provider); }
        /// <summary>
        /// The value is read on every access, not cached, so it returns whatever
        /// SubsonicProviderHelpers.Basico holds at that moment. The property is internal, so only
        /// classes in this assembly bind queries through it.
        /// </summary>
        internal static DataProvider Provider { get { return InovarDal.SubSonicHelper.Provider.SubsonicProviderHelpers.Basico; } }
    }

    public partial struct Tables
    {
        /// <summary>
        /// These are static readonly fields, not constants, so other assemblies read the value at
        /// run time. TrackingService writes "M_Turma" into its SQL by hand, so changing the value
        /// here does not change that query.
        /// </summary>
        public static readonly string Turma = "M_Turma";
        public static readonly string Disciplina = "C_Disciplina";
        /// <summary>
        /// D_Log is reached through the same Basico provider as M_Turma and C_Disciplina.
        /// </summary>
        public static readonly string Log = "D_Log";
    }

    public partial class Turma : ActiveRecord<Turma>
    {
        /// <summary>
        /// Built once, the first time Turma is used. DB.Provider.Name is read inside this
        /// initializer, so the provider must already be available then. If it throws, the type
        /// initializer fails and every later use of Turma throws too. The names are literals, so
        /// they must stay equal to the Columns strings, which GetColumn looks up in this list.
        /// </summary>
        public static readonly TableSchema.Table Schema = new TableSchema.Table("M_Turma", DB.Provider.Name, "PK_Turma", "AnoLectivo", "FK_Ano", "FK_Escola", "Designacao", "FK_ProfessorDirectorTurma", "Previstas1P", "Previstas2P", "Previstas3P", "CreatedBy", "CreatedOn", "ModifiedBy", "ModifiedOn");
        /// <summary>
        /// Every Turma instance returns the same static Schema object rather than a copy of its
        /// own.
        /// </summary>
        public override TableSchema.Table GetSchema() { return Schema; }
        /// <summary>
        /// Creates a new record with no row read from the database.
        /// </summary>
        public Turma() { }
        /// <summary>
        /// Loads the row whose primary key equals keyID, through SubSonic's LoadByKey. The key is
        /// passed as object, so its value must suit the PK_Turma column.
        /// </summary>
        public Turma(object keyID) { LoadByKey(keyID); }
        /// <summary>
        /// Loads by any single column, for example new Turma("Designacao", "7A"). The column name
        /// should be one of the Columns strings.
        /// </summary>
        public Turma(string columnName, object columnValue) { LoadByParam(columnName, columnValue); }
        /// <summary>
        /// Every property reads and writes the record's stored value under the Columns string. So
        /// Pk_Turma in C# is PK_Turma in the database, and only the prefix casing differs.
        /// </summary>
        public int Pk_Turma { get { return GetColumnValue<int>(Columns.Pk_Turma); } set { SetColumnValue(Columns.Pk_Turma, value); } }
        public int AnoLectivo { get { return GetColumnValue<int>(Columns.AnoLectivo); } set { SetColumnValue(Columns.AnoLectivo, value); } }
        public int Fk_Ano { get { return GetColumnValue<int>(Columns.Fk_Ano); } set { SetColumnValue(Columns.Fk_Ano, value); } }
        public int Fk_Escola { get { return GetColumnValue<int>(Columns.Fk_Escola); } set { SetColumnValue(Columns.Fk_Escola, value); } }
        public string Designacao { get { return GetColumnValue<string>(Columns.Designacao); } set { SetColumnValue(Columns.Designacao, value); } }
        public int Fk_ProfessorDirectorTurma { get { return GetColumnValue<int>(Columns.Fk_ProfessorDirectorTurma); } set { SetColumnValue(Columns.Fk_ProfessorDirectorTurma, value); } }
        /// <summary>
        /// Previstas1P to Previstas3P here belong to M_Turma itself. CalculadorDePrevistasSemestre
        /// and TrackingService read the same-named columns of M_OfertaTurno instead, so values set
        /// through these properties do not change their results.
        /// </summary>
        public int Previstas1P { get { return GetColumnValue<int>(Columns.Previstas1P); } set { SetColumnValue(Columns.Previstas1P, value); } }
        public int Previstas2P { get { return GetColumnValue<int>(Columns.Previstas2P); } set { SetColumnValue(Columns.Previstas2P, value); } }
        public int Previstas3P { get { return GetColumnValue<int>(Columns.Previstas3P); } set { SetColumnValue(Columns.Previstas3P, value); } }
        public string CreatedBy { get { return GetColumnValue<string>(Columns.CreatedBy); } set { SetColumnValue(Columns.CreatedBy, value); } }
        public DateTime CreatedOn { get { return GetColumnValue<DateTime>(Columns.CreatedOn); } set { SetColumnValue(Columns.CreatedOn, value); } }
        public string ModifiedBy { get { return GetColumnValue<string>(Columns.ModifiedBy); } set { SetColumnValue(Columns.ModifiedBy, value); } }
        public DateTime ModifiedOn { get { return GetColumnValue<DateTime>(Columns.ModifiedOn); } set { SetColumnValue(Columns.ModifiedOn, value); } }
        /// <summary>
        /// These static accessors return column metadata from Schema, looked up by name on each
        /// call. They do not read any row's value.
        /// </summary>
        public static TableSchema.TableColumn Pk_TurmaColumn { get { return Schema.GetColumn(Columns.Pk_Turma); } }
        public static TableSchema.TableColumn AnoLectivoColumn { get { return Schema.GetColumn(Columns.AnoLectivo); } }
        public static TableSchema.TableColumn Fk_AnoColumn { get { return Schema.GetColumn(Columns.Fk_Ano); } }
        public static TableSchema.TableColumn Fk_EscolaColumn { get { return Schema.GetColumn(Columns.Fk_Escola); } }
        public static TableSchema.TableColumn DesignacaoColumn { get { return Schema.GetColumn(Columns.Designacao); } }
        public static TableSchema.TableColumn Fk_ProfessorDirectorTurmaColumn { get { return Schema.GetColumn(Columns.Fk_ProfessorDirectorTurma); } }
        public static TableSchema.TableColumn Previstas1PColumn { get { return Schema.GetColumn(Columns.Previstas1P); } }
        public static TableSchema.TableColumn Previstas2PColumn { get { return Schema.GetColumn(Columns.Previstas2P); } }
        public static TableSchema.TableColumn Previstas3PColumn { get { return Schema.GetColumn(Columns.Previstas3P); } }
        public static TableSchema.TableColumn CreatedByColumn { get { return Schema.GetColumn(Columns.CreatedBy); } }
        public static TableSchema.TableColumn CreatedOnColumn { get { return Schema.GetColumn(Columns.CreatedOn); } }
        public static TableSchema.TableColumn ModifiedByColumn { get { return Schema.GetColumn(Columns.ModifiedBy); } }
        public static TableSchema.TableColumn ModifiedOnColumn { get { return Schema.GetColumn(Columns.ModifiedOn); } }
        /// <summary>
        /// Holds the database column names used by the properties and by GetColumn. The Pk_/Fk_
        /// field names map to PK_/FK_ strings, for example Fk_ProfessorDirectorTurma holds
        /// "FK_ProfessorDirectorTurma".
        /// </summary>
        public struct Columns
        {
            public static readonly string Pk_Turma = "PK_Turma";
            public static readonly string AnoLectivo = "AnoLectivo";
            public static readonly string Fk_Ano = "FK_Ano";
            public static readonly string Fk_Escola = "FK_Escola";
            public static readonly string Designacao = "Designacao";
            public static readonly string Fk_ProfessorDirectorTurma = "FK_ProfessorDirectorTurma";
            public static readonly string Previstas1P = "Previstas1P";
            public static readonly string Previstas2P = "Previstas2P";
            public static readonly string Previstas3P = "Previstas3P";
            public static readonly string CreatedBy = "CreatedBy";
            public static readonly string CreatedOn = "CreatedOn";
            public static readonly string ModifiedBy = "ModifiedBy";
            public static readonly string ModifiedOn = "ModifiedOn";
        }
    }

    public partial class TurmaCollection : ActiveList<Turma, TurmaCollection> { }

    public partial class Disciplina : ActiveRecord<Disciplina>
    {
        /// <summary>
        /// C_Disciplina has three columns. As with Turma, the literal names here and the strings in
        /// Columns must be kept identical by hand.
        /// </summary>
        public static readonly TableSchema.Table Schema = new TableSchema.Table("C_Disciplina", DB.Provider.Name, "PK_Disciplina", "Sigla", "NomeExtenso");
        public override TableSchema.Table GetSchema() { return Schema; }
        public Disciplina() { }
        public Disciplina(object keyID) { LoadByKey(keyID); }
        public Disciplina(string columnName, object columnValue) { LoadByParam(columnName, columnValue); }
        /// <summary>
        /// Pk_Disciplina is read as an int through the "PK_Disciplina" string. Sigla and
        /// NomeExtenso come back as strings.
        /// </summary>
        public int Pk_Disciplina { get { return GetColumnValue<int>(Columns.Pk_Disciplina); } set { SetColumnValue(Columns.Pk_Disciplina, value); } }
        public string Sigla { get { return GetColumnValue<string>(Columns.Sigla); } set { SetColumnValue(Columns.Sigla, value); } }
        public string NomeExtenso { get { return GetColumnValue<string>(Columns.NomeExtenso); } set { SetColumnValue(Columns.NomeExtenso, value); } }
        public static TableSchema.TableColumn Pk_DisciplinaColumn { get { return Schema.GetColumn(Columns.Pk_Disciplina); } }
        public static TableSchema.TableColumn SiglaColumn { get { return Schema.GetColumn(Columns.Sigla); } }
        public static TableSchema.TableColumn NomeExtensoColumn { get { return Schema.GetColumn(Columns.NomeExtenso); } }
        /// <summary>
        /// These column strings match the three literals in Schema above, in the same order.
        /// </summary>
        public struct Columns
        {
            public static readonly string Pk_Disciplina = "PK_Disciplina";
            public static readonly string Sigla = "Sigla";
            public static readonly string NomeExtenso = "NomeExtenso";
        }
    }

    public partial class DisciplinaCollection : ActiveList<Disciplina, DisciplinaCollection> { }

    public partial class Log : ActiveRecord<Log>
    {
        /// <summary>
        /// The D_Log schema lists eight columns. Ficheiro is the only binary one, and its file name
        /// is kept apart in NomeFicheiro.
        /// </summary>
        public static readonly TableSchema.Table Schema = new TableSchema.Table("D_Log", DB.Provider.Name, "PK_Log", "IP", "Tipo", "Descricao", "Ficheiro", "NomeFicheiro", "CreatedOn", "CreatedBy");
        public override TableSchema.Table GetSchema() { return Schema; }
        public Log() { }
        public Log(object keyID) { LoadByKey(keyID); }
        public Log(string columnName, object columnValue) { LoadByParam(columnName, columnValue); }
        public int Pk_Log { get { return GetColumnValue<int>(Columns.Pk_Log); } set { SetColumnValue(Columns.Pk_Log, value); } }
        public string IP { get { return GetColumnValue<string>(Columns.IP); } set { SetColumnValue(Columns.IP, value); } }
        public string Tipo { get { return GetColumnValue<string>(Columns.Tipo); } set { SetColumnValue(Columns.Tipo, value); } }
        public string Descricao { get { return GetColumnValue<string>(Columns.Descricao); } set { SetColumnValue(Columns.Descricao, value); } }
        /// <summary>
        /// Ficheiro is read and written as a whole byte[] through GetColumnValue and
        /// SetColumnValue. Changing its contents means assigning a new array.
        /// </summary>
        public byte[] Ficheiro { get { return GetColumnValue<byte[]>(Columns.Ficheiro); } set { SetColumnValue(Columns.Ficheiro, value); } }
        public string NomeFicheiro { get { return GetColumnValue<string>(Columns.NomeFicheiro); } set { SetColumnValue(Columns.NomeFicheiro, value); } }
        /// <summary>
        /// CreatedOn comes back as a DateTime, and CreatedBy as a string. D_Log has no Modified
        /// columns, unlike M_Turma.
        /// </summary>
        public DateTime CreatedOn { get { return GetColumnValue<DateTime>(Columns.CreatedOn); } set { SetColumnValue(Columns.CreatedOn, value); } }
        public string CreatedBy { get { return GetColumnValue<string>(Columns.CreatedBy); } set { SetColumnValue(Columns.CreatedBy, value); } }
        public static TableSchema.TableColumn Pk_LogColumn { get { return Schema.GetColumn(Columns.Pk_Log); } }
        public static TableSchema.TableColumn IPColumn { get { return Schema.GetColumn(Columns.IP); } }
        public static TableSchema.TableColumn TipoColumn { get { return Schema.GetColumn(Columns.Tipo); } }
        public static TableSchema.TableColumn DescricaoColumn { get { return Schema.GetColumn(Columns.Descricao); } }
        public static TableSchema.TableColumn FicheiroColumn { get { return Schema.GetColumn(Columns.Ficheiro); } }
        public static TableSchema.TableColumn NomeFicheiroColumn { get { return Schema.GetColumn(Columns.NomeFicheiro); } }
        public static TableSchema.TableColumn CreatedOnColumn { get { return Schema.GetColumn(Columns.CreatedOn); } }
        public static TableSchema.TableColumn CreatedByColumn { get { return Schema.GetColumn(Columns.CreatedBy); } }
        /// <summary>
        /// The column strings for D_Log, matching Schema's literals one for one.
        /// </summary>
        public struct Columns
        {
            public static readonly string Pk_Log = "PK_Log";
            public static readonly string IP = "IP";
            public static readonly string Tipo = "Tipo";
            public static readonly string Descricao = "Descricao";
            public static readonly string Ficheiro = "Ficheiro";
            public static readonly string NomeFicheiro = "NomeFicheiro";
            public static readonly string CreatedOn = "CreatedOn";
            public static readonly string CreatedBy = "CreatedBy";
        }
    }

    public partial class LogCollection : ActiveList<Log, LogCollection> { }
}
