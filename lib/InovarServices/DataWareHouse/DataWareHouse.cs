using System;
using System.Collections.Generic;
using System.Linq;
using MilaLia.Core;
using MilaLia.Core.Extensions.Data;
using MilaLia.Core.Shared;
using ServiceStack;

namespace InovarServices.DW
{
    /// <summary>The statistics of one school year that the charts read: each class with its student count.</summary>
    public class WareHouse
    {
        public int AnoLectivo { get; set; }
        public bool IsAcores { get; set; }
        public string Nif { get; set; }
        public DateTime DataCalculo { get; set; }
        public List<TurmaResumo> Turmas { get; set; }
    }

    public class TurmaResumo
    {
        public int PK_Turma { get; set; }
        public int FK_Ano { get; set; }
        public string Designacao { get; set; }
        public int Alunos { get; set; }
    }
}

namespace InovarServices
{
    /// <summary>A cache of chart data that the "Recalcular gráficos" task rebuilds for the active year.</summary>
    public interface IResetable
    {
        void Init(int anoLectivo, bool isAcores, string nif);
        void Reset();
    }

    /// <summary>Builds a school year's warehouse from the Basico database.</summary>
    public class DataWareHouseLoader
    {
        private readonly int anoLectivo;
        private readonly bool isAcores;
        private readonly string nif;
        private readonly ProgressReporter progress;

        public DataWareHouseLoader(int anoLectivo, bool isAcores, string nif, ProgressReporter progress)
        {
            this.anoLectivo = anoLectivo;
            this.isAcores = isAcores;
            this.nif = nif;
            this.progress = progress;
        }

        public DW.WareHouse GetWareHouse()
        {
            var dt = SQL.Q(BdItem.Basico, "select t.PK_Turma, t.FK_Ano, t.Designacao, (select count(*) from M_Matricula m where m.FK_Turma = t.PK_Turma) Alunos from M_Turma t where t.AnoLectivo = @ano order by t.FK_Ano, t.Designacao",
                SQL.Parameter("ano", anoLectivo));
            if (progress != null) progress.ReportProgress(1, "", "DataWareHouse " + anoLectivo);
            return new DW.WareHouse
            {
                AnoLectivo = anoLectivo,
                IsAcores = isAcores,
                Nif = nif,
                DataCalculo = DateTime.Now,
                Turmas = dt.ToTypedList<DW.TurmaResumo>()
            };
        }
    }

    /// <summary>The saved warehouse of each year: one row of Ficheiros (FilesDB) with id "DataWareHouse#&lt;year&gt;".</summary>
    public static class FilesDataWareHouse
    {
        public static string Id(int anoLectivo)
        {
            return "DataWareHouse#" + anoLectivo;
        }

        public static void Delete(int anoLectivo)
        {
            SQL.X(BdItem.FilesDB, "delete from Ficheiros where id = @id", SQL.Parameter("id", Id(anoLectivo)));
        }

        public static void SaveDB(int anoLectivo, string json)
        {
            SQL.X(BdItem.FilesDB, "insert into Ficheiros (id, Conteudo, CreatedOn) values (@id, @conteudo, @createdOn)",
                SQL.Parameter("id", Id(anoLectivo)), SQL.Parameter("conteudo", json), SQL.Parameter("createdOn", DateTime.Now));
        }

        /// <summary>The saved warehouse of the year, or null when none is saved.</summary>
        public static DW.WareHouse Load(int anoLectivo)
        {
            var json = SQL.Q(BdItem.FilesDB, "select Conteudo from Ficheiros where id = @id", SQL.Parameter("id", Id(anoLectivo))).FirstCell<string>(null);
            return string.IsNullOrEmpty(json) ? null : json.FromJson<DW.WareHouse>();
        }
    }

    /// <summary>The warehouses held in memory for the charts, one per school year.</summary>
    public static class DataWareHouseMemoryCache
    {
        private static readonly Dictionary<int, DW.WareHouse> WareHouses = new Dictionary<int, DW.WareHouse>();
        private static readonly Dictionary<int, string> Nifs = new Dictionary<int, string>();

        /// <summary>Holds the year's warehouse: the saved one, or one built and saved when none is saved or <paramref name="recalcular"/>.</summary>
        public static void Init(int anoLectivo, bool isAcores, string nif, bool recalcular)
        {
            lock (WareHouses)
            {
                Nifs[anoLectivo] = nif;
                if (!recalcular && WareHouses.ContainsKey(anoLectivo)) return;
                var wh = recalcular ? null : FilesDataWareHouse.Load(anoLectivo);
                WareHouses[anoLectivo] = wh ?? Build(anoLectivo, isAcores, nif);
            }
        }

        /// <summary>Rebuilds the year's warehouse from the database and saves it in place of the old one.</summary>
        public static void Reset(bool isAcores, int anoLectivo)
        {
            lock (WareHouses)
            {
                string nif;
                Nifs.TryGetValue(anoLectivo, out nif);
                WareHouses[anoLectivo] = Build(anoLectivo, isAcores, nif);
            }
        }

        public static void ClearAllWareHouses()
        {
            lock (WareHouses) WareHouses.Clear();
        }

        private static DW.WareHouse Build(int anoLectivo, bool isAcores, string nif)
        {
            var wh = new DataWareHouseLoader(anoLectivo, isAcores, nif, null).GetWareHouse();
            FilesDataWareHouse.Delete(anoLectivo);
            FilesDataWareHouse.SaveDB(anoLectivo, wh.ToJson());
            return wh;
        }
    }

    public static class SubSistema
    {
        private static bool? temProfissional;

        /// <summary>True when the school's professional-courses database is configured and answers; <paramref name="usarCache"/> reuses the last answer.</summary>
        public static bool TemProfissional(bool usarCache)
        {
            if (!usarCache || !temProfissional.HasValue)
                temProfissional = !string.IsNullOrEmpty(SQL.GetConnectionString(BdItem.Profissional)) && SQL.CanConnectTo(BdItem.Profissional);
            return temProfissional.Value;
        }
    }
}
