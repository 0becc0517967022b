// InovarDal: SubSonic 2 ActiveRecord classes of the DALSASE database (table, columns, collection), written the way SubSonic generates them.
using System;
using SubSonic;

namespace InovarDal.DALSASE
{
    /// <summary>Query entry points on this database's provider.</summary>
    public static class DB
    {
        /// <summary>
        /// This overload and the two below pass Provider to each query builder, so every query
        /// built through DB runs against the provider that property returns. This parameterless
        /// overload is also what keeps DB.Select() compilable: with zero arguments both params
        /// overloads would apply in expanded form and neither is better, so the call would be
        /// ambiguous without it.
        /// </summary>
        public static Select Select() { return new Select(Provider); }
        /// <summary>
        /// Column names given here are database column names such as "PK_Candidatura", not C#
        /// property names such as Pk_Candidatura. Passing the strings from a record's Columns
        /// struct keeps a query in step with that record's Schema.
        /// </summary>
        public static Select Select(params string[] columns) { return new Select(Provider, columns); }
        /// <summary>
        /// Picked over the string overload whenever the arguments are Aggregate objects. Mixing
        /// plain column names and aggregates in one call does not compile, because each overload
        /// takes a single params array type.
        /// </summary>
        public static Select Select(params Aggregate[] aggregates) { return new Select(Provider, aggregates); }
        /// <summary>
        /// Only builds the delete statement against this provider; no row is removed until the
        /// builder is executed by the caller.
        /// </summary>
        public static Delete Delete() { return new Delete(Provider); }
        /// <summary>
        /// The getter reads SubsonicProviderHelpers.Sase on every access and holds no value of its
        /// own. Each record class below evaluates DB.Provider.Name once, while its static Schema
        /// field is initialized, so that read decides which provider name every Schema carries.
        /// </summary>
        internal static DataProvider Provider { get { return InovarDal.SubSonicHelper.Provider.SubsonicProviderHelpers.Sase; } }
    }

    public partial struct Tables
    {
        /// <summary>
        /// Each string is a database table name, with the S_ prefix that the C# names drop. It must
        /// equal the table name passed to the matching class's Schema constructor, because nothing
        /// links the two copies. Being partial, the struct can gain more names from other files.
        /// </summary>
        public static readonly string ManualEscolarAluno = "S_ManualEscolarAluno";
        public static readonly string Candidatura = "S_Candidatura";
        public static readonly string RegistoManualEntradaSaida = "S_RegistoManualEntradaSaida";
        /// <summary>
        /// The field name ends in Escalo while the table name ends in Escaloes, as the
        /// DistribuicaoManuaisPorEscalo class and its Schema also show.
        /// </summary>
        public static readonly string DistribuicaoManuaisPorEscalo = "S_DistribuicaoManuaisPorEscaloes";
        public static readonly string EstadoManual = "S_EstadoManual";
        /// <summary>
        /// Table name for the Log class further down, whose Schema is built from the same string.
        /// </summary>
        public static readonly string Log = "S_Log";
    }

    public partial class ManualEscolarAluno : ActiveRecord<ManualEscolarAluno>
    {
        /// <summary>
        /// Built once for the type when its static fields are initialized: first the table name,
        /// then the provider name, then all fifteen column names in order. If reading
        /// DB.Provider.Name throws, the CLR reports a TypeInitializationException and the type
        /// stays unusable for the rest of the process.
        /// </summary>
        public static readonly TableSchema.Table Schema = new TableSchema.Table("S_ManualEscolarAluno", DB.Provider.Name, "PK_ManualEscolarAluno", "FK_Candidatura", "FK_ManualEscolarAnoLetivo", "FK_Estado", "NRegisto", "Data", "Turma", "Valor", "Subsidio", "Bolsa", "Devolucao", "CreatedBy", "CreatedOn", "ModifiedBy", "ModifiedOn");
        /// <summary>
        /// Returns the one static Schema, so every instance of the class shares a single table
        /// definition.
        /// </summary>
        public override TableSchema.Table GetSchema() { return Schema; }
        /// <summary>
        /// Creates a record in memory without reading the database.
        /// </summary>
        public ManualEscolarAluno() { }
        /// <summary>
        /// Loads the row whose primary key, PK_ManualEscolarAluno in Schema, equals keyID.
        /// </summary>
        public ManualEscolarAluno(object keyID) { LoadByKey(keyID); }
        /// <summary>
        /// Loads by an arbitrary column: columnName should be a database name from Columns, such as
        /// Columns.Turma, not a property name.
        /// </summary>
        public ManualEscolarAluno(string columnName, object columnValue) { LoadByParam(columnName, columnValue); }
        /// <summary>
        /// Each property gets and sets its value in the base record by the column name string from
        /// Columns, not by a field of this class. A wrong string therefore compiles and fails only
        /// at run time.
        /// </summary>
        public int Pk_ManualEscolarAluno { get { return GetColumnValue<int>(Columns.Pk_ManualEscolarAluno); } set { SetColumnValue(Columns.Pk_ManualEscolarAluno, value); } }
        /// <summary>
        /// Holds an int of the same type as Candidatura.Pk_Candidatura. This class neither checks
        /// that such a row exists nor loads it.
        /// </summary>
        public int Fk_Candidatura { get { return GetColumnValue<int>(Columns.Fk_Candidatura); } set { SetColumnValue(Columns.Fk_Candidatura, value); } }
        public int Fk_ManualEscolarAnoLetivo { get { return GetColumnValue<int>(Columns.Fk_ManualEscolarAnoLetivo); } set { SetColumnValue(Columns.Fk_ManualEscolarAnoLetivo, value); } }
        /// <summary>
        /// An int of the same type as EstadoManual.Pk_EstadoManual. Nothing here reads or checks
        /// that table.
        /// </summary>
        public int Fk_Estado { get { return GetColumnValue<int>(Columns.Fk_Estado); } set { SetColumnValue(Columns.Fk_Estado, value); } }
        public int NRegisto { get { return GetColumnValue<int>(Columns.NRegisto); } set { SetColumnValue(Columns.NRegisto, value); } }
        /// <summary>
        /// DateTime is a value type, so this getter always returns a DateTime rather than null.
        /// </summary>
        public DateTime Data { get { return GetColumnValue<DateTime>(Columns.Data); } set { SetColumnValue(Columns.Data, value); } }
        public string Turma { get { return GetColumnValue<string>(Columns.Turma); } set { SetColumnValue(Columns.Turma, value); } }
        /// <summary>
        /// Valor and Subsidio are double. Sums of money held in them are binary floating point, so
        /// totals can differ from decimal arithmetic in the last digits.
        /// </summary>
        public double Valor { get { return GetColumnValue<double>(Columns.Valor); } set { SetColumnValue(Columns.Valor, value); } }
        public double Subsidio { get { return GetColumnValue<double>(Columns.Subsidio); } set { SetColumnValue(Columns.Subsidio, value); } }
        /// <summary>
        /// A bool column, read and written through GetColumnValue&lt;bool&gt; and SetColumnValue.
        /// </summary>
        public bool Bolsa { get { return GetColumnValue<bool>(Columns.Bolsa); } set { SetColumnValue(Columns.Bolsa, value); } }
        /// <summary>
        /// Typed as non-nullable DateTime like Data, so callers always receive a DateTime value
        /// from the getter.
        /// </summary>
        public DateTime Devolucao { get { return GetColumnValue<DateTime>(Columns.Devolucao); } set { SetColumnValue(Columns.Devolucao, value); } }
        /// <summary>
        /// The four audit properties are plain columns. This class sets none of them itself, so any
        /// values come from whoever builds or edits the record.
        /// </summary>
        public string CreatedBy { get { return GetColumnValue<string>(Columns.CreatedBy); } set { SetColumnValue(Columns.CreatedBy, value); } }
        public DateTime CreatedOn { get { return GetColumnValue<DateTime>(Columns.CreatedOn); } set { SetColumnValue(Columns.CreatedOn, value); } }
        public string ModifiedBy { get { return GetColumnValue<string>(Columns.ModifiedBy); } set { SetColumnValue(Columns.ModifiedBy, value); } }
        public DateTime ModifiedOn { get { return GetColumnValue<DateTime>(Columns.ModifiedOn); } set { SetColumnValue(Columns.ModifiedOn, value); } }
        /// <summary>
        /// Each static accessor looks its column up in Schema by name on every call and caches
        /// nothing. It depends on the Columns string matching a name in the Schema list.
        /// </summary>
        public static TableSchema.TableColumn Pk_ManualEscolarAlunoColumn { get { return Schema.GetColumn(Columns.Pk_ManualEscolarAluno); } }
        public static TableSchema.TableColumn Fk_CandidaturaColumn { get { return Schema.GetColumn(Columns.Fk_Candidatura); } }
        public static TableSchema.TableColumn Fk_ManualEscolarAnoLetivoColumn { get { return Schema.GetColumn(Columns.Fk_ManualEscolarAnoLetivo); } }
        public static TableSchema.TableColumn Fk_EstadoColumn { get { return Schema.GetColumn(Columns.Fk_Estado); } }
        public static TableSchema.TableColumn NRegistoColumn { get { return Schema.GetColumn(Columns.NRegisto); } }
        public static TableSchema.TableColumn DataColumn { get { return Schema.GetColumn(Columns.Data); } }
        public static TableSchema.TableColumn TurmaColumn { get { return Schema.GetColumn(Columns.Turma); } }
        public static TableSchema.TableColumn ValorColumn { get { return Schema.GetColumn(Columns.Valor); } }
        public static TableSchema.TableColumn SubsidioColumn { get { return Schema.GetColumn(Columns.Subsidio); } }
        public static TableSchema.TableColumn BolsaColumn { get { return Schema.GetColumn(Columns.Bolsa); } }
        public static TableSchema.TableColumn DevolucaoColumn { get { return Schema.GetColumn(Columns.Devolucao); } }
        public static TableSchema.TableColumn CreatedByColumn { get { return Schema.GetColumn(Columns.CreatedBy); } }
        public static TableSchema.TableColumn CreatedOnColumn { get { return Schema.GetColumn(Columns.CreatedOn); } }
        public static TableSchema.TableColumn ModifiedByColumn { get { return Schema.GetColumn(Columns.ModifiedBy); } }
        public static TableSchema.TableColumn ModifiedOnColumn { get { return Schema.GetColumn(Columns.ModifiedOn); } }
        /// <summary>
        /// Maps C# names to database names, which differ at least in case, e.g.
        /// Pk_ManualEscolarAluno → "PK_ManualEscolarAluno". The strings, not the property names,
        /// reach the database and Schema.GetColumn.
        /// </summary>
        public struct Columns
        {
            /// <summary>
            /// Must match the first column name in Schema, the key that the keyID constructor loads
            /// by.
            /// </summary>
            public static readonly string Pk_ManualEscolarAluno = "PK_ManualEscolarAluno";
            /// <summary>
            /// Shares its text with no other Columns struct in this file. Candidatura's own key
            /// constant is "PK_Candidatura", not "FK_Candidatura".
            /// </summary>
            public static readonly string Fk_Candidatura = "FK_Candidatura";
            /// <summary>
            /// The same text as RegistoManualEntradaSaida.Columns.Fk_ManualEscolarAnoLetivo, but a
            /// separate field: renaming one leaves the other unchanged.
            /// </summary>
            public static readonly string Fk_ManualEscolarAnoLetivo = "FK_ManualEscolarAnoLetivo";
            public static readonly string Fk_Estado = "FK_Estado";
            public static readonly string NRegisto = "NRegisto";
            public static readonly string Data = "Data";
            public static readonly string Turma = "Turma";
            public static readonly string Valor = "Valor";
            public static readonly string Subsidio = "Subsidio";
            public static readonly string Bolsa = "Bolsa";
            public static readonly string Devolucao = "Devolucao";
            public static readonly string CreatedBy = "CreatedBy";
            public static readonly string CreatedOn = "CreatedOn";
            public static readonly string ModifiedBy = "ModifiedBy";
            /// <summary>
            /// The last of the fifteen names, matching the fifteenth entry in Schema.
            /// </summary>
            public static readonly string ModifiedOn = "ModifiedOn";
        }
    }

    public partial class ManualEscolarAlunoCollection : ActiveList<ManualEscolarAluno, ManualEscolarAlunoCollection> { }

    public partial class Candidatura : ActiveRecord<Candidatura>
    {
        /// <summary>
        /// Twelve columns, from PK_Candidatura through ModifiedOn, in the order shown. Like every
        /// Schema here, it reads DB.Provider.Name during static initialization.
        /// </summary>
        public static readonly TableSchema.Table Schema = new TableSchema.Table("S_Candidatura", DB.Provider.Name, "PK_Candidatura", "FK_Aluno", "FK_Turma", "FK_Ano", "AnoLectivo", "MatriculaInovarAlunos", "MatriculaInovarProfissional", "EmprestimoLivros", "CreatedBy", "CreatedOn", "ModifiedBy", "ModifiedOn");
        public override TableSchema.Table GetSchema() { return Schema; }
        public Candidatura() { }
        /// <summary>
        /// keyID is matched against PK_Candidatura, the key of this table.
        /// </summary>
        public Candidatura(object keyID) { LoadByKey(keyID); }
        public Candidatura(string columnName, object columnValue) { LoadByParam(columnName, columnValue); }
        public int Pk_Candidatura { get { return GetColumnValue<int>(Columns.Pk_Candidatura); } set { SetColumnValue(Columns.Pk_Candidatura, value); } }
        /// <summary>
        /// FK_Aluno, FK_Turma and FK_Ano are plain ints. No class in this file maps the tables they
        /// may point to.
        /// </summary>
        public int Fk_Aluno { get { return GetColumnValue<int>(Columns.Fk_Aluno); } set { SetColumnValue(Columns.Fk_Aluno, value); } }
        public int Fk_Turma { get { return GetColumnValue<int>(Columns.Fk_Turma); } set { SetColumnValue(Columns.Fk_Turma, value); } }
        public int Fk_Ano { get { return GetColumnValue<int>(Columns.Fk_Ano); } set { SetColumnValue(Columns.Fk_Ano, value); } }
        /// <summary>
        /// An int column. DistribuicaoManuaisPorEscalo has a column with the same name, while Log
        /// spells its year column AnoLetivo, so the same concept is not keyed by one shared string.
        /// </summary>
        public int AnoLectivo { get { return GetColumnValue<int>(Columns.AnoLectivo); } set { SetColumnValue(Columns.AnoLectivo, value); } }
        /// <summary>
        /// Both Matricula columns are ints, read and written like the other columns through their
        /// Columns names.
        /// </summary>
        public int MatriculaInovarAlunos { get { return GetColumnValue<int>(Columns.MatriculaInovarAlunos); } set { SetColumnValue(Columns.MatriculaInovarAlunos, value); } }
        public int MatriculaInovarProfissional { get { return GetColumnValue<int>(Columns.MatriculaInovarProfissional); } set { SetColumnValue(Columns.MatriculaInovarProfissional, value); } }
        /// <summary>
        /// A bool column, handled like Bolsa in ManualEscolarAluno.
        /// </summary>
        public bool EmprestimoLivros { get { return GetColumnValue<bool>(Columns.EmprestimoLivros); } set { SetColumnValue(Columns.EmprestimoLivros, value); } }
        public string CreatedBy { get { return GetColumnValue<string>(Columns.CreatedBy); } set { SetColumnValue(Columns.CreatedBy, value); } }
        public DateTime CreatedOn { get { return GetColumnValue<DateTime>(Columns.CreatedOn); } set { SetColumnValue(Columns.CreatedOn, value); } }
        public string ModifiedBy { get { return GetColumnValue<string>(Columns.ModifiedBy); } set { SetColumnValue(Columns.ModifiedBy, value); } }
        public DateTime ModifiedOn { get { return GetColumnValue<DateTime>(Columns.ModifiedOn); } set { SetColumnValue(Columns.ModifiedOn, value); } }
        /// <summary>
        /// Each accessor resolves its column from Schema by name on every call. A name missing from
        /// the Schema list breaks only that accessor.
        /// </summary>
        public static TableSchema.TableColumn Pk_CandidaturaColumn { get { return Schema.GetColumn(Columns.Pk_Candidatura); } }
        public static TableSchema.TableColumn Fk_AlunoColumn { get { return Schema.GetColumn(Columns.Fk_Aluno); } }
        public static TableSchema.TableColumn Fk_TurmaColumn { get { return Schema.GetColumn(Columns.Fk_Turma); } }
        public static TableSchema.TableColumn Fk_AnoColumn { get { return Schema.GetColumn(Columns.Fk_Ano); } }
        public static TableSchema.TableColumn AnoLectivoColumn { get { return Schema.GetColumn(Columns.AnoLectivo); } }
        public static TableSchema.TableColumn MatriculaInovarAlunosColumn { get { return Schema.GetColumn(Columns.MatriculaInovarAlunos); } }
        public static TableSchema.TableColumn MatriculaInovarProfissionalColumn { get { return Schema.GetColumn(Columns.MatriculaInovarProfissional); } }
        public static TableSchema.TableColumn EmprestimoLivrosColumn { get { return Schema.GetColumn(Columns.EmprestimoLivros); } }
        public static TableSchema.TableColumn CreatedByColumn { get { return Schema.GetColumn(Columns.CreatedBy); } }
        public static TableSchema.TableColumn CreatedOnColumn { get { return Schema.GetColumn(Columns.CreatedOn); } }
        public static TableSchema.TableColumn ModifiedByColumn { get { return Schema.GetColumn(Columns.ModifiedBy); } }
        public static TableSchema.TableColumn ModifiedOnColumn { get { return Schema.GetColumn(Columns.ModifiedOn); } }
        /// <summary>
        /// These strings must stay identical to the names in Candidatura's Schema list, or the
        /// accessors and properties will not find their columns.
        /// </summary>
        public struct Columns
        {
            /// <summary>
            /// The key column for this table, which LoadByKey uses.
            /// </summary>
            public static readonly string Pk_Candidatura = "PK_Candidatura";
            public static readonly string Fk_Aluno = "FK_Aluno";
            public static readonly string Fk_Turma = "FK_Turma";
            public static readonly string Fk_Ano = "FK_Ano";
            public static readonly string AnoLectivo = "AnoLectivo";
            public static readonly string MatriculaInovarAlunos = "MatriculaInovarAlunos";
            public static readonly string MatriculaInovarProfissional = "MatriculaInovarProfissional";
            /// <summary>
            /// Part of the database's Candidatura table definition. Changing it here without
            /// changing Schema splits the two.
            /// </summary>
            public static readonly string EmprestimoLivros = "EmprestimoLivros";
            public static readonly string CreatedBy = "CreatedBy";
            public static readonly string CreatedOn = "CreatedOn";
            public static readonly string ModifiedBy = "ModifiedBy";
            public static readonly string ModifiedOn = "ModifiedOn";
        }
    }

    public partial class CandidaturaCollection : ActiveList<Candidatura, CandidaturaCollection> { }

    public partial class RegistoManualEntradaSaida : ActiveRecord<RegistoManualEntradaSaida>
    {
        /// <summary>
        /// Nine columns with the same audit set as Candidatura and ManualEscolarAluno.
        /// TipoMovimento is stored as a string, so this class places no limit on the values it can
        /// hold.
        /// </summary>
        public static readonly TableSchema.Table Schema = new TableSchema.Table("S_RegistoManualEntradaSaida", DB.Provider.Name, "PK_RegistoManualEntradaSaida", "FK_ManualEscolarAnoLetivo", "TipoMovimento", "Quantidade", "DataMovimento", "CreatedBy", "CreatedOn", "ModifiedBy", "ModifiedOn");
        public override TableSchema.Table GetSchema() { return Schema; }
        public RegistoManualEntradaSaida() { }
        /// <summary>
        /// Loads by PK_RegistoManualEntradaSaida, the key given first in Schema.
        /// </summary>
        public RegistoManualEntradaSaida(object keyID) { LoadByKey(keyID); }
        public RegistoManualEntradaSaida(string columnName, object columnValue) { LoadByParam(columnName, columnValue); }
        public int Pk_RegistoManualEntradaSaida { get { return GetColumnValue<int>(Columns.Pk_RegistoManualEntradaSaida); } set { SetColumnValue(Columns.Pk_RegistoManualEntradaSaida, value); } }
        /// <summary>
        /// Same column text as ManualEscolarAluno.Fk_ManualEscolarAnoLetivo. No class here
        /// represents the table it may refer to.
        /// </summary>
        public int Fk_ManualEscolarAnoLetivo { get { return GetColumnValue<int>(Columns.Fk_ManualEscolarAnoLetivo); } set { SetColumnValue(Columns.Fk_ManualEscolarAnoLetivo, value); } }
        /// <summary>
        /// Free text. Any meaning given to particular values is applied elsewhere, not in this
        /// class.
        /// </summary>
        public string TipoMovimento { get { return GetColumnValue<string>(Columns.TipoMovimento); } set { SetColumnValue(Columns.TipoMovimento, value); } }
        /// <summary>
        /// A double, so fractional quantities are representable and nothing here rejects negative
        /// values.
        /// </summary>
        public double Quantidade { get { return GetColumnValue<double>(Columns.Quantidade); } set { SetColumnValue(Columns.Quantidade, value); } }
        /// <summary>
        /// DataMovimento is non-nullable DateTime, so the getter always yields a DateTime value.
        /// </summary>
        public DateTime DataMovimento { get { return GetColumnValue<DateTime>(Columns.DataMovimento); } set { SetColumnValue(Columns.DataMovimento, value); } }
        public string CreatedBy { get { return GetColumnValue<string>(Columns.CreatedBy); } set { SetColumnValue(Columns.CreatedBy, value); } }
        public DateTime CreatedOn { get { return GetColumnValue<DateTime>(Columns.CreatedOn); } set { SetColumnValue(Columns.CreatedOn, value); } }
        public string ModifiedBy { get { return GetColumnValue<string>(Columns.ModifiedBy); } set { SetColumnValue(Columns.ModifiedBy, value); } }
        public DateTime ModifiedOn { get { return GetColumnValue<DateTime>(Columns.ModifiedOn); } set { SetColumnValue(Columns.ModifiedOn, value); } }
        /// <summary>
        /// Schema lookup by name on each call, like the other accessors.
        /// </summary>
        public static TableSchema.TableColumn Pk_RegistoManualEntradaSaidaColumn { get { return Schema.GetColumn(Columns.Pk_RegistoManualEntradaSaida); } }
        public static TableSchema.TableColumn Fk_ManualEscolarAnoLetivoColumn { get { return Schema.GetColumn(Columns.Fk_ManualEscolarAnoLetivo); } }
        public static TableSchema.TableColumn TipoMovimentoColumn { get { return Schema.GetColumn(Columns.TipoMovimento); } }
        public static TableSchema.TableColumn QuantidadeColumn { get { return Schema.GetColumn(Columns.Quantidade); } }
        public static TableSchema.TableColumn DataMovimentoColumn { get { return Schema.GetColumn(Columns.DataMovimento); } }
        public static TableSchema.TableColumn CreatedByColumn { get { return Schema.GetColumn(Columns.CreatedBy); } }
        public static TableSchema.TableColumn CreatedOnColumn { get { return Schema.GetColumn(Columns.CreatedOn); } }
        public static TableSchema.TableColumn ModifiedByColumn { get { return Schema.GetColumn(Columns.ModifiedBy); } }
        public static TableSchema.TableColumn ModifiedOnColumn { get { return Schema.GetColumn(Columns.ModifiedOn); } }
        /// <summary>
        /// Each string must equal its entry in the Schema list on the line that builds Schema.
        /// </summary>
        public struct Columns
        {
            /// <summary>
            /// The key column text, plural-free, matching this class name.
            /// </summary>
            public static readonly string Pk_RegistoManualEntradaSaida = "PK_RegistoManualEntradaSaida";
            /// <summary>
            /// Defined separately from the constant of the same text in ManualEscolarAluno.Columns.
            /// </summary>
            public static readonly string Fk_ManualEscolarAnoLetivo = "FK_ManualEscolarAnoLetivo";
            public static readonly string TipoMovimento = "TipoMovimento";
            public static readonly string Quantidade = "Quantidade";
            public static readonly string DataMovimento = "DataMovimento";
            public static readonly string CreatedBy = "CreatedBy";
            public static readonly string CreatedOn = "CreatedOn";
            public static readonly string ModifiedBy = "ModifiedBy";
            public static readonly string ModifiedOn = "ModifiedOn";
        }
    }

    public partial class RegistoManualEntradaSaidaCollection : ActiveList<RegistoManualEntradaSaida, RegistoManualEntradaSaidaCollection> { }

    public partial class DistribuicaoManuaisPorEscalo : ActiveRecord<DistribuicaoManuaisPorEscalo>
    {
        /// <summary>
        /// The class name ends in Escalo, while the table and its key column end in Escaloes. It
        /// has seven columns and none of the Created/Modified audit columns that most other tables
        /// carry.
        /// </summary>
        public static readonly TableSchema.Table Schema = new TableSchema.Table("S_DistribuicaoManuaisPorEscaloes", DB.Provider.Name, "PK_DistribuicaoManuaisPorEscaloes", "FK_Manual", "AnoLectivo", "EscalaoA", "EscalaoB", "EscalaoPOPHA", "EscalaoPOPHB");
        public override TableSchema.Table GetSchema() { return Schema; }
        public DistribuicaoManuaisPorEscalo() { }
        /// <summary>
        /// keyID is matched against PK_DistribuicaoManuaisPorEscaloes.
        /// </summary>
        public DistribuicaoManuaisPorEscalo(object keyID) { LoadByKey(keyID); }
        public DistribuicaoManuaisPorEscalo(string columnName, object columnValue) { LoadByParam(columnName, columnValue); }
        /// <summary>
        /// The property keeps the plural key name, unlike the class name.
        /// </summary>
        public int Pk_DistribuicaoManuaisPorEscaloes { get { return GetColumnValue<int>(Columns.Pk_DistribuicaoManuaisPorEscaloes); } set { SetColumnValue(Columns.Pk_DistribuicaoManuaisPorEscaloes, value); } }
        /// <summary>
        /// FK_Manual differs from the FK_ManualEscolarAnoLetivo used by the other manual tables, so
        /// the two cannot be joined by a shared Columns constant.
        /// </summary>
        public int Fk_Manual { get { return GetColumnValue<int>(Columns.Fk_Manual); } set { SetColumnValue(Columns.Fk_Manual, value); } }
        public int AnoLectivo { get { return GetColumnValue<int>(Columns.AnoLectivo); } set { SetColumnValue(Columns.AnoLectivo, value); } }
        /// <summary>
        /// The four Escalao columns are ints, each read and written independently, with no sum or
        /// range check in this class.
        /// </summary>
        public int EscalaoA { get { return GetColumnValue<int>(Columns.EscalaoA); } set { SetColumnValue(Columns.EscalaoA, value); } }
        public int EscalaoB { get { return GetColumnValue<int>(Columns.EscalaoB); } set { SetColumnValue(Columns.EscalaoB, value); } }
        /// <summary>
        /// Named like EscalaoA and EscalaoB with POPH inserted. Use the names as they stand in both
        /// the property and the string.
        /// </summary>
        public int EscalaoPOPHA { get { return GetColumnValue<int>(Columns.EscalaoPOPHA); } set { SetColumnValue(Columns.EscalaoPOPHA, value); } }
        public int EscalaoPOPHB { get { return GetColumnValue<int>(Columns.EscalaoPOPHB); } set { SetColumnValue(Columns.EscalaoPOPHB, value); } }
        /// <summary>
        /// Accessors resolve from Schema by name each call.
        /// </summary>
        public static TableSchema.TableColumn Pk_DistribuicaoManuaisPorEscaloesColumn { get { return Schema.GetColumn(Columns.Pk_DistribuicaoManuaisPorEscaloes); } }
        public static TableSchema.TableColumn Fk_ManualColumn { get { return Schema.GetColumn(Columns.Fk_Manual); } }
        public static TableSchema.TableColumn AnoLectivoColumn { get { return Schema.GetColumn(Columns.AnoLectivo); } }
        public static TableSchema.TableColumn EscalaoAColumn { get { return Schema.GetColumn(Columns.EscalaoA); } }
        public static TableSchema.TableColumn EscalaoBColumn { get { return Schema.GetColumn(Columns.EscalaoB); } }
        public static TableSchema.TableColumn EscalaoPOPHAColumn { get { return Schema.GetColumn(Columns.EscalaoPOPHA); } }
        public static TableSchema.TableColumn EscalaoPOPHBColumn { get { return Schema.GetColumn(Columns.EscalaoPOPHB); } }
        /// <summary>
        /// Holds the seven database names in the same order as Schema.
        /// </summary>
        public struct Columns
        {
            /// <summary>
            /// Plural key name, matching the Schema list rather than the class name.
            /// </summary>
            public static readonly string Pk_DistribuicaoManuaisPorEscaloes = "PK_DistribuicaoManuaisPorEscaloes";
            public static readonly string Fk_Manual = "FK_Manual";
            public static readonly string AnoLectivo = "AnoLectivo";
            public static readonly string EscalaoA = "EscalaoA";
            public static readonly string EscalaoB = "EscalaoB";
            public static readonly string EscalaoPOPHA = "EscalaoPOPHA";
            public static readonly string EscalaoPOPHB = "EscalaoPOPHB";
        }
    }

    public partial class DistribuicaoManuaisPorEscaloCollection : ActiveList<DistribuicaoManuaisPorEscalo, DistribuicaoManuaisPorEscaloCollection> { }

    public partial class EstadoManual : ActiveRecord<EstadoManual>
    {
        /// <summary>
        /// Only three columns: key, description and active flag, with no audit columns.
        /// </summary>
        public static readonly TableSchema.Table Schema = new TableSchema.Table("S_EstadoManual", DB.Provider.Name, "PK_EstadoManual", "Descricao", "Activo");
        public override TableSchema.Table GetSchema() { return Schema; }
        public EstadoManual() { }
        /// <summary>
        /// Loads by PK_EstadoManual. ManualEscolarAluno.Fk_Estado holds ints of the same type.
        /// </summary>
        public EstadoManual(object keyID) { LoadByKey(keyID); }
        public EstadoManual(string columnName, object columnValue) { LoadByParam(columnName, columnValue); }
        public int Pk_EstadoManual { get { return GetColumnValue<int>(Columns.Pk_EstadoManual); } set { SetColumnValue(Columns.Pk_EstadoManual, value); } }
        /// <summary>
        /// Descricao is a string column; this class sets no length or uniqueness rule.
        /// </summary>
        public string Descricao { get { return GetColumnValue<string>(Columns.Descricao); } set { SetColumnValue(Columns.Descricao, value); } }
        /// <summary>
        /// A bool flag. Nothing in this class filters queries by it; a caller must add that
        /// condition.
        /// </summary>
        public bool Activo { get { return GetColumnValue<bool>(Columns.Activo); } set { SetColumnValue(Columns.Activo, value); } }
        /// <summary>
        /// Looked up in Schema by name on every call.
        /// </summary>
        public static TableSchema.TableColumn Pk_EstadoManualColumn { get { return Schema.GetColumn(Columns.Pk_EstadoManual); } }
        public static TableSchema.TableColumn DescricaoColumn { get { return Schema.GetColumn(Columns.Descricao); } }
        public static TableSchema.TableColumn ActivoColumn { get { return Schema.GetColumn(Columns.Activo); } }
        /// <summary>
        /// Three names, matching Schema exactly.
        /// </summary>
        public struct Columns
        {
            public static readonly string Pk_EstadoManual = "PK_EstadoManual";
            public static readonly string Descricao = "Descricao";
            public static readonly string Activo = "Activo";
        }
    }

    public partial class EstadoManualCollection : ActiveList<EstadoManual, EstadoManualCollection> { }

    public partial class Log : ActiveRecord<Log>
    {
        /// <summary>
        /// Eleven columns. CreatedOn comes before CreatedBy, and there are no Modified columns,
        /// unlike the other audited tables.
        /// </summary>
        public static readonly TableSchema.Table Schema = new TableSchema.Table("S_Log", DB.Provider.Name, "PK_Log", "DescricaoLog", "FK_TabelaRegisto", "ValorInicial", "Alteracoes", "AnoEconomcio", "AnoLetivo", "NomeFicheiro", "Ficheiro", "CreatedOn", "CreatedBy");
        public override TableSchema.Table GetSchema() { return Schema; }
        public Log() { }
        /// <summary>
        /// Loads by PK_Log, the first column in Schema.
        /// </summary>
        public Log(object keyID) { LoadByKey(keyID); }
        public Log(string columnName, object columnValue) { LoadByParam(columnName, columnValue); }
        public int Pk_Log { get { return GetColumnValue<int>(Columns.Pk_Log); } set { SetColumnValue(Columns.Pk_Log, value); } }
        /// <summary>
        /// DescricaoLog, ValorInicial and Alteracoes are all strings, so any structure inside them
        /// is left to the code that writes and reads them.
        /// </summary>
        public string DescricaoLog { get { return GetColumnValue<string>(Columns.DescricaoLog); } set { SetColumnValue(Columns.DescricaoLog, value); } }
        /// <summary>
        /// A plain int. No column here says which table it refers to, so this class cannot resolve
        /// it.
        /// </summary>
        public int Fk_TabelaRegisto { get { return GetColumnValue<int>(Columns.Fk_TabelaRegisto); } set { SetColumnValue(Columns.Fk_TabelaRegisto, value); } }
        public string ValorInicial { get { return GetColumnValue<string>(Columns.ValorInicial); } set { SetColumnValue(Columns.ValorInicial, value); } }
        public string Alteracoes { get { return GetColumnValue<string>(Columns.Alteracoes); } set { SetColumnValue(Columns.Alteracoes, value); } }
        /// <summary>
        /// The name is used as it stands in the property, the Columns string and the Schema list; a
        /// rename must change all three.
        /// </summary>
        public int AnoEconomcio { get { return GetColumnValue<int>(Columns.AnoEconomcio); } set { SetColumnValue(Columns.AnoEconomcio, value); } }
        /// <summary>
        /// Spelled AnoLetivo, while Candidatura and DistribuicaoManuaisPorEscalo use AnoLectivo.
        /// Queries across those tables need each table's own string.
        /// </summary>
        public int AnoLetivo { get { return GetColumnValue<int>(Columns.AnoLetivo); } set { SetColumnValue(Columns.AnoLetivo, value); } }
        public string NomeFicheiro { get { return GetColumnValue<string>(Columns.NomeFicheiro); } set { SetColumnValue(Columns.NomeFicheiro, value); } }
        /// <summary>
        /// The only binary column in this file, typed byte[] and read and written through the same
        /// GetColumnValue and SetColumnValue calls as the other columns.
        /// </summary>
        public byte[] Ficheiro { get { return GetColumnValue<byte[]>(Columns.Ficheiro); } set { SetColumnValue(Columns.Ficheiro, value); } }
        /// <summary>
        /// Declared before CreatedBy, in the same order as Schema lists them.
        /// </summary>
        public DateTime CreatedOn { get { return GetColumnValue<DateTime>(Columns.CreatedOn); } set { SetColumnValue(Columns.CreatedOn, value); } }
        public string CreatedBy { get { return GetColumnValue<string>(Columns.CreatedBy); } set { SetColumnValue(Columns.CreatedBy, value); } }
        /// <summary>
        /// Resolves PK_Log from Schema on every call.
        /// </summary>
        public static TableSchema.TableColumn Pk_LogColumn { get { return Schema.GetColumn(Columns.Pk_Log); } }
        public static TableSchema.TableColumn DescricaoLogColumn { get { return Schema.GetColumn(Columns.DescricaoLog); } }
        public static TableSchema.TableColumn Fk_TabelaRegistoColumn { get { return Schema.GetColumn(Columns.Fk_TabelaRegisto); } }
        public static TableSchema.TableColumn ValorInicialColumn { get { return Schema.GetColumn(Columns.ValorInicial); } }
        public static TableSchema.TableColumn AlteracoesColumn { get { return Schema.GetColumn(Columns.Alteracoes); } }
        public static TableSchema.TableColumn AnoEconomcioColumn { get { return Schema.GetColumn(Columns.AnoEconomcio); } }
        public static TableSchema.TableColumn AnoLetivoColumn { get { return Schema.GetColumn(Columns.AnoLetivo); } }
        public static TableSchema.TableColumn NomeFicheiroColumn { get { return Schema.GetColumn(Columns.NomeFicheiro); } }
        /// <summary>
        /// Returns the schema entry for the byte[] column, looked up by the string "Ficheiro".
        /// </summary>
        public static TableSchema.TableColumn FicheiroColumn { get { return Schema.GetColumn(Columns.Ficheiro); } }
        public static TableSchema.TableColumn CreatedOnColumn { get { return Schema.GetColumn(Columns.CreatedOn); } }
        public static TableSchema.TableColumn CreatedByColumn { get { return Schema.GetColumn(Columns.CreatedBy); } }
        /// <summary>
        /// These strings must track Log's Schema list. "AnoEconomcio" and "AnoLetivo" are spelled
        /// exactly as stored there.
        /// </summary>
        public struct Columns
        {
            /// <summary>
            /// The key column LoadByKey matches against.
            /// </summary>
            public static readonly string Pk_Log = "PK_Log";
            public static readonly string DescricaoLog = "DescricaoLog";
            public static readonly string Fk_TabelaRegisto = "FK_TabelaRegisto";
            public static readonly string ValorInicial = "ValorInicial";
            public static readonly string Alteracoes = "Alteracoes";
            /// <summary>
            /// Same text as the property name, kept unchanged.
            /// </summary>
            public static readonly string AnoEconomcio = "AnoEconomcio";
            public static readonly string AnoLetivo = "AnoLetivo";
            public static readonly string NomeFicheiro = "NomeFicheiro";
            public static readonly string Ficheiro = "Ficheiro";
            public static readonly string CreatedOn = "CreatedOn";
            /// <summary>
            /// Last in both this struct and the Schema list.
            /// </summary>
            public static readonly string CreatedBy = "CreatedBy";
        }
    }

    public partial class LogCollection : ActiveList<Log, LogCollection> { }
}
