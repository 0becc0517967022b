using System;
using MilaLia.Core.Extensions.Data;
using ServiceStack;
using Providers = GalmelioDal.SubSonicHelper.Provider.SubsonicProviderHelpers;

namespace GalmelioServices
{
    /// <summary>
    /// Keeps computed models (the dashboards' figures) as JSON under a key, one row of Ficheiros in
    /// the files (Imagens) database; saving a key replaces what it held.
    /// </summary>
    public static class NewModelPersistence
    {
        public static void SerializeModel<T>(T model, string key)
        {
            Bd.X(Providers.Imagens, "delete from Ficheiros where id = @id", "id", key);
            Bd.X(Providers.Imagens, "insert into Ficheiros (id, Conteudo, CreatedOn) values (@id, @conteudo, @createdOn)",
                "id", key, "conteudo", model.ToJson(), "createdOn", DateTime.Now);
        }

        /// <summary>The model saved under the key, or the type's default when none is.</summary>
        public static T DeserializeModel<T>(string key)
        {
            var json = Bd.Q(Providers.Imagens, "select Conteudo from Ficheiros where id = @id", "id", key).FirstCell<string>(null);
            return string.IsNullOrEmpty(json) ? default(T) : json.FromJson<T>();
        }
    }
}
