/*
 * Gives handles to images embedded in this assembly, so callers pass only a bare file name such as
 * "sair.png".
 */
using Gizmox.WebGUI.Common;
using Gizmox.WebGUI.Common.Resources;
using System.Reflection;

namespace galnevex.SingleSession.UI
{
    public static class MyResources
    {
        static Assembly ass = Assembly.GetExecutingAssembly();

        public static AssemblyResourceHandle GetImage(string file)
        {
            // The EmbeddedResources prefix is added to the given file name to form the resource
            // name.
            return new AssemblyResourceHandle(ass, "EmbeddedResources." + file);
        }
    }
}
