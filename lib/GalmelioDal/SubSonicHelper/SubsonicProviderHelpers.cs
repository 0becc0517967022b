using MilaLia.Core.Shared;
using SubSonic;

namespace GalmelioDal.SubSonicHelper.Provider
{
    /// <summary>
    /// The SubSonic provider of each database this DAL reads; a task points each one at its
    /// connection string with SetDefaultConnectionString (else the config file's connection string
    /// of the same name is used).
    /// </summary>
    public static class SubsonicProviderHelpers
    {
        public static DataProvider Basico { get { return Get("Basico"); } }
        public static DataProvider Ident { get { return Get("Ident"); } }
        public static DataProvider Efa { get { return Get("Efa"); } }
        public static DataProvider FModulares { get { return Get("FModulares"); } }
        public static DataProvider Imagens { get { return Get("Imagens"); } }
        public static DataProvider Misi { get { return Get("Misi"); } }
        public static DataProvider Pessoal { get { return Get("Pessoal"); } }
        public static DataProvider Profissional { get { return Get("Profissional"); } }
        public static DataProvider Recorrente { get { return Get("Recorrente"); } }
        public static DataProvider Sase { get { return Get("Sase"); } }

        private static DataProvider Get(string name)
        {
            return DataService.GetInstance(name);
        }
    }
}

namespace GalmelioDal.SubSonicHelper.ConnString
{
    /// <summary>The SQL helper's database item behind each SubSonic provider.</summary>
    public static class SubsonicProviderHelpers
    {
        public static BdItem Ident { get { return BdItem.Ident; } }
    }
}
