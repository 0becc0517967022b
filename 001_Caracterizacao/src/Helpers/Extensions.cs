namespace Caracterizacao.Extensions
{
    /// <summary>
    /// Keeps the namespace that the configuration, loaders and view logic import; their helpers
    /// live in Caracterizacao.Helpers.Utils and MilaLia.Core's extensions.
    /// </summary>
    public static class CaracterizacaoExtensions
    {
    }
}
