namespace MilaLia.Core.Shared
{
    /// <summary>The kind of file sent to the browser for download.</summary>
    public enum DownloadContentType
    {
        PDF
    }
}
