using System.IO;
using Gizmox.WebGUI.Common.Resources;

namespace MilaLia.Core.Web
{
    /// <summary>
    /// An image held in memory (e.g. read from the database or decoded from Base64), served to the
    /// page like any other resource.
    /// </summary>
    public class ImageResourceHandle : ResourceHandle
    {
        private readonly byte[] _data;

        public ImageResourceHandle(byte[] data, string name)
        {
            _data = data;
            Name = name;
        }

        public string Name { get; private set; }

        public override Stream GetStream()
        {
            return _data == null ? null : new MemoryStream(_data, false);
        }
    }
}
