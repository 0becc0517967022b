using MilaLia.Core;
using MilaLia.Core.Shared;

namespace InovarProfissionalDAL
{
    /// <summary>The professional-course statistics saved per school year in Ficheiros (FilesDB).</summary>
    public static class EstatisticaProfissional
    {
        /// <summary>Drops every statistic saved for the year, so the next read recalculates it.</summary>
        public static void ResetAll(int anoLectivo)
        {
            SQL.X(BdItem.FilesDB, "delete from Ficheiros where id like @id", SQL.Parameter("id", "EstatisticaProfissional#" + anoLectivo + "%"));
        }
    }
}
