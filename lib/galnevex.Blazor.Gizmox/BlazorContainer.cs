using Gizmox.WebGUI.Forms;

namespace galnevex.Blazor.Gizmox
{
    /// <summary>Shows a Blazor page inside a WebGUI form: a frame on the page's address.</summary>
    public class BlazorContainer : HtmlBox
    {
        public void Populate(string url)
        {
            Url = url;
        }
    }
}
