// GalmelioDal: SubSonic 2 ActiveRecord classes of the professional-courses database (GalmelioProfissionalDAL.DAL), written the way SubSonic generates them.
using System;
using SubSonic;

namespace GalmelioProfissionalDAL.DAL
{
    /// <summary>Query entry points on this database's provider.</summary>
    public static class DB
    {
        /// <summary>
        /// Each entry point binds the query to this database's provider, so it runs on the
        /// Profissional connection rather than the default one.
        /// </summary>
        public static Select Select() { return new Select(Provider); }
        public static Select Select(params string[] columns) { return new Select(Provider, columns); }
        public static Select Select(params Aggregate[] aggregates) { return new Select(Provider, aggregates); }
        public static Delete Delete() { return new Delete(Provider); }
        /// <summary>
        /// Looked up again on every access through SubsonicProviderHelpers.Profissional, which asks
        /// DataService.GetInstance("Profissional"); nothing is cached here.
        /// </summary>
        internal static DataProvider Provider { get { return GalmelioDal.SubSonicHelper.Provider.SubsonicProviderHelpers.Profissional; } }
    }

    public partial struct Tables
    {
        public static readonly string Turma = "M_Turma";
    }

    public partial class Turma : ActiveRecord<Turma>
    {
        /// <summary>
        /// Created once, on the type's first use, with the provider name as it stands then. The
        /// column names passed must equal the strings in Columns, because every getter, setter and
        /// column accessor looks columns up by those strings.
        /// </summary>
        public static readonly TableSchema.Table Schema = new TableSchema.Table("M_Turma", DB.Provider.Name, "PK_Turma", "AnoLectivo", "Designacao", "FK_EscolaAgrupamento");
        public override TableSchema.Table GetSchema() { return Schema; }
        public Turma() { }
        /// <summary>
        /// Loads the row whose primary key equals keyID.
        /// </summary>
        public Turma(object keyID) { LoadByKey(keyID); }
        /// <summary>
        /// Loads the row whose given column holds the given value.
        /// </summary>
        public Turma(string columnName, object columnValue) { LoadByParam(columnName, columnValue); }
        /// <summary>
        /// Each property reads and writes through the column name in Columns, so renaming a column
        /// means changing only that string.
        /// </summary>
        public int Pk_Turma { get { return GetColumnValue<int>(Columns.Pk_Turma); } set { SetColumnValue(Columns.Pk_Turma, value); } }
        public int AnoLectivo { get { return GetColumnValue<int>(Columns.AnoLectivo); } set { SetColumnValue(Columns.AnoLectivo, value); } }
        public string Designacao { get { return GetColumnValue<string>(Columns.Designacao); } set { SetColumnValue(Columns.Designacao, value); } }
        public int Fk_EscolaAgrupamento { get { return GetColumnValue<int>(Columns.Fk_EscolaAgrupamento); } set { SetColumnValue(Columns.Fk_EscolaAgrupamento, value); } }
        public static TableSchema.TableColumn Pk_TurmaColumn { get { return Schema.GetColumn(Columns.Pk_Turma); } }
        public static TableSchema.TableColumn AnoLectivoColumn { get { return Schema.GetColumn(Columns.AnoLectivo); } }
        public static TableSchema.TableColumn DesignacaoColumn { get { return Schema.GetColumn(Columns.Designacao); } }
        public static TableSchema.TableColumn Fk_EscolaAgrupamentoColumn { get { return Schema.GetColumn(Columns.Fk_EscolaAgrupamento); } }
        /// <summary>
        /// Database column names; the property names differ from them in casing ("Pk_Turma" against
        /// "PK_Turma").
        /// </summary>
        public struct Columns
        {
            public static readonly string Pk_Turma = "PK_Turma";
            public static readonly string AnoLectivo = "AnoLectivo";
            public static readonly string Designacao = "Designacao";
            public static readonly string Fk_EscolaAgrupamento = "FK_EscolaAgrupamento";
        }
    }

    public partial class TurmaCollection : ActiveList<Turma, TurmaCollection> { }
}
