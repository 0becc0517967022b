using System.Drawing;
using System.IO;

namespace MilaLia.Core.Extensions
{
    public static class Images
    {
        /// <summary>The image the bytes hold; null for no bytes.</summary>
        public static Image ToImage(this byte[] bytes)
        {
            if (bytes == null || bytes.Length == 0) return null;
            using (var ms = new MemoryStream(bytes))
            using (var img = Image.FromStream(ms))
            {
                return new Bitmap(img);
            }
        }

        /// <summary>The image the bytes hold, or a 1x1 white image for no bytes.</summary>
        public static Image ToWhiteImageIfEmpty(this byte[] bytes)
        {
            var img = ToImage(bytes);
            if (img != null) return img;
            var white = new Bitmap(1, 1);
            white.SetPixel(0, 0, Color.White);
            return white;
        }
    }
}
