using System.Linq;
using Gizmox.WebGUI.Forms;

namespace MilaLia.Core.Web.Extensions.UI
{
    /// <summary>General helpers on controls; VB code imports the class and calls them unqualified.</summary>
    public static class General
    {
        /// <summary>Disposes every child control of the control and empties it.</summary>
        public static void DisposeChildren(this Control control)
        {
            foreach (var child in control.Controls.Cast<Control>().ToList())
                child.Dispose();
            control.Controls.Clear();
        }
    }
}
