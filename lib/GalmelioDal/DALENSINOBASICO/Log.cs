// GalmelioDal: the DALENSINOBASICO database's change log, written the way SubSonic generates it.
using System;
using SubSonic;

namespace GalmelioDal.DALENSINOBASICO
{
    public partial class Log : ActiveRecord<Log>
    {
        public static readonly TableSchema.Table Schema = new TableSchema.Table("L_Log", DB.Provider.Name, "PK_Log", "Ip", "Tipo", "Descricao", "NomeFicheiro", "Ficheiro", "CreatedBy", "CreatedOn");
        public override TableSchema.Table GetSchema() { return Schema; }
        public Log() { }
        public Log(object keyID) { LoadByKey(keyID); }
        public Log(string columnName, object columnValue) { LoadByParam(columnName, columnValue); }
        public int Pk_Log { get { return GetColumnValue<int>(Columns.Pk_Log); } set { SetColumnValue(Columns.Pk_Log, value); } }
        public string Ip { get { return GetColumnValue<string>(Columns.Ip); } set { SetColumnValue(Columns.Ip, value); } }
        public string Tipo { get { return GetColumnValue<string>(Columns.Tipo); } set { SetColumnValue(Columns.Tipo, value); } }
        public string Descricao { get { return GetColumnValue<string>(Columns.Descricao); } set { SetColumnValue(Columns.Descricao, value); } }
        public string NomeFicheiro { get { return GetColumnValue<string>(Columns.NomeFicheiro); } set { SetColumnValue(Columns.NomeFicheiro, value); } }
        public byte[] Ficheiro { get { return GetColumnValue<byte[]>(Columns.Ficheiro); } set { SetColumnValue(Columns.Ficheiro, value); } }
        public string CreatedBy { get { return GetColumnValue<string>(Columns.CreatedBy); } set { SetColumnValue(Columns.CreatedBy, value); } }
        public DateTime CreatedOn { get { return GetColumnValue<DateTime>(Columns.CreatedOn); } set { SetColumnValue(Columns.CreatedOn, value); } }
        public static TableSchema.TableColumn Pk_LogColumn { get { return Schema.GetColumn(Columns.Pk_Log); } }
        public static TableSchema.TableColumn IpColumn { get { return Schema.GetColumn(Columns.Ip); } }
        public static TableSchema.TableColumn TipoColumn { get { return Schema.GetColumn(Columns.Tipo); } }
        public static TableSchema.TableColumn DescricaoColumn { get { return Schema.GetColumn(Columns.Descricao); } }
        public static TableSchema.TableColumn NomeFicheiroColumn { get { return Schema.GetColumn(Columns.NomeFicheiro); } }
        public static TableSchema.TableColumn FicheiroColumn { get { return Schema.GetColumn(Columns.Ficheiro); } }
        public static TableSchema.TableColumn CreatedByColumn { get { return Schema.GetColumn(Columns.CreatedBy); } }
        public static TableSchema.TableColumn CreatedOnColumn { get { return Schema.GetColumn(Columns.CreatedOn); } }
        public struct Columns
        {
            public static readonly string Pk_Log = "PK_Log";
            public static readonly string Ip = "Ip";
            public static readonly string Tipo = "Tipo";
            public static readonly string Descricao = "Descricao";
            public static readonly string NomeFicheiro = "NomeFicheiro";
            public static readonly string Ficheiro = "Ficheiro";
            public static readonly string CreatedBy = "CreatedBy";
            public static readonly string CreatedOn = "CreatedOn";
        }
    }

    public partial class LogCollection : ActiveList<Log, LogCollection> { }
}
