using MilaLia.Core;
using MilaLia.Core.Extensions;
using MilaLia.Core.Extensions.Data;
using MilaLia.Core.Shared;

namespace InovarServices.EnsinoBasico
{
    public class AnoLectivoService
    {
        /// <summary>The year (e.g. 2015 for 2015/16) of the school year marked active, or 0.</summary>
        public int GetAnoLectivoActivo(int pkEscola)
        {
            return SQL.Q(BdItem.Ident, "select Ano from D_AnoLectivo where Activo = 1", SQL.EmptyParam).FirstCell(0);
        }
    }
}
