// InovarDal: SubSonic 2 ActiveRecord classes of the DALIDENT database (table, columns, collection), written the way SubSonic generates them.
using System;
using SubSonic;

namespace InovarDal.DALIDENT
{
    /// <summary>Query entry points on this database's provider.</summary>
    public static class DB
    {
        /// <summary>
        /// Has the same shape as the Basico DB class, but every Select built here is bound to the
        /// Ident provider. So queries on H_Horario, D_Escola and the other tables below go to that
        /// database instead.
        /// </summary>
        public static Select Select() { return new Select(Provider); }
        /// <summary>
        /// The column names go into the SQL unchanged. Pass the Columns strings such as "FK_Turma",
        /// not property names like Fk_Turma.
        /// </summary>
        public static Select Select(params string[] columns) { return new Select(Provider, columns); }
        /// <summary>
        /// Returns a Select that carries only the given aggregates, bound to the Ident provider.
        /// </summary>
        public static Select Select(params Aggregate[] aggregates) { return new Select(Provider, aggregates); }
        /// <summary>
        /// Returns a Delete on the Ident provider. It removes nothing until the caller adds a table
        /// and a condition and executes it.
        /// </summary>
        public static Delete Delete() { return new Delete(Provider); }
        /// <summary>
        /// Reads SubsonicProviderHelpers.Ident on every access. Each schema below reads this
        /// provider's Name only once, during its own type initialization, and keeps it from then
        /// on.
        /// </summary>
        internal static DataProvider Provider { get { return InovarDal.SubSonicHelper.Provider.SubsonicProviderHelpers.Ident; } }
    }

    public partial struct Tables
    {
        /// <summary>
        /// These are the table names as they stand in the Ident database. They are static readonly
        /// fields, so assemblies that use them read the value at run time.
        /// </summary>
        public static readonly string Horario = "H_Horario";
        public static readonly string Sala = "D_Sala";
        public static readonly string Escola = "D_Escola";
        /// <summary>
        /// I_IdentAluno uses the I_ prefix, while the reference tables here use D_ and the
        /// timetable uses H_. The strings are used exactly as written.
        /// </summary>
        public static readonly string IdentAluno = "I_IdentAluno";
        public static readonly string ManualEscolar = "D_ManualEscolar";
        /// <summary>
        /// The table name is spelled AnoLetivo, without the c, while its year column is spelled
        /// AnoLectivo. Both spellings must be used as they stand.
        /// </summary>
        public static readonly string ManualEscolarAnoLetivo = "D_ManualEscolarAnoLetivo";
        public static readonly string NomeAnoEscolar = "D_NomeAnoEscolar";
    }

    public partial class Horario : ActiveRecord<Horario>
    {
        /// <summary>
        /// Lists eighteen columns as literals, in the same order as Columns. GetColumn finds a
        /// column by this name, so renaming it in one list but not the other breaks the lookup. The
        /// provider Name is read here once, the first time Horario is used.
        /// </summary>
        public static readonly TableSchema.Table Schema = new TableSchema.Table("H_Horario", DB.Provider.Name, "PK_Horario", "Dia", "HoraInicio", "HoraTermo", "NumeroTurno", "GrupoApoio", "FK_Professor", "FK_Turma", "FK_Disciplina", "FK_GrupoOpcaoDisciplinar", "FK_ActividadeNaoLectiva", "FK_TipoDisciplina", "FK_ProfessorActividadeNaoLectiva", "FK_Sala", "CreatedBy", "CreatedOn", "ModifiedBy", "ModifiedOn");
        /// <summary>
        /// Returns the single static schema that every Horario instance shares.
        /// </summary>
        public override TableSchema.Table GetSchema() { return Schema; }
        /// <summary>
        /// Creates a new Horario with no row read from the database.
        /// </summary>
        public Horario() { }
        /// <summary>
        /// Loads the row whose PK_Horario equals keyID, through SubSonic's LoadByKey.
        /// </summary>
        public Horario(object keyID) { LoadByKey(keyID); }
        /// <summary>
        /// Loads by one column and its value, for example new Horario("FK_Sala", 3). The name must
        /// be one of the Columns strings.
        /// </summary>
        public Horario(string columnName, object columnValue) { LoadByParam(columnName, columnValue); }
        public int Pk_Horario { get { return GetColumnValue<int>(Columns.Pk_Horario); } set { SetColumnValue(Columns.Pk_Horario, value); } }
        /// <summary>
        /// Dia is a DateTime, but HoraInicio and HoraTermo are strings. Sorting by them therefore
        /// sorts text: if times are stored without a leading zero, "9:00" sorts after "10:00".
        /// </summary>
        public DateTime Dia { get { return GetColumnValue<DateTime>(Columns.Dia); } set { SetColumnValue(Columns.Dia, value); } }
        public string HoraInicio { get { return GetColumnValue<string>(Columns.HoraInicio); } set { SetColumnValue(Columns.HoraInicio, value); } }
        public string HoraTermo { get { return GetColumnValue<string>(Columns.HoraTermo); } set { SetColumnValue(Columns.HoraTermo, value); } }
        /// <summary>
        /// NumeroTurno is an int, and GrupoApoio below is a string, each read under its own Columns
        /// name.
        /// </summary>
        public int NumeroTurno { get { return GetColumnValue<int>(Columns.NumeroTurno); } set { SetColumnValue(Columns.NumeroTurno, value); } }
        public string GrupoApoio { get { return GetColumnValue<string>(Columns.GrupoApoio); } set { SetColumnValue(Columns.GrupoApoio, value); } }
        /// <summary>
        /// The FK_ properties from here to Fk_Sala return only the int key. To work with the room
        /// itself, load it separately, for example new Sala(h.Fk_Sala).
        /// </summary>
        public int Fk_Professor { get { return GetColumnValue<int>(Columns.Fk_Professor); } set { SetColumnValue(Columns.Fk_Professor, value); } }
        /// <summary>
        /// FK_Turma is stored as an int in H_Horario on the Ident provider. The M_Turma table is
        /// mapped under InovarDal.DALENSINOBASICO on the Basico provider, a different DB class.
        /// </summary>
        public int Fk_Turma { get { return GetColumnValue<int>(Columns.Fk_Turma); } set { SetColumnValue(Columns.Fk_Turma, value); } }
        public int Fk_Disciplina { get { return GetColumnValue<int>(Columns.Fk_Disciplina); } set { SetColumnValue(Columns.Fk_Disciplina, value); } }
        public int Fk_GrupoOpcaoDisciplinar { get { return GetColumnValue<int>(Columns.Fk_GrupoOpcaoDisciplinar); } set { SetColumnValue(Columns.Fk_GrupoOpcaoDisciplinar, value); } }
        public int Fk_ActividadeNaoLectiva { get { return GetColumnValue<int>(Columns.Fk_ActividadeNaoLectiva); } set { SetColumnValue(Columns.Fk_ActividadeNaoLectiva, value); } }
        public int Fk_TipoDisciplina { get { return GetColumnValue<int>(Columns.Fk_TipoDisciplina); } set { SetColumnValue(Columns.Fk_TipoDisciplina, value); } }
        public int Fk_ProfessorActividadeNaoLectiva { get { return GetColumnValue<int>(Columns.Fk_ProfessorActividadeNaoLectiva); } set { SetColumnValue(Columns.Fk_ProfessorActividadeNaoLectiva, value); } }
        /// <summary>
        /// Fk_Sala reads FK_Sala. D_Sala is mapped in this same namespace, so new Sala(h.Fk_Sala)
        /// loads through the same Ident provider.
        /// </summary>
        public int Fk_Sala { get { return GetColumnValue<int>(Columns.Fk_Sala); } set { SetColumnValue(Columns.Fk_Sala, value); } }
        /// <summary>
        /// These audit columns are plain properties: CreatedBy and ModifiedBy are strings, and
        /// CreatedOn and ModifiedOn are DateTime values.
        /// </summary>
        public string CreatedBy { get { return GetColumnValue<string>(Columns.CreatedBy); } set { SetColumnValue(Columns.CreatedBy, value); } }
        public DateTime CreatedOn { get { return GetColumnValue<DateTime>(Columns.CreatedOn); } set { SetColumnValue(Columns.CreatedOn, value); } }
        public string ModifiedBy { get { return GetColumnValue<string>(Columns.ModifiedBy); } set { SetColumnValue(Columns.ModifiedBy, value); } }
        public DateTime ModifiedOn { get { return GetColumnValue<DateTime>(Columns.ModifiedOn); } set { SetColumnValue(Columns.ModifiedOn, value); } }
        /// <summary>
        /// These static accessors return the schema's column metadata, looked up by name on each
        /// call, for building queries. They never read or change a row.
        /// </summary>
        public static TableSchema.TableColumn Pk_HorarioColumn { get { return Schema.GetColumn(Columns.Pk_Horario); } }
        public static TableSchema.TableColumn DiaColumn { get { return Schema.GetColumn(Columns.Dia); } }
        public static TableSchema.TableColumn HoraInicioColumn { get { return Schema.GetColumn(Columns.HoraInicio); } }
        public static TableSchema.TableColumn HoraTermoColumn { get { return Schema.GetColumn(Columns.HoraTermo); } }
        public static TableSchema.TableColumn NumeroTurnoColumn { get { return Schema.GetColumn(Columns.NumeroTurno); } }
        public static TableSchema.TableColumn GrupoApoioColumn { get { return Schema.GetColumn(Columns.GrupoApoio); } }
        public static TableSchema.TableColumn Fk_ProfessorColumn { get { return Schema.GetColumn(Columns.Fk_Professor); } }
        public static TableSchema.TableColumn Fk_TurmaColumn { get { return Schema.GetColumn(Columns.Fk_Turma); } }
        public static TableSchema.TableColumn Fk_DisciplinaColumn { get { return Schema.GetColumn(Columns.Fk_Disciplina); } }
        /// <summary>
        /// The accessors for the two non-teaching columns and the type column follow the same
        /// pattern, keyed by the Columns strings.
        /// </summary>
        public static TableSchema.TableColumn Fk_GrupoOpcaoDisciplinarColumn { get { return Schema.GetColumn(Columns.Fk_GrupoOpcaoDisciplinar); } }
        public static TableSchema.TableColumn Fk_ActividadeNaoLectivaColumn { get { return Schema.GetColumn(Columns.Fk_ActividadeNaoLectiva); } }
        public static TableSchema.TableColumn Fk_TipoDisciplinaColumn { get { return Schema.GetColumn(Columns.Fk_TipoDisciplina); } }
        public static TableSchema.TableColumn Fk_ProfessorActividadeNaoLectivaColumn { get { return Schema.GetColumn(Columns.Fk_ProfessorActividadeNaoLectiva); } }
        public static TableSchema.TableColumn Fk_SalaColumn { get { return Schema.GetColumn(Columns.Fk_Sala); } }
        public static TableSchema.TableColumn CreatedByColumn { get { return Schema.GetColumn(Columns.CreatedBy); } }
        public static TableSchema.TableColumn CreatedOnColumn { get { return Schema.GetColumn(Columns.CreatedOn); } }
        public static TableSchema.TableColumn ModifiedByColumn { get { return Schema.GetColumn(Columns.ModifiedBy); } }
        public static TableSchema.TableColumn ModifiedOnColumn { get { return Schema.GetColumn(Columns.ModifiedOn); } }
        /// <summary>
        /// The C# fields use the prefixes Pk_ and Fk_, while the strings keep PK_ and FK_. For
        /// example, Fk_ProfessorActividadeNaoLectiva holds "FK_ProfessorActividadeNaoLectiva".
        /// </summary>
        public struct Columns
        {
            public static readonly string Pk_Horario = "PK_Horario";
            public static readonly string Dia = "Dia";
            public static readonly string HoraInicio = "HoraInicio";
            public static readonly string HoraTermo = "HoraTermo";
            public static readonly string NumeroTurno = "NumeroTurno";
            public static readonly string GrupoApoio = "GrupoApoio";
            public static readonly string Fk_Professor = "FK_Professor";
            public static readonly string Fk_Turma = "FK_Turma";
            public static readonly string Fk_Disciplina = "FK_Disciplina";
            public static readonly string Fk_GrupoOpcaoDisciplinar = "FK_GrupoOpcaoDisciplinar";
            public static readonly string Fk_ActividadeNaoLectiva = "FK_ActividadeNaoLectiva";
            public static readonly string Fk_TipoDisciplina = "FK_TipoDisciplina";
            public static readonly string Fk_ProfessorActividadeNaoLectiva = "FK_ProfessorActividadeNaoLectiva";
            public static readonly string Fk_Sala = "FK_Sala";
            public static readonly string CreatedBy = "CreatedBy";
            public static readonly string CreatedOn = "CreatedOn";
            public static readonly string ModifiedBy = "ModifiedBy";
            public static readonly string ModifiedOn = "ModifiedOn";
        }
    }

    public partial class HorarioCollection : ActiveList<Horario, HorarioCollection> { }

    public partial class Sala : ActiveRecord<Sala>
    {
        /// <summary>
        /// D_Sala has three columns. Keep these literals equal to the Columns strings below, since
        /// GetColumn matches on the exact name.
        /// </summary>
        public static readonly TableSchema.Table Schema = new TableSchema.Table("D_Sala", DB.Provider.Name, "PK_Sala", "Abreviatura", "Nome");
        public override TableSchema.Table GetSchema() { return Schema; }
        public Sala() { }
        public Sala(object keyID) { LoadByKey(keyID); }
        public Sala(string columnName, object columnValue) { LoadByParam(columnName, columnValue); }
        /// <summary>
        /// Pk_Sala is the int key that Horario.Fk_Sala stores. Abreviatura and Nome are plain
        /// strings.
        /// </summary>
        public int Pk_Sala { get { return GetColumnValue<int>(Columns.Pk_Sala); } set { SetColumnValue(Columns.Pk_Sala, value); } }
        public string Abreviatura { get { return GetColumnValue<string>(Columns.Abreviatura); } set { SetColumnValue(Columns.Abreviatura, value); } }
        public string Nome { get { return GetColumnValue<string>(Columns.Nome); } set { SetColumnValue(Columns.Nome, value); } }
        public static TableSchema.TableColumn Pk_SalaColumn { get { return Schema.GetColumn(Columns.Pk_Sala); } }
        public static TableSchema.TableColumn AbreviaturaColumn { get { return Schema.GetColumn(Columns.Abreviatura); } }
        public static TableSchema.TableColumn NomeColumn { get { return Schema.GetColumn(Columns.Nome); } }
        /// <summary>
        /// These are the database names of D_Sala's three columns, in the same order as Schema.
        /// </summary>
        public struct Columns
        {
            public static readonly string Pk_Sala = "PK_Sala";
            public static readonly string Abreviatura = "Abreviatura";
            public static readonly string Nome = "Nome";
        }
    }

    public partial class SalaCollection : ActiveList<Sala, SalaCollection> { }

    public partial class Escola : ActiveRecord<Escola>
    {
        /// <summary>
        /// D_Escola has seven columns, the last two being UsaSemestres and AnoInicialSemestres.
        /// </summary>
        public static readonly TableSchema.Table Schema = new TableSchema.Table("D_Escola", DB.Provider.Name, "PK_Escola", "Nome", "CodigoEscola", "Nif", "FK_Dre", "UsaSemestres", "AnoInicialSemestres");
        public override TableSchema.Table GetSchema() { return Schema; }
        public Escola() { }
        public Escola(object keyID) { LoadByKey(keyID); }
        public Escola(string columnName, object columnValue) { LoadByParam(columnName, columnValue); }
        public int Pk_Escola { get { return GetColumnValue<int>(Columns.Pk_Escola); } set { SetColumnValue(Columns.Pk_Escola, value); } }
        public string Nome { get { return GetColumnValue<string>(Columns.Nome); } set { SetColumnValue(Columns.Nome, value); } }
        /// <summary>
        /// CodigoEscola and Nif are read as strings, so whatever text is stored comes back as is,
        /// leading zeros included.
        /// </summary>
        public string CodigoEscola { get { return GetColumnValue<string>(Columns.CodigoEscola); } set { SetColumnValue(Columns.CodigoEscola, value); } }
        public string Nif { get { return GetColumnValue<string>(Columns.Nif); } set { SetColumnValue(Columns.Nif, value); } }
        /// <summary>
        /// Fk_Dre returns only the int key from FK_Dre.
        /// </summary>
        public int Fk_Dre { get { return GetColumnValue<int>(Columns.Fk_Dre); } set { SetColumnValue(Columns.Fk_Dre, value); } }
        /// <summary>
        /// UsaSemestres is read as a bool and AnoInicialSemestres as an int.
        /// CalculadorDePrevistasSemestre takes only a class id and reads neither column, so
        /// checking them is up to the code that calls it.
        /// </summary>
        public bool UsaSemestres { get { return GetColumnValue<bool>(Columns.UsaSemestres); } set { SetColumnValue(Columns.UsaSemestres, value); } }
        public int AnoInicialSemestres { get { return GetColumnValue<int>(Columns.AnoInicialSemestres); } set { SetColumnValue(Columns.AnoInicialSemestres, value); } }
        public static TableSchema.TableColumn Pk_EscolaColumn { get { return Schema.GetColumn(Columns.Pk_Escola); } }
        public static TableSchema.TableColumn NomeColumn { get { return Schema.GetColumn(Columns.Nome); } }
        public static TableSchema.TableColumn CodigoEscolaColumn { get { return Schema.GetColumn(Columns.CodigoEscola); } }
        public static TableSchema.TableColumn NifColumn { get { return Schema.GetColumn(Columns.Nif); } }
        public static TableSchema.TableColumn Fk_DreColumn { get { return Schema.GetColumn(Columns.Fk_Dre); } }
        public static TableSchema.TableColumn UsaSemestresColumn { get { return Schema.GetColumn(Columns.UsaSemestres); } }
        public static TableSchema.TableColumn AnoInicialSemestresColumn { get { return Schema.GetColumn(Columns.AnoInicialSemestres); } }
        /// <summary>
        /// The column strings for D_Escola. The property names differ from these only in the
        /// Pk_/Fk_ prefix casing.
        /// </summary>
        public struct Columns
        {
            public static readonly string Pk_Escola = "PK_Escola";
            public static readonly string Nome = "Nome";
            public static readonly string CodigoEscola = "CodigoEscola";
            public static readonly string Nif = "Nif";
            public static readonly string Fk_Dre = "FK_Dre";
            public static readonly string UsaSemestres = "UsaSemestres";
            public static readonly string AnoInicialSemestres = "AnoInicialSemestres";
        }
    }

    public partial class EscolaCollection : ActiveList<Escola, EscolaCollection> { }

    public partial class IdentAluno : ActiveRecord<IdentAluno>
    {
        /// <summary>
        /// I_IdentAluno has three columns: the key, NumeroProcesso and Nome.
        /// </summary>
        public static readonly TableSchema.Table Schema = new TableSchema.Table("I_IdentAluno", DB.Provider.Name, "PK_IdentAluno", "NumeroProcesso", "Nome");
        public override TableSchema.Table GetSchema() { return Schema; }
        public IdentAluno() { }
        public IdentAluno(object keyID) { LoadByKey(keyID); }
        public IdentAluno(string columnName, object columnValue) { LoadByParam(columnName, columnValue); }
        public int Pk_IdentAluno { get { return GetColumnValue<int>(Columns.Pk_IdentAluno); } set { SetColumnValue(Columns.Pk_IdentAluno, value); } }
        /// <summary>
        /// NumeroProcesso is an int, so a lookup such as new IdentAluno("NumeroProcesso", 1234)
        /// passes the number, not text.
        /// </summary>
        public int NumeroProcesso { get { return GetColumnValue<int>(Columns.NumeroProcesso); } set { SetColumnValue(Columns.NumeroProcesso, value); } }
        public string Nome { get { return GetColumnValue<string>(Columns.Nome); } set { SetColumnValue(Columns.Nome, value); } }
        public static TableSchema.TableColumn Pk_IdentAlunoColumn { get { return Schema.GetColumn(Columns.Pk_IdentAluno); } }
        public static TableSchema.TableColumn NumeroProcessoColumn { get { return Schema.GetColumn(Columns.NumeroProcesso); } }
        public static TableSchema.TableColumn NomeColumn { get { return Schema.GetColumn(Columns.Nome); } }
        /// <summary>
        /// These are I_IdentAluno's column strings, in the same order as the Schema literals.
        /// </summary>
        public struct Columns
        {
            public static readonly string Pk_IdentAluno = "PK_IdentAluno";
            public static readonly string NumeroProcesso = "NumeroProcesso";
            public static readonly string Nome = "Nome";
        }
    }

    public partial class IdentAlunoCollection : ActiveList<IdentAluno, IdentAlunoCollection> { }

    public partial class ManualEscolar : ActiveRecord<ManualEscolar>
    {
        /// <summary>
        /// Lists fourteen columns as literals, in the same order as Columns. As elsewhere, a name
        /// changed in only one of the two lists stops GetColumn from finding it.
        /// </summary>
        public static readonly TableSchema.Table Schema = new TableSchema.Table("D_ManualEscolar", DB.Provider.Name, "PK_ManualEscolar", "Codigo", "Isbn", "Titulo", "Disciplina", "Editora", "Autores", "FK_AnoEscolarRefer", "PrecoReferencia", "EstaDisponivel", "CreatedBy", "CreatedOn", "ModifiedBy", "ModifiedOn");
        public override TableSchema.Table GetSchema() { return Schema; }
        public ManualEscolar() { }
        public ManualEscolar(object keyID) { LoadByKey(keyID); }
        public ManualEscolar(string columnName, object columnValue) { LoadByParam(columnName, columnValue); }
        public int Pk_ManualEscolar { get { return GetColumnValue<int>(Columns.Pk_ManualEscolar); } set { SetColumnValue(Columns.Pk_ManualEscolar, value); } }
        public string Codigo { get { return GetColumnValue<string>(Columns.Codigo); } set { SetColumnValue(Columns.Codigo, value); } }
        /// <summary>
        /// Isbn is a plain string, and the property neither checks nor reformats it. Hyphenated and
        /// unhyphenated forms are stored exactly as given.
        /// </summary>
        public string Isbn { get { return GetColumnValue<string>(Columns.Isbn); } set { SetColumnValue(Columns.Isbn, value); } }
        public string Titulo { get { return GetColumnValue<string>(Columns.Titulo); } set { SetColumnValue(Columns.Titulo, value); } }
        /// <summary>
        /// This Disciplina property is a text column of D_ManualEscolar, not a key. It has no link
        /// by type to the Disciplina class of the Basico namespace.
        /// </summary>
        public string Disciplina { get { return GetColumnValue<string>(Columns.Disciplina); } set { SetColumnValue(Columns.Disciplina, value); } }
        public string Editora { get { return GetColumnValue<string>(Columns.Editora); } set { SetColumnValue(Columns.Editora, value); } }
        public string Autores { get { return GetColumnValue<string>(Columns.Autores); } set { SetColumnValue(Columns.Autores, value); } }
        /// <summary>
        /// Fk_AnoEscolarRefer returns only the int key from FK_AnoEscolarRefer.
        /// </summary>
        public int Fk_AnoEscolarRefer { get { return GetColumnValue<int>(Columns.Fk_AnoEscolarRefer); } set { SetColumnValue(Columns.Fk_AnoEscolarRefer, value); } }
        /// <summary>
        /// PrecoReferencia is a double, so sums carry binary rounding. For example, 0.1 + 0.2 gives
        /// 0.30000000000000004 rather than 0.3.
        /// </summary>
        public double PrecoReferencia { get { return GetColumnValue<double>(Columns.PrecoReferencia); } set { SetColumnValue(Columns.PrecoReferencia, value); } }
        /// <summary>
        /// EstaDisponivel is read as a bool from its own column.
        /// </summary>
        public bool EstaDisponivel { get { return GetColumnValue<bool>(Columns.EstaDisponivel); } set { SetColumnValue(Columns.EstaDisponivel, value); } }
        public string CreatedBy { get { return GetColumnValue<string>(Columns.CreatedBy); } set { SetColumnValue(Columns.CreatedBy, value); } }
        public DateTime CreatedOn { get { return GetColumnValue<DateTime>(Columns.CreatedOn); } set { SetColumnValue(Columns.CreatedOn, value); } }
        public string ModifiedBy { get { return GetColumnValue<string>(Columns.ModifiedBy); } set { SetColumnValue(Columns.ModifiedBy, value); } }
        public DateTime ModifiedOn { get { return GetColumnValue<DateTime>(Columns.ModifiedOn); } set { SetColumnValue(Columns.ModifiedOn, value); } }
        public static TableSchema.TableColumn Pk_ManualEscolarColumn { get { return Schema.GetColumn(Columns.Pk_ManualEscolar); } }
        public static TableSchema.TableColumn CodigoColumn { get { return Schema.GetColumn(Columns.Codigo); } }
        public static TableSchema.TableColumn IsbnColumn { get { return Schema.GetColumn(Columns.Isbn); } }
        public static TableSchema.TableColumn TituloColumn { get { return Schema.GetColumn(Columns.Titulo); } }
        public static TableSchema.TableColumn DisciplinaColumn { get { return Schema.GetColumn(Columns.Disciplina); } }
        public static TableSchema.TableColumn EditoraColumn { get { return Schema.GetColumn(Columns.Editora); } }
        public static TableSchema.TableColumn AutoresColumn { get { return Schema.GetColumn(Columns.Autores); } }
        public static TableSchema.TableColumn Fk_AnoEscolarReferColumn { get { return Schema.GetColumn(Columns.Fk_AnoEscolarRefer); } }
        public static TableSchema.TableColumn PrecoReferenciaColumn { get { return Schema.GetColumn(Columns.PrecoReferencia); } }
        public static TableSchema.TableColumn EstaDisponivelColumn { get { return Schema.GetColumn(Columns.EstaDisponivel); } }
        public static TableSchema.TableColumn CreatedByColumn { get { return Schema.GetColumn(Columns.CreatedBy); } }
        public static TableSchema.TableColumn CreatedOnColumn { get { return Schema.GetColumn(Columns.CreatedOn); } }
        public static TableSchema.TableColumn ModifiedByColumn { get { return Schema.GetColumn(Columns.ModifiedBy); } }
        public static TableSchema.TableColumn ModifiedOnColumn { get { return Schema.GetColumn(Columns.ModifiedOn); } }
        /// <summary>
        /// The column strings for D_ManualEscolar. Fk_AnoEscolarRefer holds "FK_AnoEscolarRefer".
        /// </summary>
        public struct Columns
        {
            public static readonly string Pk_ManualEscolar = "PK_ManualEscolar";
            public static readonly string Codigo = "Codigo";
            public static readonly string Isbn = "Isbn";
            public static readonly string Titulo = "Titulo";
            public static readonly string Disciplina = "Disciplina";
            public static readonly string Editora = "Editora";
            public static readonly string Autores = "Autores";
            public static readonly string Fk_AnoEscolarRefer = "FK_AnoEscolarRefer";
            public static readonly string PrecoReferencia = "PrecoReferencia";
            public static readonly string EstaDisponivel = "EstaDisponivel";
            public static readonly string CreatedBy = "CreatedBy";
            public static readonly string CreatedOn = "CreatedOn";
            public static readonly string ModifiedBy = "ModifiedBy";
            public static readonly string ModifiedOn = "ModifiedOn";
        }
    }

    public partial class ManualEscolarCollection : ActiveList<ManualEscolar, ManualEscolarCollection> { }

    public partial class ManualEscolarAnoLetivo : ActiveRecord<ManualEscolarAnoLetivo>
    {
        /// <summary>
        /// Fourteen columns, including three int keys, the AnoLectivo year, Preco, UnidadesIniciais
        /// and three bool flags.
        /// </summary>
        public static readonly TableSchema.Table Schema = new TableSchema.Table("D_ManualEscolarAnoLetivo", DB.Provider.Name, "PK_ManualEscolarAnoLetivo", "FK_ManualEscolar", "FK_AnoEscolar", "FK_EscolaAgrupamento", "AnoLectivo", "Preco", "UnidadesIniciais", "Ativo", "Recorrente", "Profissional", "CreatedBy", "CreatedOn", "ModifiedBy", "ModifiedOn");
        public override TableSchema.Table GetSchema() { return Schema; }
        public ManualEscolarAnoLetivo() { }
        public ManualEscolarAnoLetivo(object keyID) { LoadByKey(keyID); }
        public ManualEscolarAnoLetivo(string columnName, object columnValue) { LoadByParam(columnName, columnValue); }
        public int Pk_ManualEscolarAnoLetivo { get { return GetColumnValue<int>(Columns.Pk_ManualEscolarAnoLetivo); } set { SetColumnValue(Columns.Pk_ManualEscolarAnoLetivo, value); } }
        /// <summary>
        /// Fk_ManualEscolar returns the int stored in FK_ManualEscolar. A ManualEscolar record has
        /// to be loaded separately if its fields are needed.
        /// </summary>
        public int Fk_ManualEscolar { get { return GetColumnValue<int>(Columns.Fk_ManualEscolar); } set { SetColumnValue(Columns.Fk_ManualEscolar, value); } }
        public int Fk_AnoEscolar { get { return GetColumnValue<int>(Columns.Fk_AnoEscolar); } set { SetColumnValue(Columns.Fk_AnoEscolar, value); } }
        public int Fk_EscolaAgrupamento { get { return GetColumnValue<int>(Columns.Fk_EscolaAgrupamento); } set { SetColumnValue(Columns.Fk_EscolaAgrupamento, value); } }
        /// <summary>
        /// The column is spelled AnoLectivo here, while the table name is spelled AnoLetivo.
        /// Queries must use each spelling as it stands.
        /// </summary>
        public int AnoLectivo { get { return GetColumnValue<int>(Columns.AnoLectivo); } set { SetColumnValue(Columns.AnoLectivo, value); } }
        /// <summary>
        /// Preco is a double in its own column, separate from ManualEscolar.PrecoReferencia.
        /// Neither property reads the other, so changing one leaves the other unchanged.
        /// </summary>
        public double Preco { get { return GetColumnValue<double>(Columns.Preco); } set { SetColumnValue(Columns.Preco, value); } }
        public int UnidadesIniciais { get { return GetColumnValue<int>(Columns.UnidadesIniciais); } set { SetColumnValue(Columns.UnidadesIniciais, value); } }
        /// <summary>
        /// Ativo, Recorrente and Profissional are three separate bool columns, each read and
        /// written on its own.
        /// </summary>
        public bool Ativo { get { return GetColumnValue<bool>(Columns.Ativo); } set { SetColumnValue(Columns.Ativo, value); } }
        public bool Recorrente { get { return GetColumnValue<bool>(Columns.Recorrente); } set { SetColumnValue(Columns.Recorrente, value); } }
        public bool Profissional { get { return GetColumnValue<bool>(Columns.Profissional); } set { SetColumnValue(Columns.Profissional, value); } }
        public string CreatedBy { get { return GetColumnValue<string>(Columns.CreatedBy); } set { SetColumnValue(Columns.CreatedBy, value); } }
        public DateTime CreatedOn { get { return GetColumnValue<DateTime>(Columns.CreatedOn); } set { SetColumnValue(Columns.CreatedOn, value); } }
        public string ModifiedBy { get { return GetColumnValue<string>(Columns.ModifiedBy); } set { SetColumnValue(Columns.ModifiedBy, value); } }
        public DateTime ModifiedOn { get { return GetColumnValue<DateTime>(Columns.ModifiedOn); } set { SetColumnValue(Columns.ModifiedOn, value); } }
        public static TableSchema.TableColumn Pk_ManualEscolarAnoLetivoColumn { get { return Schema.GetColumn(Columns.Pk_ManualEscolarAnoLetivo); } }
        public static TableSchema.TableColumn Fk_ManualEscolarColumn { get { return Schema.GetColumn(Columns.Fk_ManualEscolar); } }
        public static TableSchema.TableColumn Fk_AnoEscolarColumn { get { return Schema.GetColumn(Columns.Fk_AnoEscolar); } }
        public static TableSchema.TableColumn Fk_EscolaAgrupamentoColumn { get { return Schema.GetColumn(Columns.Fk_EscolaAgrupamento); } }
        public static TableSchema.TableColumn AnoLectivoColumn { get { return Schema.GetColumn(Columns.AnoLectivo); } }
        public static TableSchema.TableColumn PrecoColumn { get { return Schema.GetColumn(Columns.Preco); } }
        public static TableSchema.TableColumn UnidadesIniciaisColumn { get { return Schema.GetColumn(Columns.UnidadesIniciais); } }
        public static TableSchema.TableColumn AtivoColumn { get { return Schema.GetColumn(Columns.Ativo); } }
        public static TableSchema.TableColumn RecorrenteColumn { get { return Schema.GetColumn(Columns.Recorrente); } }
        public static TableSchema.TableColumn ProfissionalColumn { get { return Schema.GetColumn(Columns.Profissional); } }
        public static TableSchema.TableColumn CreatedByColumn { get { return Schema.GetColumn(Columns.CreatedBy); } }
        public static TableSchema.TableColumn CreatedOnColumn { get { return Schema.GetColumn(Columns.CreatedOn); } }
        public static TableSchema.TableColumn ModifiedByColumn { get { return Schema.GetColumn(Columns.ModifiedBy); } }
        public static TableSchema.TableColumn ModifiedOnColumn { get { return Schema.GetColumn(Columns.ModifiedOn); } }
        /// <summary>
        /// The column strings for D_ManualEscolarAnoLetivo, in the same order as Schema's fourteen
        /// literals.
        /// </summary>
        public struct Columns
        {
            public static readonly string Pk_ManualEscolarAnoLetivo = "PK_ManualEscolarAnoLetivo";
            public static readonly string Fk_ManualEscolar = "FK_ManualEscolar";
            public static readonly string Fk_AnoEscolar = "FK_AnoEscolar";
            public static readonly string Fk_EscolaAgrupamento = "FK_EscolaAgrupamento";
            public static readonly string AnoLectivo = "AnoLectivo";
            public static readonly string Preco = "Preco";
            public static readonly string UnidadesIniciais = "UnidadesIniciais";
            public static readonly string Ativo = "Ativo";
            public static readonly string Recorrente = "Recorrente";
            public static readonly string Profissional = "Profissional";
            public static readonly string CreatedBy = "CreatedBy";
            public static readonly string CreatedOn = "CreatedOn";
            public static readonly string ModifiedBy = "ModifiedBy";
            public static readonly string ModifiedOn = "ModifiedOn";
        }
    }

    public partial class ManualEscolarAnoLetivoCollection : ActiveList<ManualEscolarAnoLetivo, ManualEscolarAnoLetivoCollection> { }

    public partial class NomeAnoEscolar : ActiveRecord<NomeAnoEscolar>
    {
        /// <summary>
        /// D_NomeAnoEscolar has two columns: the key PK_NomeAnoEscolar and Designacao.
        /// </summary>
        public static readonly TableSchema.Table Schema = new TableSchema.Table("D_NomeAnoEscolar", DB.Provider.Name, "PK_NomeAnoEscolar", "Designacao");
        public override TableSchema.Table GetSchema() { return Schema; }
        public NomeAnoEscolar() { }
        public NomeAnoEscolar(object keyID) { LoadByKey(keyID); }
        public NomeAnoEscolar(string columnName, object columnValue) { LoadByParam(columnName, columnValue); }
        /// <summary>
        /// Pk_NomeAnoEscolar is an int key, and Designacao is returned as a plain string.
        /// </summary>
        public int Pk_NomeAnoEscolar { get { return GetColumnValue<int>(Columns.Pk_NomeAnoEscolar); } set { SetColumnValue(Columns.Pk_NomeAnoEscolar, value); } }
        public string Designacao { get { return GetColumnValue<string>(Columns.Designacao); } set { SetColumnValue(Columns.Designacao, value); } }
        public static TableSchema.TableColumn Pk_NomeAnoEscolarColumn { get { return Schema.GetColumn(Columns.Pk_NomeAnoEscolar); } }
        public static TableSchema.TableColumn DesignacaoColumn { get { return Schema.GetColumn(Columns.Designacao); } }
        /// <summary>
        /// These two strings must match Schema's literals exactly for GetColumn to find them.
        /// </summary>
        public struct Columns
        {
            public static readonly string Pk_NomeAnoEscolar = "PK_NomeAnoEscolar";
            public static readonly string Designacao = "Designacao";
        }
    }

    public partial class NomeAnoEscolarCollection : ActiveList<NomeAnoEscolar, NomeAnoEscolarCollection> { }
}
