// InovarDal: SubSonic 2 ActiveRecord classes of the DALIDENT database's school textbooks, written the way SubSonic generates them.
using System;
using SubSonic;

namespace InovarDal.DALIDENT
{
    public partial class ManualEscolar : ActiveRecord<ManualEscolar>
    {
        public static readonly TableSchema.Table Schema = new TableSchema.Table("D_ManualEscolar", DB.Provider.Name, "PK_ManualEscolar", "Titulo", "Editora", "Isbn", "Autores", "Codigo", "PrecoReferencia", "Disciplina", "FK_AnoEscolarRefer", "EstaDisponivel");
        public override TableSchema.Table GetSchema() { return Schema; }
        public ManualEscolar() { }
        public ManualEscolar(object keyID) { LoadByKey(keyID); }
        public ManualEscolar(string columnName, object columnValue) { LoadByParam(columnName, columnValue); }
        public int Pk_ManualEscolar { get { return GetColumnValue<int>(Columns.Pk_ManualEscolar); } set { SetColumnValue(Columns.Pk_ManualEscolar, value); } }
        public string Titulo { get { return GetColumnValue<string>(Columns.Titulo); } set { SetColumnValue(Columns.Titulo, value); } }
        public string Editora { get { return GetColumnValue<string>(Columns.Editora); } set { SetColumnValue(Columns.Editora, value); } }
        public string Isbn { get { return GetColumnValue<string>(Columns.Isbn); } set { SetColumnValue(Columns.Isbn, value); } }
        public string Autores { get { return GetColumnValue<string>(Columns.Autores); } set { SetColumnValue(Columns.Autores, value); } }
        public string Codigo { get { return GetColumnValue<string>(Columns.Codigo); } set { SetColumnValue(Columns.Codigo, value); } }
        public double PrecoReferencia { get { return GetColumnValue<double>(Columns.PrecoReferencia); } set { SetColumnValue(Columns.PrecoReferencia, value); } }
        public string Disciplina { get { return GetColumnValue<string>(Columns.Disciplina); } set { SetColumnValue(Columns.Disciplina, value); } }
        public int Fk_AnoEscolarRefer { get { return GetColumnValue<int>(Columns.Fk_AnoEscolarRefer); } set { SetColumnValue(Columns.Fk_AnoEscolarRefer, value); } }
        public bool EstaDisponivel { get { return GetColumnValue<bool>(Columns.EstaDisponivel); } set { SetColumnValue(Columns.EstaDisponivel, value); } }
        public static TableSchema.TableColumn Pk_ManualEscolarColumn { get { return Schema.GetColumn(Columns.Pk_ManualEscolar); } }
        public static TableSchema.TableColumn TituloColumn { get { return Schema.GetColumn(Columns.Titulo); } }
        public static TableSchema.TableColumn EditoraColumn { get { return Schema.GetColumn(Columns.Editora); } }
        public static TableSchema.TableColumn IsbnColumn { get { return Schema.GetColumn(Columns.Isbn); } }
        public static TableSchema.TableColumn AutoresColumn { get { return Schema.GetColumn(Columns.Autores); } }
        public static TableSchema.TableColumn CodigoColumn { get { return Schema.GetColumn(Columns.Codigo); } }
        public static TableSchema.TableColumn PrecoReferenciaColumn { get { return Schema.GetColumn(Columns.PrecoReferencia); } }
        public static TableSchema.TableColumn DisciplinaColumn { get { return Schema.GetColumn(Columns.Disciplina); } }
        public static TableSchema.TableColumn Fk_AnoEscolarReferColumn { get { return Schema.GetColumn(Columns.Fk_AnoEscolarRefer); } }
        public static TableSchema.TableColumn EstaDisponivelColumn { get { return Schema.GetColumn(Columns.EstaDisponivel); } }
        public struct Columns
        {
            public static readonly string Pk_ManualEscolar = "PK_ManualEscolar";
            public static readonly string Titulo = "Titulo";
            public static readonly string Editora = "Editora";
            public static readonly string Isbn = "Isbn";
            public static readonly string Autores = "Autores";
            public static readonly string Codigo = "Codigo";
            public static readonly string PrecoReferencia = "PrecoReferencia";
            public static readonly string Disciplina = "Disciplina";
            public static readonly string Fk_AnoEscolarRefer = "FK_AnoEscolarRefer";
            public static readonly string EstaDisponivel = "EstaDisponivel";
        }
    }

    public partial class ManualEscolarCollection : ActiveList<ManualEscolar, ManualEscolarCollection> { }

    public partial class ManualEscolarAnoLetivo : ActiveRecord<ManualEscolarAnoLetivo>
    {
        public static readonly TableSchema.Table Schema = new TableSchema.Table("D_ManualEscolarAnoLetivo", DB.Provider.Name, "PK_ManualEscolarAnoLetivo", "FK_ManualEscolar", "FK_EscolaAgrupamento", "AnoLectivo", "UnidadesIniciais", "Profissional", "Recorrente", "FK_AnoEscolar", "Preco", "Ativo");
        public override TableSchema.Table GetSchema() { return Schema; }
        public ManualEscolarAnoLetivo() { }
        public ManualEscolarAnoLetivo(object keyID) { LoadByKey(keyID); }
        public ManualEscolarAnoLetivo(string columnName, object columnValue) { LoadByParam(columnName, columnValue); }
        public int Pk_ManualEscolarAnoLetivo { get { return GetColumnValue<int>(Columns.Pk_ManualEscolarAnoLetivo); } set { SetColumnValue(Columns.Pk_ManualEscolarAnoLetivo, value); } }
        public int Fk_ManualEscolar { get { return GetColumnValue<int>(Columns.Fk_ManualEscolar); } set { SetColumnValue(Columns.Fk_ManualEscolar, value); } }
        public int Fk_EscolaAgrupamento { get { return GetColumnValue<int>(Columns.Fk_EscolaAgrupamento); } set { SetColumnValue(Columns.Fk_EscolaAgrupamento, value); } }
        public int AnoLectivo { get { return GetColumnValue<int>(Columns.AnoLectivo); } set { SetColumnValue(Columns.AnoLectivo, value); } }
        public int UnidadesIniciais { get { return GetColumnValue<int>(Columns.UnidadesIniciais); } set { SetColumnValue(Columns.UnidadesIniciais, value); } }
        public bool Profissional { get { return GetColumnValue<bool>(Columns.Profissional); } set { SetColumnValue(Columns.Profissional, value); } }
        public bool Recorrente { get { return GetColumnValue<bool>(Columns.Recorrente); } set { SetColumnValue(Columns.Recorrente, value); } }
        public int Fk_AnoEscolar { get { return GetColumnValue<int>(Columns.Fk_AnoEscolar); } set { SetColumnValue(Columns.Fk_AnoEscolar, value); } }
        public double Preco { get { return GetColumnValue<double>(Columns.Preco); } set { SetColumnValue(Columns.Preco, value); } }
        public bool Ativo { get { return GetColumnValue<bool>(Columns.Ativo); } set { SetColumnValue(Columns.Ativo, value); } }
        public static TableSchema.TableColumn Pk_ManualEscolarAnoLetivoColumn { get { return Schema.GetColumn(Columns.Pk_ManualEscolarAnoLetivo); } }
        public static TableSchema.TableColumn Fk_ManualEscolarColumn { get { return Schema.GetColumn(Columns.Fk_ManualEscolar); } }
        public static TableSchema.TableColumn Fk_EscolaAgrupamentoColumn { get { return Schema.GetColumn(Columns.Fk_EscolaAgrupamento); } }
        public static TableSchema.TableColumn AnoLectivoColumn { get { return Schema.GetColumn(Columns.AnoLectivo); } }
        public static TableSchema.TableColumn UnidadesIniciaisColumn { get { return Schema.GetColumn(Columns.UnidadesIniciais); } }
        public static TableSchema.TableColumn ProfissionalColumn { get { return Schema.GetColumn(Columns.Profissional); } }
        public static TableSchema.TableColumn RecorrenteColumn { get { return Schema.GetColumn(Columns.Recorrente); } }
        public static TableSchema.TableColumn Fk_AnoEscolarColumn { get { return Schema.GetColumn(Columns.Fk_AnoEscolar); } }
        public static TableSchema.TableColumn PrecoColumn { get { return Schema.GetColumn(Columns.Preco); } }
        public static TableSchema.TableColumn AtivoColumn { get { return Schema.GetColumn(Columns.Ativo); } }
        public struct Columns
        {
            public static readonly string Pk_ManualEscolarAnoLetivo = "PK_ManualEscolarAnoLetivo";
            public static readonly string Fk_ManualEscolar = "FK_ManualEscolar";
            public static readonly string Fk_EscolaAgrupamento = "FK_EscolaAgrupamento";
            public static readonly string AnoLectivo = "AnoLectivo";
            public static readonly string UnidadesIniciais = "UnidadesIniciais";
            public static readonly string Profissional = "Profissional";
            public static readonly string Recorrente = "Recorrente";
            public static readonly string Fk_AnoEscolar = "FK_AnoEscolar";
            public static readonly string Preco = "Preco";
            public static readonly string Ativo = "Ativo";
        }
    }

    public partial class ManualEscolarAnoLetivoCollection : ActiveList<ManualEscolarAnoLetivo, ManualEscolarAnoLetivoCollection> { }

    public partial class NomeAnoEscolar : ActiveRecord<NomeAnoEscolar>
    {
        public static readonly TableSchema.Table Schema = new TableSchema.Table("D_NomeAnoEscolar", DB.Provider.Name, "PK_NomeAnoEscolar", "Designacao");
        public override TableSchema.Table GetSchema() { return Schema; }
        public NomeAnoEscolar() { }
        public NomeAnoEscolar(object keyID) { LoadByKey(keyID); }
        public NomeAnoEscolar(string columnName, object columnValue) { LoadByParam(columnName, columnValue); }
        public int Pk_NomeAnoEscolar { get { return GetColumnValue<int>(Columns.Pk_NomeAnoEscolar); } set { SetColumnValue(Columns.Pk_NomeAnoEscolar, value); } }
        public string Designacao { get { return GetColumnValue<string>(Columns.Designacao); } set { SetColumnValue(Columns.Designacao, value); } }
        public static TableSchema.TableColumn Pk_NomeAnoEscolarColumn { get { return Schema.GetColumn(Columns.Pk_NomeAnoEscolar); } }
        public static TableSchema.TableColumn DesignacaoColumn { get { return Schema.GetColumn(Columns.Designacao); } }
        public struct Columns
        {
            public static readonly string Pk_NomeAnoEscolar = "PK_NomeAnoEscolar";
            public static readonly string Designacao = "Designacao";
        }
    }

    public partial class NomeAnoEscolarCollection : ActiveList<NomeAnoEscolar, NomeAnoEscolarCollection> { }
}
