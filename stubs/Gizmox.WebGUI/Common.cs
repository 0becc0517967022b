// Stand-in for Visual WebGUI (Gizmox, commercial, not served): resource handles and the
// request-context interfaces that the forms use. Written from its callers in this repository.
using System;
using System.Collections.Specialized;
using System.IO;
using System.Linq;
using System.Reflection;

namespace Gizmox.WebGUI.Common.Resources
{
    /// <summary>A resource the web host serves to the browser; here it hands the bytes to the window.</summary>
    public abstract class ResourceHandle
    {
        /// <summary>Opens the resource's bytes; null when the resource does not exist.</summary>
        public abstract Stream GetStream();

        internal System.Drawing.Image ToImage()
        {
            var stream = GetStream();
            if (stream == null)
                return null;
            using (stream)
            using (var image = System.Drawing.Image.FromStream(stream))
                return new System.Drawing.Bitmap(image);
        }
    }

    /// <summary>A resource embedded in an assembly, found by the end of its manifest name.</summary>
    public class AssemblyResourceHandle : ResourceHandle
    {
        public AssemblyResourceHandle(Assembly assembly, string name)
        {
            Assembly = assembly;
            Name = name;
        }

        public Assembly Assembly { get; private set; }
        public string Name { get; private set; }

        public override Stream GetStream()
        {
            var found = Assembly.GetManifestResourceNames()
                .FirstOrDefault(n => n == Name || n.EndsWith("." + Name, StringComparison.OrdinalIgnoreCase));
            return found == null ? null : Assembly.GetManifestResourceStream(found);
        }
    }
}

namespace Gizmox.WebGUI.Common.Interfaces
{
    /// <summary>The request a form runs in: its query arguments, redirects and the ASP.NET context.</summary>
    public interface IContext
    {
        NameValueCollection Arguments { get; }
        System.Web.HttpContext HttpContext { get; }
        ISession Session { get; }
        void Redirect(string url);
    }

    /// <summary>The web session of the user.</summary>
    public interface ISession
    {
        bool IsLoggedOn { get; set; }
    }
}
