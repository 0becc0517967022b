using System.IO;

namespace galnevex.Services.Models
{
    /// <summary>
    /// Representa um arquivo que trafega via HTTP
    /// </summary>
    public class MyHttpFile
    {
        /// <summary>
        /// Chave. Apenas para referência
        /// </summary>
        public string Key { get; set; }
        /// <summary>
        /// Nome do arquivo
        /// </summary>
        public string Name { get; set; }
        /// <summary>
        /// Stream do arquivo
        /// </summary>
        public Stream Value { get; set; }
    }
}
