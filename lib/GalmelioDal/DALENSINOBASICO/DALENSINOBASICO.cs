// GalmelioDal: SubSonic 2 ActiveRecord classes of the DALENSINOBASICO database (table, columns, collection), written the way SubSonic generates them.
using System;
using SubSonic;

namespace GalmelioDal.DALENSINOBASICO
{
    /// <summary>Query entry points on this database's provider.</summary>
    public static class DB
    {
        /// <summary>
        /// Each call creates a new Select bound to Provider, so queries started here go to the same
        /// database the record classes use; nothing is kept between calls.
        /// </summary>
        public static Select Select() { return new Select(Provider); }
        /// <summary>
        /// Column names are passed through as given; taking them from a Columns struct, e.g.
        /// DB.Select(Turma.Columns.AnoLectivo), keeps the spelling the same as in the Schema lists.
        /// </summary>
        public static Select Select(params string[] columns) { return new Select(Provider, columns); }
        /// <summary>
        /// A call with no arguments binds to the parameterless overload above, because C# prefers a
        /// candidate that is applicable in normal form over the expanded form of either params
        /// overload.
        /// </summary>
        public static Select Select(params Aggregate[] aggregates) { return new Select(Provider, aggregates); }
        /// <summary>
        /// As with Select, each call creates a new Delete on the current provider.
        /// </summary>
        public static Delete Delete() { return new Delete(Provider); }
        /// <summary>
        /// Read again on every access rather than stored, so calls here use whatever
        /// SubsonicProviderHelpers.Basico holds at that moment; each record class's static Schema
        /// reads its Name only once, when that class is first initialised.
        /// </summary>
        internal static DataProvider Provider { get { return GalmelioDal.SubSonicHelper.Provider.SubsonicProviderHelpers.Basico; } }
    }

    public partial struct Tables
    {
        /// <summary>
        /// These are table names as the database spells them; each one repeats the literal inside
        /// the matching class's Schema, so renaming a table means changing both places.
        /// </summary>
        public static readonly string Turma = "M_Turma";
        public static readonly string Disciplina = "C_Disciplina";
        public static readonly string Log = "D_Log";
        /// <summary>
        /// The field and class are named MatriculaFaltum but the table is M_MatriculaFalta, so the
        /// table name cannot be derived from the class name; use this constant.
        /// </summary>
        public static readonly string MatriculaFaltum = "M_MatriculaFalta";
        public static readonly string ProfessorSumario = "P_ProfessorSumario";
        /// <summary>
        /// The class is the singular SumariosNaoIntegrado while the table is the plural
        /// P_SumariosNaoIntegrados.
        /// </summary>
        public static readonly string SumariosNaoIntegrado = "P_SumariosNaoIntegrados";
        public static readonly string TempoLectivoTurma = "M_TempoLectivoTurma";
        public static readonly string Matricula = "M_Matricula";
        public static readonly string LinhaMatricula = "M_LinhaMatricula";
        public static readonly string OfertaCurricular = "M_OfertaCurricular";
        public static readonly string OfertaTurno = "M_OfertaTurno";
        public static readonly string Curso = "C_Curso";
        public static readonly string MatrizCurricular = "C_MatrizCurricular";
        public static readonly string DistribuicaoCurricular = "C_DistribuicaoCurricular";
        public static readonly string MatrizModuloVocacional = "C_MatrizModuloVocacional";
        /// <summary>
        /// Like the other entries, this is the bare table name with its letter prefix (M_, C_, P_,
        /// D_) kept, as the Schema constructors use it.
        /// </summary>
        public static readonly string LinhaMatriculaModuloVocacional = "M_LinhaMatriculaModuloVocacional";
    }

    public partial class Turma : ActiveRecord<Turma>
    {
        /// <summary>
        /// Runs once, in the type's static initialisation: it takes the table name, the provider
        /// Name read from DB.Provider at that moment, then the column names in order, with the PK_
        /// column first. If DB.Provider is null then, reading Name throws and the type fails to
        /// initialise (TypeInitializationException), so every later use of Turma fails too. Each
        /// column string must match a Columns entry exactly for the Column accessors below to find
        /// it.
        /// </summary>
        public static readonly TableSchema.Table Schema = new TableSchema.Table("M_Turma", DB.Provider.Name, "PK_Turma", "AnoLectivo", "FK_Ano", "FK_Escola", "Designacao", "FK_ProfessorDirectorTurma", "Previstas1P", "Previstas2P", "Previstas3P", "CreatedBy", "CreatedOn", "ModifiedBy", "ModifiedOn");
        /// <summary>
        /// Returns the shared static Schema, so all Turma instances report the same table object.
        /// </summary>
        public override TableSchema.Table GetSchema() { return Schema; }
        /// <summary>
        /// Creates an empty record; nothing is read from the database.
        /// </summary>
        public Turma() { }
        /// <summary>
        /// Loads the row whose key equals keyID; for example, new Turma(10) reads the row with
        /// PK_Turma 10.
        /// </summary>
        public Turma(object keyID) { LoadByKey(keyID); }
        /// <summary>
        /// Loads by a single column; pass the database spelling from Columns, e.g. new
        /// Turma(Turma.Columns.AnoLectivo, 2023), where the name resolves to "AnoLectivo".
        /// </summary>
        public Turma(string columnName, object columnValue) { LoadByParam(columnName, columnValue); }
        /// <summary>
        /// The property casing Pk_Turma differs from the column "PK_Turma"; reads and writes go
        /// through Columns.Pk_Turma, so the database spelling is the one used.
        /// </summary>
        public int Pk_Turma { get { return GetColumnValue<int>(Columns.Pk_Turma); } set { SetColumnValue(Columns.Pk_Turma, value); } }
        public int AnoLectivo { get { return GetColumnValue<int>(Columns.AnoLectivo); } set { SetColumnValue(Columns.AnoLectivo, value); } }
        public int Fk_Ano { get { return GetColumnValue<int>(Columns.Fk_Ano); } set { SetColumnValue(Columns.Fk_Ano, value); } }
        /// <summary>
        /// Fk_ properties hold only the referenced id as a plain int; no related record is loaded
        /// by this class.
        /// </summary>
        public int Fk_Escola { get { return GetColumnValue<int>(Columns.Fk_Escola); } set { SetColumnValue(Columns.Fk_Escola, value); } }
        public string Designacao { get { return GetColumnValue<string>(Columns.Designacao); } set { SetColumnValue(Columns.Designacao, value); } }
        public int Fk_ProfessorDirectorTurma { get { return GetColumnValue<int>(Columns.Fk_ProfessorDirectorTurma); } set { SetColumnValue(Columns.Fk_ProfessorDirectorTurma, value); } }
        /// <summary>
        /// The three Previstas columns are separate int columns, one for each suffix 1P, 2P and 3P.
        /// </summary>
        public int Previstas1P { get { return GetColumnValue<int>(Columns.Previstas1P); } set { SetColumnValue(Columns.Previstas1P, value); } }
        public int Previstas2P { get { return GetColumnValue<int>(Columns.Previstas2P); } set { SetColumnValue(Columns.Previstas2P, value); } }
        public int Previstas3P { get { return GetColumnValue<int>(Columns.Previstas3P); } set { SetColumnValue(Columns.Previstas3P, value); } }
        /// <summary>
        /// CreatedBy/ModifiedBy are strings, while CreatedOn/ModifiedOn below are non-nullable
        /// DateTime.
        /// </summary>
        public string CreatedBy { get { return GetColumnValue<string>(Columns.CreatedBy); } set { SetColumnValue(Columns.CreatedBy, value); } }
        public DateTime CreatedOn { get { return GetColumnValue<DateTime>(Columns.CreatedOn); } set { SetColumnValue(Columns.CreatedOn, value); } }
        public string ModifiedBy { get { return GetColumnValue<string>(Columns.ModifiedBy); } set { SetColumnValue(Columns.ModifiedBy, value); } }
        public DateTime ModifiedOn { get { return GetColumnValue<DateTime>(Columns.ModifiedOn); } set { SetColumnValue(Columns.ModifiedOn, value); } }
        /// <summary>
        /// These static accessors return column metadata from Schema, looked up by the Columns name
        /// on every call, not the value of any row.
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
        /// Holds the database spellings that both the properties and the Column accessors look up;
        /// a column rename is made here together with the Schema list above.
        /// </summary>
        public struct Columns
        {
            /// <summary>
            /// Uppercase "PK_" and "FK_" in these strings, against Pk_ and Fk_ in the member names,
            /// is the database spelling and must stay as written.
            /// </summary>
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
        /// Three columns: the PK_ column and two strings, the short Sigla and the longer
        /// NomeExtenso.
        /// </summary>
        public static readonly TableSchema.Table Schema = new TableSchema.Table("C_Disciplina", DB.Provider.Name, "PK_Disciplina", "Sigla", "NomeExtenso");
        public override TableSchema.Table GetSchema() { return Schema; }
        public Disciplina() { }
        /// <summary>
        /// For example, new Disciplina(5) loads the row whose PK_Disciplina is 5.
        /// </summary>
        public Disciplina(object keyID) { LoadByKey(keyID); }
        /// <summary>
        /// For example, new Disciplina(Disciplina.Columns.Sigla, value) loads by the Sigla column
        /// instead of the key.
        /// </summary>
        public Disciplina(string columnName, object columnValue) { LoadByParam(columnName, columnValue); }
        public int Pk_Disciplina { get { return GetColumnValue<int>(Columns.Pk_Disciplina); } set { SetColumnValue(Columns.Pk_Disciplina, value); } }
        public string Sigla { get { return GetColumnValue<string>(Columns.Sigla); } set { SetColumnValue(Columns.Sigla, value); } }
        public string NomeExtenso { get { return GetColumnValue<string>(Columns.NomeExtenso); } set { SetColumnValue(Columns.NomeExtenso, value); } }
        /// <summary>
        /// Like the Turma accessors, this one looks the column up in Schema by name on every call.
        /// </summary>
        public static TableSchema.TableColumn Pk_DisciplinaColumn { get { return Schema.GetColumn(Columns.Pk_Disciplina); } }
        public static TableSchema.TableColumn SiglaColumn { get { return Schema.GetColumn(Columns.Sigla); } }
        public static TableSchema.TableColumn NomeExtensoColumn { get { return Schema.GetColumn(Columns.NomeExtenso); } }
        /// <summary>
        /// These names match the Schema list one for one, in the same order.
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
        /// Eight columns: the key, IP, Tipo and Descricao as text, a binary Ficheiro with its
        /// NomeFicheiro, and creation fields only; unlike Turma, this table has no Modified
        /// columns.
        /// </summary>
        public static readonly TableSchema.Table Schema = new TableSchema.Table("D_Log", DB.Provider.Name, "PK_Log", "IP", "Tipo", "Descricao", "Ficheiro", "NomeFicheiro", "CreatedOn", "CreatedBy");
        public override TableSchema.Table GetSchema() { return Schema; }
        public Log() { }
        /// <summary>
        /// For example, new Log(1) loads the row whose PK_Log is 1.
        /// </summary>
        public Log(object keyID) { LoadByKey(keyID); }
        public Log(string columnName, object columnValue) { LoadByParam(columnName, columnValue); }
        public int Pk_Log { get { return GetColumnValue<int>(Columns.Pk_Log); } set { SetColumnValue(Columns.Pk_Log, value); } }
        /// <summary>
        /// The address is kept as a string, with no parsing or format check here.
        /// </summary>
        public string IP { get { return GetColumnValue<string>(Columns.IP); } set { SetColumnValue(Columns.IP, value); } }
        public string Tipo { get { return GetColumnValue<string>(Columns.Tipo); } set { SetColumnValue(Columns.Tipo, value); } }
        public string Descricao { get { return GetColumnValue<string>(Columns.Descricao); } set { SetColumnValue(Columns.Descricao, value); } }
        /// <summary>
        /// The file content is a byte array; its name is kept apart in NomeFicheiro, so the two are
        /// set separately.
        /// </summary>
        public byte[] Ficheiro { get { return GetColumnValue<byte[]>(Columns.Ficheiro); } set { SetColumnValue(Columns.Ficheiro, value); } }
        public string NomeFicheiro { get { return GetColumnValue<string>(Columns.NomeFicheiro); } set { SetColumnValue(Columns.NomeFicheiro, value); } }
        public DateTime CreatedOn { get { return GetColumnValue<DateTime>(Columns.CreatedOn); } set { SetColumnValue(Columns.CreatedOn, value); } }
        /// <summary>
        /// Only creation fields exist here; there is no ModifiedBy or ModifiedOn to update.
        /// </summary>
        public string CreatedBy { get { return GetColumnValue<string>(Columns.CreatedBy); } set { SetColumnValue(Columns.CreatedBy, value); } }
        public static TableSchema.TableColumn Pk_LogColumn { get { return Schema.GetColumn(Columns.Pk_Log); } }
        public static TableSchema.TableColumn IPColumn { get { return Schema.GetColumn(Columns.IP); } }
        public static TableSchema.TableColumn TipoColumn { get { return Schema.GetColumn(Columns.Tipo); } }
        public static TableSchema.TableColumn DescricaoColumn { get { return Schema.GetColumn(Columns.Descricao); } }
        /// <summary>
        /// Metadata for the binary column, looked up in Schema by name.
        /// </summary>
        public static TableSchema.TableColumn FicheiroColumn { get { return Schema.GetColumn(Columns.Ficheiro); } }
        public static TableSchema.TableColumn NomeFicheiroColumn { get { return Schema.GetColumn(Columns.NomeFicheiro); } }
        public static TableSchema.TableColumn CreatedOnColumn { get { return Schema.GetColumn(Columns.CreatedOn); } }
        public static TableSchema.TableColumn CreatedByColumn { get { return Schema.GetColumn(Columns.CreatedBy); } }
        /// <summary>
        /// These string values have to stay equal to the entries in the Schema list above.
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

    public partial class MatriculaFaltum : ActiveRecord<MatriculaFaltum>
    {
        /// <summary>
        /// The class is named MatriculaFaltum over table M_MatriculaFalta; each row carries two int
        /// ids and a start and end hour held as strings.
        /// </summary>
        public static readonly TableSchema.Table Schema = new TableSchema.Table("M_MatriculaFalta", DB.Provider.Name, "PK_MatriculaFalta", "FK_LinhaMatricula", "FK_MatrizModuloVocacional", "HoraInicio", "HoraTermo", "CreatedBy", "CreatedOn", "ModifiedBy", "ModifiedOn");
        public override TableSchema.Table GetSchema() { return Schema; }
        public MatriculaFaltum() { }
        /// <summary>
        /// For example, new MatriculaFaltum(7) loads the row whose PK_MatriculaFalta is 7.
        /// </summary>
        public MatriculaFaltum(object keyID) { LoadByKey(keyID); }
        public MatriculaFaltum(string columnName, object columnValue) { LoadByParam(columnName, columnValue); }
        public int Pk_MatriculaFalta { get { return GetColumnValue<int>(Columns.Pk_MatriculaFalta); } set { SetColumnValue(Columns.Pk_MatriculaFalta, value); } }
        /// <summary>
        /// Only the id is held; the matching LinhaMatricula record has to be loaded on its own.
        /// </summary>
        public int Fk_LinhaMatricula { get { return GetColumnValue<int>(Columns.Fk_LinhaMatricula); } set { SetColumnValue(Columns.Fk_LinhaMatricula, value); } }
        public int Fk_MatrizModuloVocacional { get { return GetColumnValue<int>(Columns.Fk_MatrizModuloVocacional); } set { SetColumnValue(Columns.Fk_MatrizModuloVocacional, value); } }
        /// <summary>
        /// The hours are strings, so comparing or sorting them is textual: "9:00" sorts after
        /// "10:00" because '9' comes after '1', while "09:00" sorts before it.
        /// </summary>
        public string HoraInicio { get { return GetColumnValue<string>(Columns.HoraInicio); } set { SetColumnValue(Columns.HoraInicio, value); } }
        public string HoraTermo { get { return GetColumnValue<string>(Columns.HoraTermo); } set { SetColumnValue(Columns.HoraTermo, value); } }
        public string CreatedBy { get { return GetColumnValue<string>(Columns.CreatedBy); } set { SetColumnValue(Columns.CreatedBy, value); } }
        public DateTime CreatedOn { get { return GetColumnValue<DateTime>(Columns.CreatedOn); } set { SetColumnValue(Columns.CreatedOn, value); } }
        public string ModifiedBy { get { return GetColumnValue<string>(Columns.ModifiedBy); } set { SetColumnValue(Columns.ModifiedBy, value); } }
        public DateTime ModifiedOn { get { return GetColumnValue<DateTime>(Columns.ModifiedOn); } set { SetColumnValue(Columns.ModifiedOn, value); } }
        public static TableSchema.TableColumn Pk_MatriculaFaltaColumn { get { return Schema.GetColumn(Columns.Pk_MatriculaFalta); } }
        /// <summary>
        /// Metadata for FK_LinhaMatricula, found by the Columns name.
        /// </summary>
        public static TableSchema.TableColumn Fk_LinhaMatriculaColumn { get { return Schema.GetColumn(Columns.Fk_LinhaMatricula); } }
        public static TableSchema.TableColumn Fk_MatrizModuloVocacionalColumn { get { return Schema.GetColumn(Columns.Fk_MatrizModuloVocacional); } }
        public static TableSchema.TableColumn HoraInicioColumn { get { return Schema.GetColumn(Columns.HoraInicio); } }
        public static TableSchema.TableColumn HoraTermoColumn { get { return Schema.GetColumn(Columns.HoraTermo); } }
        public static TableSchema.TableColumn CreatedByColumn { get { return Schema.GetColumn(Columns.CreatedBy); } }
        public static TableSchema.TableColumn CreatedOnColumn { get { return Schema.GetColumn(Columns.CreatedOn); } }
        public static TableSchema.TableColumn ModifiedByColumn { get { return Schema.GetColumn(Columns.ModifiedBy); } }
        public static TableSchema.TableColumn ModifiedOnColumn { get { return Schema.GetColumn(Columns.ModifiedOn); } }
        /// <summary>
        /// Database spellings; the member Pk_MatriculaFalta keeps the singular Falta found in the
        /// table name, not the class name.
        /// </summary>
        public struct Columns
        {
            public static readonly string Pk_MatriculaFalta = "PK_MatriculaFalta";
            public static readonly string Fk_LinhaMatricula = "FK_LinhaMatricula";
            public static readonly string Fk_MatrizModuloVocacional = "FK_MatrizModuloVocacional";
            public static readonly string HoraInicio = "HoraInicio";
            public static readonly string HoraTermo = "HoraTermo";
            public static readonly string CreatedBy = "CreatedBy";
            public static readonly string CreatedOn = "CreatedOn";
            public static readonly string ModifiedBy = "ModifiedBy";
            public static readonly string ModifiedOn = "ModifiedOn";
        }
    }

    public partial class MatriculaFaltumCollection : ActiveList<MatriculaFaltum, MatriculaFaltumCollection> { }

    public partial class ProfessorSumario : ActiveRecord<ProfessorSumario>
    {
        /// <summary>
        /// Twelve columns: the key, four int ids, a DateTime date, two hour strings and four audit
        /// fields.
        /// </summary>
        public static readonly TableSchema.Table Schema = new TableSchema.Table("P_ProfessorSumario", DB.Provider.Name, "PK_ProfessorSumario", "FK_Turma", "FK_Disciplina", "FK_OfertaTurno", "FK_MatrizModuloVocacional", "DataSumario", "HoraInicio", "HoraTermo", "CreatedBy", "CreatedOn", "ModifiedBy", "ModifiedOn");
        public override TableSchema.Table GetSchema() { return Schema; }
        public ProfessorSumario() { }
        /// <summary>
        /// For example, new ProfessorSumario(3) loads the row whose PK_ProfessorSumario is 3.
        /// </summary>
        public ProfessorSumario(object keyID) { LoadByKey(keyID); }
        public ProfessorSumario(string columnName, object columnValue) { LoadByParam(columnName, columnValue); }
        public int Pk_ProfessorSumario { get { return GetColumnValue<int>(Columns.Pk_ProfessorSumario); } set { SetColumnValue(Columns.Pk_ProfessorSumario, value); } }
        public int Fk_Turma { get { return GetColumnValue<int>(Columns.Fk_Turma); } set { SetColumnValue(Columns.Fk_Turma, value); } }
        /// <summary>
        /// Fk_Disciplina holds an int id; a Disciplina record has to be loaded separately, e.g. new
        /// Disciplina(Fk_Disciplina).
        /// </summary>
        public int Fk_Disciplina { get { return GetColumnValue<int>(Columns.Fk_Disciplina); } set { SetColumnValue(Columns.Fk_Disciplina, value); } }
        public int Fk_OfertaTurno { get { return GetColumnValue<int>(Columns.Fk_OfertaTurno); } set { SetColumnValue(Columns.Fk_OfertaTurno, value); } }
        public int Fk_MatrizModuloVocacional { get { return GetColumnValue<int>(Columns.Fk_MatrizModuloVocacional); } set { SetColumnValue(Columns.Fk_MatrizModuloVocacional, value); } }
        /// <summary>
        /// The date is a DateTime while the times of day are separate strings, so a full start
        /// moment has to be put together from DataSumario and HoraInicio.
        /// </summary>
        public DateTime DataSumario { get { return GetColumnValue<DateTime>(Columns.DataSumario); } set { SetColumnValue(Columns.DataSumario, value); } }
        /// <summary>
        /// Like the other hour columns, this is text, compared character by character.
        /// </summary>
        public string HoraInicio { get { return GetColumnValue<string>(Columns.HoraInicio); } set { SetColumnValue(Columns.HoraInicio, value); } }
        public string HoraTermo { get { return GetColumnValue<string>(Columns.HoraTermo); } set { SetColumnValue(Columns.HoraTermo, value); } }
        public string CreatedBy { get { return GetColumnValue<string>(Columns.CreatedBy); } set { SetColumnValue(Columns.CreatedBy, value); } }
        public DateTime CreatedOn { get { return GetColumnValue<DateTime>(Columns.CreatedOn); } set { SetColumnValue(Columns.CreatedOn, value); } }
        public string ModifiedBy { get { return GetColumnValue<string>(Columns.ModifiedBy); } set { SetColumnValue(Columns.ModifiedBy, value); } }
        public DateTime ModifiedOn { get { return GetColumnValue<DateTime>(Columns.ModifiedOn); } set { SetColumnValue(Columns.ModifiedOn, value); } }
        public static TableSchema.TableColumn Pk_ProfessorSumarioColumn { get { return Schema.GetColumn(Columns.Pk_ProfessorSumario); } }
        public static TableSchema.TableColumn Fk_TurmaColumn { get { return Schema.GetColumn(Columns.Fk_Turma); } }
        public static TableSchema.TableColumn Fk_DisciplinaColumn { get { return Schema.GetColumn(Columns.Fk_Disciplina); } }
        public static TableSchema.TableColumn Fk_OfertaTurnoColumn { get { return Schema.GetColumn(Columns.Fk_OfertaTurno); } }
        public static TableSchema.TableColumn Fk_MatrizModuloVocacionalColumn { get { return Schema.GetColumn(Columns.Fk_MatrizModuloVocacional); } }
        /// <summary>
        /// Metadata for the DateTime DataSumario column, found in Schema by name.
        /// </summary>
        public static TableSchema.TableColumn DataSumarioColumn { get { return Schema.GetColumn(Columns.DataSumario); } }
        public static TableSchema.TableColumn HoraInicioColumn { get { return Schema.GetColumn(Columns.HoraInicio); } }
        public static TableSchema.TableColumn HoraTermoColumn { get { return Schema.GetColumn(Columns.HoraTermo); } }
        public static TableSchema.TableColumn CreatedByColumn { get { return Schema.GetColumn(Columns.CreatedBy); } }
        public static TableSchema.TableColumn CreatedOnColumn { get { return Schema.GetColumn(Columns.CreatedOn); } }
        public static TableSchema.TableColumn ModifiedByColumn { get { return Schema.GetColumn(Columns.ModifiedBy); } }
        public static TableSchema.TableColumn ModifiedOnColumn { get { return Schema.GetColumn(Columns.ModifiedOn); } }
        /// <summary>
        /// The strings here must stay equal to the Schema entries, or the Column accessors above
        /// will not find their columns.
        /// </summary>
        public struct Columns
        {
            public static readonly string Pk_ProfessorSumario = "PK_ProfessorSumario";
            public static readonly string Fk_Turma = "FK_Turma";
            public static readonly string Fk_Disciplina = "FK_Disciplina";
            public static readonly string Fk_OfertaTurno = "FK_OfertaTurno";
            public static readonly string Fk_MatrizModuloVocacional = "FK_MatrizModuloVocacional";
            public static readonly string DataSumario = "DataSumario";
            public static readonly string HoraInicio = "HoraInicio";
            public static readonly string HoraTermo = "HoraTermo";
            public static readonly string CreatedBy = "CreatedBy";
            public static readonly string CreatedOn = "CreatedOn";
            public static readonly string ModifiedBy = "ModifiedBy";
            public static readonly string ModifiedOn = "ModifiedOn";
        }
    }

    public partial class ProfessorSumarioCollection : ActiveList<ProfessorSumario, ProfessorSumarioCollection> { }

    public partial class SumariosNaoIntegrado : ActiveRecord<SumariosNaoIntegrado>
    {
        /// <summary>
        /// Only three columns: a key named in the singular, PK_SumarioNaoIntegrado, on a table
        /// named in the plural, and two hour strings.
        /// </summary>
        public static readonly TableSchema.Table Schema = new TableSchema.Table("P_SumariosNaoIntegrados", DB.Provider.Name, "PK_SumarioNaoIntegrado", "HoraInicio", "HoraTermo");
        public override TableSchema.Table GetSchema() { return Schema; }
        public SumariosNaoIntegrado() { }
        /// <summary>
        /// For example, new SumariosNaoIntegrado(1) loads the row whose PK_SumarioNaoIntegrado is
        /// 1.
        /// </summary>
        public SumariosNaoIntegrado(object keyID) { LoadByKey(keyID); }
        public SumariosNaoIntegrado(string columnName, object columnValue) { LoadByParam(columnName, columnValue); }
        /// <summary>
        /// The property and column drop the "s" that the class and table names carry.
        /// </summary>
        public int Pk_SumarioNaoIntegrado { get { return GetColumnValue<int>(Columns.Pk_SumarioNaoIntegrado); } set { SetColumnValue(Columns.Pk_SumarioNaoIntegrado, value); } }
        public string HoraInicio { get { return GetColumnValue<string>(Columns.HoraInicio); } set { SetColumnValue(Columns.HoraInicio, value); } }
        public string HoraTermo { get { return GetColumnValue<string>(Columns.HoraTermo); } set { SetColumnValue(Columns.HoraTermo, value); } }
        /// <summary>
        /// Metadata for the singular key column, looked up in Schema.
        /// </summary>
        public static TableSchema.TableColumn Pk_SumarioNaoIntegradoColumn { get { return Schema.GetColumn(Columns.Pk_SumarioNaoIntegrado); } }
        public static TableSchema.TableColumn HoraInicioColumn { get { return Schema.GetColumn(Columns.HoraInicio); } }
        public static TableSchema.TableColumn HoraTermoColumn { get { return Schema.GetColumn(Columns.HoraTermo); } }
        /// <summary>
        /// Three database spellings, matching the three Schema entries.
        /// </summary>
        public struct Columns
        {
            public static readonly string Pk_SumarioNaoIntegrado = "PK_SumarioNaoIntegrado";
            public static readonly string HoraInicio = "HoraInicio";
            public static readonly string HoraTermo = "HoraTermo";
        }
    }

    public partial class SumariosNaoIntegradoCollection : ActiveList<SumariosNaoIntegrado, SumariosNaoIntegradoCollection> { }

    public partial class TempoLectivoTurma : ActiveRecord<TempoLectivoTurma>
    {
        /// <summary>
        /// Four columns: the key, the Turma id, and start and end hours as strings.
        /// </summary>
        public static readonly TableSchema.Table Schema = new TableSchema.Table("M_TempoLectivoTurma", DB.Provider.Name, "PK_TempoLectivoTurma", "FK_Turma", "HoraInicio", "HoraTermo");
        public override TableSchema.Table GetSchema() { return Schema; }
        public TempoLectivoTurma() { }
        /// <summary>
        /// For example, new TempoLectivoTurma(2) loads the row whose PK_TempoLectivoTurma is 2.
        /// </summary>
        public TempoLectivoTurma(object keyID) { LoadByKey(keyID); }
        public TempoLectivoTurma(string columnName, object columnValue) { LoadByParam(columnName, columnValue); }
        public int Pk_TempoLectivoTurma { get { return GetColumnValue<int>(Columns.Pk_TempoLectivoTurma); } set { SetColumnValue(Columns.Pk_TempoLectivoTurma, value); } }
        /// <summary>
        /// Only the int id is held; selecting by it needs the FK_Turma spelling from Columns.
        /// </summary>
        public int Fk_Turma { get { return GetColumnValue<int>(Columns.Fk_Turma); } set { SetColumnValue(Columns.Fk_Turma, value); } }
        /// <summary>
        /// Text hours: "08:30" and "8:30" are different values, both when compared and when looked
        /// up.
        /// </summary>
        public string HoraInicio { get { return GetColumnValue<string>(Columns.HoraInicio); } set { SetColumnValue(Columns.HoraInicio, value); } }
        public string HoraTermo { get { return GetColumnValue<string>(Columns.HoraTermo); } set { SetColumnValue(Columns.HoraTermo, value); } }
        public static TableSchema.TableColumn Pk_TempoLectivoTurmaColumn { get { return Schema.GetColumn(Columns.Pk_TempoLectivoTurma); } }
        /// <summary>
        /// Metadata for FK_Turma, found by its database spelling.
        /// </summary>
        public static TableSchema.TableColumn Fk_TurmaColumn { get { return Schema.GetColumn(Columns.Fk_Turma); } }
        public static TableSchema.TableColumn HoraInicioColumn { get { return Schema.GetColumn(Columns.HoraInicio); } }
        public static TableSchema.TableColumn HoraTermoColumn { get { return Schema.GetColumn(Columns.HoraTermo); } }
        /// <summary>
        /// Four spellings, in the same order as the Schema list.
        /// </summary>
        public struct Columns
        {
            public static readonly string Pk_TempoLectivoTurma = "PK_TempoLectivoTurma";
            public static readonly string Fk_Turma = "FK_Turma";
            public static readonly string HoraInicio = "HoraInicio";
            public static readonly string HoraTermo = "HoraTermo";
        }
    }

    public partial class TempoLectivoTurmaCollection : ActiveList<TempoLectivoTurma, TempoLectivoTurmaCollection> { }

    public partial class Matricula : ActiveRecord<Matricula>
    {
        /// <summary>
        /// This class maps only these four columns, so any other column of M_Matricula cannot be
        /// read or set through it.
        /// </summary>
        public static readonly TableSchema.Table Schema = new TableSchema.Table("M_Matricula", DB.Provider.Name, "PK_Matricula", "FK_Aluno", "FK_Turma", "FK_Nivel");
        public override TableSchema.Table GetSchema() { return Schema; }
        public Matricula() { }
        /// <summary>
        /// For example, new Matricula(1001) loads the row whose PK_Matricula is 1001.
        /// </summary>
        public Matricula(object keyID) { LoadByKey(keyID); }
        public Matricula(string columnName, object columnValue) { LoadByParam(columnName, columnValue); }
        public int Pk_Matricula { get { return GetColumnValue<int>(Columns.Pk_Matricula); } set { SetColumnValue(Columns.Pk_Matricula, value); } }
        /// <summary>
        /// In the Schema list FK_Aluno comes before FK_Turma, and the properties follow the same
        /// order.
        /// </summary>
        public int Fk_Aluno { get { return GetColumnValue<int>(Columns.Fk_Aluno); } set { SetColumnValue(Columns.Fk_Aluno, value); } }
        public int Fk_Turma { get { return GetColumnValue<int>(Columns.Fk_Turma); } set { SetColumnValue(Columns.Fk_Turma, value); } }
        /// <summary>
        /// An int id under the FK_Nivel spelling.
        /// </summary>
        public int Fk_Nivel { get { return GetColumnValue<int>(Columns.Fk_Nivel); } set { SetColumnValue(Columns.Fk_Nivel, value); } }
        /// <summary>
        /// Metadata for the key column, found by the "PK_Matricula" spelling.
        /// </summary>
        public static TableSchema.TableColumn Pk_MatriculaColumn { get { return Schema.GetColumn(Columns.Pk_Matricula); } }
        public static TableSchema.TableColumn Fk_AlunoColumn { get { return Schema.GetColumn(Columns.Fk_Aluno); } }
        public static TableSchema.TableColumn Fk_TurmaColumn { get { return Schema.GetColumn(Columns.Fk_Turma); } }
        public static TableSchema.TableColumn Fk_NivelColumn { get { return Schema.GetColumn(Columns.Fk_Nivel); } }
        /// <summary>
        /// The four spellings that the properties and accessors share.
        /// </summary>
        public struct Columns
        {
            public static readonly string Pk_Matricula = "PK_Matricula";
            public static readonly string Fk_Aluno = "FK_Aluno";
            public static readonly string Fk_Turma = "FK_Turma";
            public static readonly string Fk_Nivel = "FK_Nivel";
        }
    }

    public partial class MatriculaCollection : ActiveList<Matricula, MatriculaCollection> { }

    public partial class LinhaMatricula : ActiveRecord<LinhaMatricula>
    {
        /// <summary>
        /// Three columns: the key, the enrolment id and the turn-offer id.
        /// </summary>
        public static readonly TableSchema.Table Schema = new TableSchema.Table("M_LinhaMatricula", DB.Provider.Name, "PK_LinhaMatricula", "FK_Matricula", "FK_OfertaTurno");
        public override TableSchema.Table GetSchema() { return Schema; }
        public LinhaMatricula() { }
        /// <summary>
        /// For example, new LinhaMatricula(5) loads the row whose PK_LinhaMatricula is 5.
        /// </summary>
        public LinhaMatricula(object keyID) { LoadByKey(keyID); }
        public LinhaMatricula(string columnName, object columnValue) { LoadByParam(columnName, columnValue); }
        public int Pk_LinhaMatricula { get { return GetColumnValue<int>(Columns.Pk_LinhaMatricula); } set { SetColumnValue(Columns.Pk_LinhaMatricula, value); } }
        /// <summary>
        /// This int id is the value a query would compare against Matricula's PK_Matricula, e.g.
        /// new Matricula(Fk_Matricula).
        /// </summary>
        public int Fk_Matricula { get { return GetColumnValue<int>(Columns.Fk_Matricula); } set { SetColumnValue(Columns.Fk_Matricula, value); } }
        /// <summary>
        /// Also an int id, under the FK_OfertaTurno spelling.
        /// </summary>
        public int Fk_OfertaTurno { get { return GetColumnValue<int>(Columns.Fk_OfertaTurno); } set { SetColumnValue(Columns.Fk_OfertaTurno, value); } }
        public static TableSchema.TableColumn Pk_LinhaMatriculaColumn { get { return Schema.GetColumn(Columns.Pk_LinhaMatricula); } }
        /// <summary>
        /// Metadata for FK_Matricula, looked up in Schema by name.
        /// </summary>
        public static TableSchema.TableColumn Fk_MatriculaColumn { get { return Schema.GetColumn(Columns.Fk_Matricula); } }
        public static TableSchema.TableColumn Fk_OfertaTurnoColumn { get { return Schema.GetColumn(Columns.Fk_OfertaTurno); } }
        /// <summary>
        /// These must match the Schema strings exactly, including the uppercase prefixes.
        /// </summary>
        public struct Columns
        {
            public static readonly string Pk_LinhaMatricula = "PK_LinhaMatricula";
            public static readonly string Fk_Matricula = "FK_Matricula";
            public static readonly string Fk_OfertaTurno = "FK_OfertaTurno";
        }
    }

    public partial class LinhaMatriculaCollection : ActiveList<LinhaMatricula, LinhaMatriculaCollection> { }

    public partial class OfertaCurricular : ActiveRecord<OfertaCurricular>
    {
        /// <summary>
        /// Three columns: the key, a Turma id and a MatrizCurricular id.
        /// </summary>
        public static readonly TableSchema.Table Schema = new TableSchema.Table("M_OfertaCurricular", DB.Provider.Name, "PK_OfertaCurricular", "FK_Turma", "FK_MatrizCurricular");
        public override TableSchema.Table GetSchema() { return Schema; }
        public OfertaCurricular() { }
        /// <summary>
        /// For example, new OfertaCurricular(4) loads the row whose PK_OfertaCurricular is 4.
        /// </summary>
        public OfertaCurricular(object keyID) { LoadByKey(keyID); }
        public OfertaCurricular(string columnName, object columnValue) { LoadByParam(columnName, columnValue); }
        public int Pk_OfertaCurricular { get { return GetColumnValue<int>(Columns.Pk_OfertaCurricular); } set { SetColumnValue(Columns.Pk_OfertaCurricular, value); } }
        /// <summary>
        /// The same FK_Turma spelling is used by ProfessorSumario and TempoLectivoTurma; only the
        /// table qualifies which one is meant.
        /// </summary>
        public int Fk_Turma { get { return GetColumnValue<int>(Columns.Fk_Turma); } set { SetColumnValue(Columns.Fk_Turma, value); } }
        /// <summary>
        /// An int id under the FK_MatrizCurricular spelling.
        /// </summary>
        public int Fk_MatrizCurricular { get { return GetColumnValue<int>(Columns.Fk_MatrizCurricular); } set { SetColumnValue(Columns.Fk_MatrizCurricular, value); } }
        public static TableSchema.TableColumn Pk_OfertaCurricularColumn { get { return Schema.GetColumn(Columns.Pk_OfertaCurricular); } }
        public static TableSchema.TableColumn Fk_TurmaColumn { get { return Schema.GetColumn(Columns.Fk_Turma); } }
        public static TableSchema.TableColumn Fk_MatrizCurricularColumn { get { return Schema.GetColumn(Columns.Fk_MatrizCurricular); } }
        /// <summary>
        /// Three database spellings, in Schema order.
        /// </summary>
        public struct Columns
        {
            public static readonly string Pk_OfertaCurricular = "PK_OfertaCurricular";
            public static readonly string Fk_Turma = "FK_Turma";
            public static readonly string Fk_MatrizCurricular = "FK_MatrizCurricular";
        }
    }

    public partial class OfertaCurricularCollection : ActiveList<OfertaCurricular, OfertaCurricularCollection> { }

    public partial class OfertaTurno : ActiveRecord<OfertaTurno>
    {
        /// <summary>
        /// Six columns: the key, the curricular offer id, an int Numero, and its own Previstas1P to
        /// Previstas3P, with the same names as Turma's columns.
        /// </summary>
        public static readonly TableSchema.Table Schema = new TableSchema.Table("M_OfertaTurno", DB.Provider.Name, "PK_OfertaTurno", "FK_OfertaCurricular", "Numero", "Previstas1P", "Previstas2P", "Previstas3P");
        public override TableSchema.Table GetSchema() { return Schema; }
        public OfertaTurno() { }
        /// <summary>
        /// For example, new OfertaTurno(8) loads the row whose PK_OfertaTurno is 8.
        /// </summary>
        public OfertaTurno(object keyID) { LoadByKey(keyID); }
        public OfertaTurno(string columnName, object columnValue) { LoadByParam(columnName, columnValue); }
        public int Pk_OfertaTurno { get { return GetColumnValue<int>(Columns.Pk_OfertaTurno); } set { SetColumnValue(Columns.Pk_OfertaTurno, value); } }
        public int Fk_OfertaCurricular { get { return GetColumnValue<int>(Columns.Fk_OfertaCurricular); } set { SetColumnValue(Columns.Fk_OfertaCurricular, value); } }
        /// <summary>
        /// Numero is a plain int; nothing here keeps it unique or in sequence.
        /// </summary>
        public int Numero { get { return GetColumnValue<int>(Columns.Numero); } set { SetColumnValue(Columns.Numero, value); } }
        /// <summary>
        /// OfertaTurno.Columns.Previstas1P and Turma.Columns.Previstas1P are the same string, so a
        /// query over both tables needs each reference qualified by its table.
        /// </summary>
        public int Previstas1P { get { return GetColumnValue<int>(Columns.Previstas1P); } set { SetColumnValue(Columns.Previstas1P, value); } }
        public int Previstas2P { get { return GetColumnValue<int>(Columns.Previstas2P); } set { SetColumnValue(Columns.Previstas2P, value); } }
        public int Previstas3P { get { return GetColumnValue<int>(Columns.Previstas3P); } set { SetColumnValue(Columns.Previstas3P, value); } }
        public static TableSchema.TableColumn Pk_OfertaTurnoColumn { get { return Schema.GetColumn(Columns.Pk_OfertaTurno); } }
        public static TableSchema.TableColumn Fk_OfertaCurricularColumn { get { return Schema.GetColumn(Columns.Fk_OfertaCurricular); } }
        /// <summary>
        /// Metadata for Numero, found by name.
        /// </summary>
        public static TableSchema.TableColumn NumeroColumn { get { return Schema.GetColumn(Columns.Numero); } }
        public static TableSchema.TableColumn Previstas1PColumn { get { return Schema.GetColumn(Columns.Previstas1P); } }
        public static TableSchema.TableColumn Previstas2PColumn { get { return Schema.GetColumn(Columns.Previstas2P); } }
        public static TableSchema.TableColumn Previstas3PColumn { get { return Schema.GetColumn(Columns.Previstas3P); } }
        /// <summary>
        /// Six spellings, matching the Schema list one for one.
        /// </summary>
        public struct Columns
        {
            public static readonly string Pk_OfertaTurno = "PK_OfertaTurno";
            public static readonly string Fk_OfertaCurricular = "FK_OfertaCurricular";
            public static readonly string Numero = "Numero";
            public static readonly string Previstas1P = "Previstas1P";
            public static readonly string Previstas2P = "Previstas2P";
            public static readonly string Previstas3P = "Previstas3P";
        }
    }

    public partial class OfertaTurnoCollection : ActiveList<OfertaTurno, OfertaTurnoCollection> { }

    public partial class Curso : ActiveRecord<Curso>
    {
        /// <summary>
        /// Seven columns: the key, Nome, an int Codigo_Interno, a bool CursoOficial, a level id and
        /// two int years.
        /// </summary>
        public static readonly TableSchema.Table Schema = new TableSchema.Table("C_Curso", DB.Provider.Name, "PK_Curso", "Nome", "Codigo_Interno", "CursoOficial", "FK_Nivel", "AnoLectivoInicio", "AnoLectivoFim");
        public override TableSchema.Table GetSchema() { return Schema; }
        public Curso() { }
        /// <summary>
        /// For example, new Curso(1) loads the row whose PK_Curso is 1.
        /// </summary>
        public Curso(object keyID) { LoadByKey(keyID); }
        public Curso(string columnName, object columnValue) { LoadByParam(columnName, columnValue); }
        public int Pk_Curso { get { return GetColumnValue<int>(Columns.Pk_Curso); } set { SetColumnValue(Columns.Pk_Curso, value); } }
        public string Nome { get { return GetColumnValue<string>(Columns.Nome); } set { SetColumnValue(Columns.Nome, value); } }
        /// <summary>
        /// The underscore in Codigo_Interno is part of both the property and the column name, not a
        /// prefix like Pk_ or Fk_.
        /// </summary>
        public int Codigo_Interno { get { return GetColumnValue<int>(Columns.Codigo_Interno); } set { SetColumnValue(Columns.Codigo_Interno, value); } }
        /// <summary>
        /// Read as bool, unlike the int flags used elsewhere.
        /// </summary>
        public bool CursoOficial { get { return GetColumnValue<bool>(Columns.CursoOficial); } set { SetColumnValue(Columns.CursoOficial, value); } }
        public int Fk_Nivel { get { return GetColumnValue<int>(Columns.Fk_Nivel); } set { SetColumnValue(Columns.Fk_Nivel, value); } }
        /// <summary>
        /// AnoLectivoInicio and AnoLectivoFim are plain ints; nothing in this class checks that the
        /// start year is not after the end year.
        /// </summary>
        public int AnoLectivoInicio { get { return GetColumnValue<int>(Columns.AnoLectivoInicio); } set { SetColumnValue(Columns.AnoLectivoInicio, value); } }
        public int AnoLectivoFim { get { return GetColumnValue<int>(Columns.AnoLectivoFim); } set { SetColumnValue(Columns.AnoLectivoFim, value); } }
        public static TableSchema.TableColumn Pk_CursoColumn { get { return Schema.GetColumn(Columns.Pk_Curso); } }
        public static TableSchema.TableColumn NomeColumn { get { return Schema.GetColumn(Columns.Nome); } }
        /// <summary>
        /// Metadata for Codigo_Interno, found by the same underscored name.
        /// </summary>
        public static TableSchema.TableColumn Codigo_InternoColumn { get { return Schema.GetColumn(Columns.Codigo_Interno); } }
        public static TableSchema.TableColumn CursoOficialColumn { get { return Schema.GetColumn(Columns.CursoOficial); } }
        public static TableSchema.TableColumn Fk_NivelColumn { get { return Schema.GetColumn(Columns.Fk_Nivel); } }
        public static TableSchema.TableColumn AnoLectivoInicioColumn { get { return Schema.GetColumn(Columns.AnoLectivoInicio); } }
        public static TableSchema.TableColumn AnoLectivoFimColumn { get { return Schema.GetColumn(Columns.AnoLectivoFim); } }
        /// <summary>
        /// Seven spellings, in Schema order.
        /// </summary>
        public struct Columns
        {
            public static readonly string Pk_Curso = "PK_Curso";
            public static readonly string Nome = "Nome";
            public static readonly string Codigo_Interno = "Codigo_Interno";
            public static readonly string CursoOficial = "CursoOficial";
            public static readonly string Fk_Nivel = "FK_Nivel";
            public static readonly string AnoLectivoInicio = "AnoLectivoInicio";
            public static readonly string AnoLectivoFim = "AnoLectivoFim";
        }
    }

    public partial class CursoCollection : ActiveList<Curso, CursoCollection> { }

    public partial class MatrizCurricular : ActiveRecord<MatrizCurricular>
    {
        /// <summary>
        /// Nine columns: the key, course and discipline ids, two text fields Categoria and
        /// SubCategoria, and four audit fields.
        /// </summary>
        public static readonly TableSchema.Table Schema = new TableSchema.Table("C_MatrizCurricular", DB.Provider.Name, "PK_MatrizCurricular", "FK_Curso", "FK_Disciplina", "Categoria", "SubCategoria", "CreatedBy", "CreatedOn", "ModifiedBy", "ModifiedOn");
        public override TableSchema.Table GetSchema() { return Schema; }
        public MatrizCurricular() { }
        /// <summary>
        /// For example, new MatrizCurricular(12) loads the row whose PK_MatrizCurricular is 12.
        /// </summary>
        public MatrizCurricular(object keyID) { LoadByKey(keyID); }
        public MatrizCurricular(string columnName, object columnValue) { LoadByParam(columnName, columnValue); }
        public int Pk_MatrizCurricular { get { return GetColumnValue<int>(Columns.Pk_MatrizCurricular); } set { SetColumnValue(Columns.Pk_MatrizCurricular, value); } }
        public int Fk_Curso { get { return GetColumnValue<int>(Columns.Fk_Curso); } set { SetColumnValue(Columns.Fk_Curso, value); } }
        /// <summary>
        /// Holds the Disciplina id; the discipline's name comes only from loading Disciplina with
        /// it.
        /// </summary>
        public int Fk_Disciplina { get { return GetColumnValue<int>(Columns.Fk_Disciplina); } set { SetColumnValue(Columns.Fk_Disciplina, value); } }
        /// <summary>
        /// Categoria and SubCategoria are free strings, so matching on them depends on exact text
        /// and case.
        /// </summary>
        public string Categoria { get { return GetColumnValue<string>(Columns.Categoria); } set { SetColumnValue(Columns.Categoria, value); } }
        public string SubCategoria { get { return GetColumnValue<string>(Columns.SubCategoria); } set { SetColumnValue(Columns.SubCategoria, value); } }
        public string CreatedBy { get { return GetColumnValue<string>(Columns.CreatedBy); } set { SetColumnValue(Columns.CreatedBy, value); } }
        public DateTime CreatedOn { get { return GetColumnValue<DateTime>(Columns.CreatedOn); } set { SetColumnValue(Columns.CreatedOn, value); } }
        public string ModifiedBy { get { return GetColumnValue<string>(Columns.ModifiedBy); } set { SetColumnValue(Columns.ModifiedBy, value); } }
        public DateTime ModifiedOn { get { return GetColumnValue<DateTime>(Columns.ModifiedOn); } set { SetColumnValue(Columns.ModifiedOn, value); } }
        public static TableSchema.TableColumn Pk_MatrizCurricularColumn { get { return Schema.GetColumn(Columns.Pk_MatrizCurricular); } }
        public static TableSchema.TableColumn Fk_CursoColumn { get { return Schema.GetColumn(Columns.Fk_Curso); } }
        public static TableSchema.TableColumn Fk_DisciplinaColumn { get { return Schema.GetColumn(Columns.Fk_Disciplina); } }
        /// <summary>
        /// Metadata for Categoria, looked up by name.
        /// </summary>
        public static TableSchema.TableColumn CategoriaColumn { get { return Schema.GetColumn(Columns.Categoria); } }
        public static TableSchema.TableColumn SubCategoriaColumn { get { return Schema.GetColumn(Columns.SubCategoria); } }
        public static TableSchema.TableColumn CreatedByColumn { get { return Schema.GetColumn(Columns.CreatedBy); } }
        public static TableSchema.TableColumn CreatedOnColumn { get { return Schema.GetColumn(Columns.CreatedOn); } }
        public static TableSchema.TableColumn ModifiedByColumn { get { return Schema.GetColumn(Columns.ModifiedBy); } }
        public static TableSchema.TableColumn ModifiedOnColumn { get { return Schema.GetColumn(Columns.ModifiedOn); } }
        /// <summary>
        /// These spellings match the Schema list above.
        /// </summary>
        public struct Columns
        {
            public static readonly string Pk_MatrizCurricular = "PK_MatrizCurricular";
            public static readonly string Fk_Curso = "FK_Curso";
            public static readonly string Fk_Disciplina = "FK_Disciplina";
            public static readonly string Categoria = "Categoria";
            public static readonly string SubCategoria = "SubCategoria";
            public static readonly string CreatedBy = "CreatedBy";
            public static readonly string CreatedOn = "CreatedOn";
            public static readonly string ModifiedBy = "ModifiedBy";
            public static readonly string ModifiedOn = "ModifiedOn";
        }
    }

    public partial class MatrizCurricularCollection : ActiveList<MatrizCurricular, MatrizCurricularCollection> { }

    public partial class DistribuicaoCurricular : ActiveRecord<DistribuicaoCurricular>
    {
        /// <summary>
        /// Seven columns: the key, the MatrizCurricular id, a double CargaHoraria and four audit
        /// fields.
        /// </summary>
        public static readonly TableSchema.Table Schema = new TableSchema.Table("C_DistribuicaoCurricular", DB.Provider.Name, "PK_DistribuicaoCurricular", "FK_MatrizCurricular", "CargaHoraria", "CreatedBy", "CreatedOn", "ModifiedBy", "ModifiedOn");
        public override TableSchema.Table GetSchema() { return Schema; }
        public DistribuicaoCurricular() { }
        /// <summary>
        /// For example, new DistribuicaoCurricular(6) loads the row whose PK_DistribuicaoCurricular
        /// is 6.
        /// </summary>
        public DistribuicaoCurricular(object keyID) { LoadByKey(keyID); }
        public DistribuicaoCurricular(string columnName, object columnValue) { LoadByParam(columnName, columnValue); }
        public int Pk_DistribuicaoCurricular { get { return GetColumnValue<int>(Columns.Pk_DistribuicaoCurricular); } set { SetColumnValue(Columns.Pk_DistribuicaoCurricular, value); } }
        public int Fk_MatrizCurricular { get { return GetColumnValue<int>(Columns.Fk_MatrizCurricular); } set { SetColumnValue(Columns.Fk_MatrizCurricular, value); } }
        /// <summary>
        /// A double, so fractional loads such as 1.5 fit, but sums of doubles carry binary
        /// rounding: 0.1 + 0.2 is not exactly 0.3.
        /// </summary>
        public double CargaHoraria { get { return GetColumnValue<double>(Columns.CargaHoraria); } set { SetColumnValue(Columns.CargaHoraria, value); } }
        public string CreatedBy { get { return GetColumnValue<string>(Columns.CreatedBy); } set { SetColumnValue(Columns.CreatedBy, value); } }
        public DateTime CreatedOn { get { return GetColumnValue<DateTime>(Columns.CreatedOn); } set { SetColumnValue(Columns.CreatedOn, value); } }
        public string ModifiedBy { get { return GetColumnValue<string>(Columns.ModifiedBy); } set { SetColumnValue(Columns.ModifiedBy, value); } }
        public DateTime ModifiedOn { get { return GetColumnValue<DateTime>(Columns.ModifiedOn); } set { SetColumnValue(Columns.ModifiedOn, value); } }
        public static TableSchema.TableColumn Pk_DistribuicaoCurricularColumn { get { return Schema.GetColumn(Columns.Pk_DistribuicaoCurricular); } }
        public static TableSchema.TableColumn Fk_MatrizCurricularColumn { get { return Schema.GetColumn(Columns.Fk_MatrizCurricular); } }
        /// <summary>
        /// Metadata for the double column, found by name.
        /// </summary>
        public static TableSchema.TableColumn CargaHorariaColumn { get { return Schema.GetColumn(Columns.CargaHoraria); } }
        public static TableSchema.TableColumn CreatedByColumn { get { return Schema.GetColumn(Columns.CreatedBy); } }
        public static TableSchema.TableColumn CreatedOnColumn { get { return Schema.GetColumn(Columns.CreatedOn); } }
        public static TableSchema.TableColumn ModifiedByColumn { get { return Schema.GetColumn(Columns.ModifiedBy); } }
        public static TableSchema.TableColumn ModifiedOnColumn { get { return Schema.GetColumn(Columns.ModifiedOn); } }
        /// <summary>
        /// Seven spellings, in Schema order.
        /// </summary>
        public struct Columns
        {
            public static readonly string Pk_DistribuicaoCurricular = "PK_DistribuicaoCurricular";
            public static readonly string Fk_MatrizCurricular = "FK_MatrizCurricular";
            public static readonly string CargaHoraria = "CargaHoraria";
            public static readonly string CreatedBy = "CreatedBy";
            public static readonly string CreatedOn = "CreatedOn";
            public static readonly string ModifiedBy = "ModifiedBy";
            public static readonly string ModifiedOn = "ModifiedOn";
        }
    }

    public partial class DistribuicaoCurricularCollection : ActiveList<DistribuicaoCurricular, DistribuicaoCurricularCollection> { }

    public partial class MatrizModuloVocacional : ActiveRecord<MatrizModuloVocacional>
    {
        /// <summary>
        /// Seven columns: the key, the MatrizCurricular id, a Nome string and four audit fields.
        /// </summary>
        public static readonly TableSchema.Table Schema = new TableSchema.Table("C_MatrizModuloVocacional", DB.Provider.Name, "PK_MatrizModuloVocacional", "FK_MatrizCurricular", "Nome", "CreatedBy", "CreatedOn", "ModifiedBy", "ModifiedOn");
        public override TableSchema.Table GetSchema() { return Schema; }
        public MatrizModuloVocacional() { }
        /// <summary>
        /// For example, new MatrizModuloVocacional(9) loads the row whose PK_MatrizModuloVocacional
        /// is 9.
        /// </summary>
        public MatrizModuloVocacional(object keyID) { LoadByKey(keyID); }
        public MatrizModuloVocacional(string columnName, object columnValue) { LoadByParam(columnName, columnValue); }
        public int Pk_MatrizModuloVocacional { get { return GetColumnValue<int>(Columns.Pk_MatrizModuloVocacional); } set { SetColumnValue(Columns.Pk_MatrizModuloVocacional, value); } }
        /// <summary>
        /// The same FK_MatrizCurricular spelling appears in DistribuicaoCurricular and
        /// OfertaCurricular.
        /// </summary>
        public int Fk_MatrizCurricular { get { return GetColumnValue<int>(Columns.Fk_MatrizCurricular); } set { SetColumnValue(Columns.Fk_MatrizCurricular, value); } }
        /// <summary>
        /// For example, new MatrizModuloVocacional(MatrizModuloVocacional.Columns.Nome, value)
        /// loads by name instead of key.
        /// </summary>
        public string Nome { get { return GetColumnValue<string>(Columns.Nome); } set { SetColumnValue(Columns.Nome, value); } }
        public string CreatedBy { get { return GetColumnValue<string>(Columns.CreatedBy); } set { SetColumnValue(Columns.CreatedBy, value); } }
        public DateTime CreatedOn { get { return GetColumnValue<DateTime>(Columns.CreatedOn); } set { SetColumnValue(Columns.CreatedOn, value); } }
        public string ModifiedBy { get { return GetColumnValue<string>(Columns.ModifiedBy); } set { SetColumnValue(Columns.ModifiedBy, value); } }
        public DateTime ModifiedOn { get { return GetColumnValue<DateTime>(Columns.ModifiedOn); } set { SetColumnValue(Columns.ModifiedOn, value); } }
        public static TableSchema.TableColumn Pk_MatrizModuloVocacionalColumn { get { return Schema.GetColumn(Columns.Pk_MatrizModuloVocacional); } }
        public static TableSchema.TableColumn Fk_MatrizCurricularColumn { get { return Schema.GetColumn(Columns.Fk_MatrizCurricular); } }
        /// <summary>
        /// Metadata for Nome, looked up by name.
        /// </summary>
        public static TableSchema.TableColumn NomeColumn { get { return Schema.GetColumn(Columns.Nome); } }
        public static TableSchema.TableColumn CreatedByColumn { get { return Schema.GetColumn(Columns.CreatedBy); } }
        public static TableSchema.TableColumn CreatedOnColumn { get { return Schema.GetColumn(Columns.CreatedOn); } }
        public static TableSchema.TableColumn ModifiedByColumn { get { return Schema.GetColumn(Columns.ModifiedBy); } }
        public static TableSchema.TableColumn ModifiedOnColumn { get { return Schema.GetColumn(Columns.ModifiedOn); } }
        /// <summary>
        /// Seven spellings, matching the Schema entries.
        /// </summary>
        public struct Columns
        {
            public static readonly string Pk_MatrizModuloVocacional = "PK_MatrizModuloVocacional";
            public static readonly string Fk_MatrizCurricular = "FK_MatrizCurricular";
            public static readonly string Nome = "Nome";
            public static readonly string CreatedBy = "CreatedBy";
            public static readonly string CreatedOn = "CreatedOn";
            public static readonly string ModifiedBy = "ModifiedBy";
            public static readonly string ModifiedOn = "ModifiedOn";
        }
    }

    public partial class MatrizModuloVocacionalCollection : ActiveList<MatrizModuloVocacional, MatrizModuloVocacionalCollection> { }

    public partial class LinhaMatriculaModuloVocacional : ActiveRecord<LinhaMatriculaModuloVocacional>
    {
        /// <summary>
        /// Eight columns: the key, a LinhaMatricula id, a MatrizModuloVocacional id, a Situacao id
        /// and four audit fields.
        /// </summary>
        public static readonly TableSchema.Table Schema = new TableSchema.Table("M_LinhaMatriculaModuloVocacional", DB.Provider.Name, "PK_LinhaMatriculaModuloVocacional", "FK_LinhaMatricula", "FK_MatrizModuloVocacional", "FK_Situacao", "CreatedBy", "CreatedOn", "ModifiedBy", "ModifiedOn");
        public override TableSchema.Table GetSchema() { return Schema; }
        public LinhaMatriculaModuloVocacional() { }
        /// <summary>
        /// For example, new LinhaMatriculaModuloVocacional(11) loads the row whose
        /// PK_LinhaMatriculaModuloVocacional is 11.
        /// </summary>
        public LinhaMatriculaModuloVocacional(object keyID) { LoadByKey(keyID); }
        public LinhaMatriculaModuloVocacional(string columnName, object columnValue) { LoadByParam(columnName, columnValue); }
        public int Pk_LinhaMatriculaModuloVocacional { get { return GetColumnValue<int>(Columns.Pk_LinhaMatriculaModuloVocacional); } set { SetColumnValue(Columns.Pk_LinhaMatriculaModuloVocacional, value); } }
        /// <summary>
        /// Together with Fk_MatrizModuloVocacional below, it holds the same two ids that
        /// MatriculaFaltum carries.
        /// </summary>
        public int Fk_LinhaMatricula { get { return GetColumnValue<int>(Columns.Fk_LinhaMatricula); } set { SetColumnValue(Columns.Fk_LinhaMatricula, value); } }
        public int Fk_MatrizModuloVocacional { get { return GetColumnValue<int>(Columns.Fk_MatrizModuloVocacional); } set { SetColumnValue(Columns.Fk_MatrizModuloVocacional, value); } }
        /// <summary>
        /// Fk_Situacao is a bare int id; this class defines no values or names for it.
        /// </summary>
        public int Fk_Situacao { get { return GetColumnValue<int>(Columns.Fk_Situacao); } set { SetColumnValue(Columns.Fk_Situacao, value); } }
        public string CreatedBy { get { return GetColumnValue<string>(Columns.CreatedBy); } set { SetColumnValue(Columns.CreatedBy, value); } }
        public DateTime CreatedOn { get { return GetColumnValue<DateTime>(Columns.CreatedOn); } set { SetColumnValue(Columns.CreatedOn, value); } }
        public string ModifiedBy { get { return GetColumnValue<string>(Columns.ModifiedBy); } set { SetColumnValue(Columns.ModifiedBy, value); } }
        public DateTime ModifiedOn { get { return GetColumnValue<DateTime>(Columns.ModifiedOn); } set { SetColumnValue(Columns.ModifiedOn, value); } }
        public static TableSchema.TableColumn Pk_LinhaMatriculaModuloVocacionalColumn { get { return Schema.GetColumn(Columns.Pk_LinhaMatriculaModuloVocacional); } }
        public static TableSchema.TableColumn Fk_LinhaMatriculaColumn { get { return Schema.GetColumn(Columns.Fk_LinhaMatricula); } }
        public static TableSchema.TableColumn Fk_MatrizModuloVocacionalColumn { get { return Schema.GetColumn(Columns.Fk_MatrizModuloVocacional); } }
        /// <summary>
        /// Metadata for FK_Situacao, found in Schema by name.
        /// </summary>
        public static TableSchema.TableColumn Fk_SituacaoColumn { get { return Schema.GetColumn(Columns.Fk_Situacao); } }
        public static TableSchema.TableColumn CreatedByColumn { get { return Schema.GetColumn(Columns.CreatedBy); } }
        public static TableSchema.TableColumn CreatedOnColumn { get { return Schema.GetColumn(Columns.CreatedOn); } }
        public static TableSchema.TableColumn ModifiedByColumn { get { return Schema.GetColumn(Columns.ModifiedBy); } }
        public static TableSchema.TableColumn ModifiedOnColumn { get { return Schema.GetColumn(Columns.ModifiedOn); } }
        /// <summary>
        /// Database spellings for the last record class; as in every class here, these strings, the
        /// Schema list and the Tables entry must be kept in step when a column or table is renamed.
        /// </summary>
        public struct Columns
        {
            public static readonly string Pk_LinhaMatriculaModuloVocacional = "PK_LinhaMatriculaModuloVocacional";
            public static readonly string Fk_LinhaMatricula = "FK_LinhaMatricula";
            public static readonly string Fk_MatrizModuloVocacional = "FK_MatrizModuloVocacional";
            public static readonly string Fk_Situacao = "FK_Situacao";
            public static readonly string CreatedBy = "CreatedBy";
            public static readonly string CreatedOn = "CreatedOn";
            public static readonly string ModifiedBy = "ModifiedBy";
            public static readonly string ModifiedOn = "ModifiedOn";
        }
    }

    public partial class LinhaMatriculaModuloVocacionalCollection : ActiveList<LinhaMatriculaModuloVocacional, LinhaMatriculaModuloVocacionalCollection> { }
}
