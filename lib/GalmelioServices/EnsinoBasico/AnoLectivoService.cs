using MilaLia.Core.Extensions.Data;
using Providers = GalmelioDal.SubSonicHelper.Provider.SubsonicProviderHelpers;

namespace GalmelioServices.EnsinoBasico
{
    public class AnoLectivoService
    {
        /// <summary>The year (e.g. 2015 for 2015/16) of the school year marked active, or 0.</summary>
        public int GetAnoLectivoActivo(int pkEscola)
        {
            return Bd.Q(Providers.Ident, "select Ano from D_AnoLectivo where Activo = 1").FirstCell(0);
        }
    }
}
