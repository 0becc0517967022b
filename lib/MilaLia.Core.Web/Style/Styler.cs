using Gizmox.WebGUI.Forms;

namespace MilaLia.Core.Web.Style
{
    public static class Styler
    {
        /// <summary>Redraws the control so a changed CustomTemplate shows at once.</summary>
        public static void ForceApply(Control control)
        {
            control.Invalidate();
            control.Update();
        }
    }
}
