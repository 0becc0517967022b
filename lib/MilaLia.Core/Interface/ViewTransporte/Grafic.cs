using System.Collections.Generic;

namespace MilaLia.Core.Interface.ViewTransporte
{
    /// <summary>
    /// A chart handed from a form to the page that draws it: title, colour, size in pixels and
    /// one series per Info, each with its values by label.
    /// </summary>
    public class Grafic
    {
        public class Info
        {
            public string SerieName { get; set; }
            public Dictionary<string, double> DicValues { get; set; } = new Dictionary<string, double>();
        }

        public List<Info> DataSource { get; set; } = new List<Info>();
        public string Titutlo { get; set; }
        public string Cor { get; set; }
        public int GWidth { get; set; }
        public int GHeight { get; set; }
    }
}
