namespace MilaLia.Core.Shared.Extensions
{
    /// <summary>
    /// Extensions on the shared types; the namespace is imported by galnevex.Services' models.
    /// </summary>
    public static class SharedExtensions
    {
    }
}
