// Host part of the Visual WebGUI stand-in: as the web host opens a form by its .wgx page, this
// opens the form named on the command line inside a request of its own, in a window (run it
// under xvfb-run where there is no display).
using System;
using System.IO;
using System.Reflection;
using Gizmox.WebGUI.Forms;
using Gizmox.WebGUI.Hosting;

namespace Gizmox.WebGUI.Launcher
{
    public static class Program
    {
        [STAThread]
        public static int Main(string[] args)
        {
            if (args.Length < 2)
            {
                Console.Error.WriteLine("usage: Gizmox.WebGUI.Launcher.exe <assembly.dll> <Namespace.FormClass> [query string]");
                return 2;
            }
            var assembly = Assembly.LoadFrom(Path.GetFullPath(args[0]));
            var type = assembly.GetType(args[1], true);
            var query = args.Length > 2 ? "?" + args[2].TrimStart('?') : "";
            WebHost.BeginRequest("http://localhost/" + type.Name + ".wgx" + query);

            var control = (Control)Activator.CreateInstance(type);
            var form = control as Form;
            if (form == null)
            {
                form = new Form { Text = type.Name, Size = control.Size };
                control.Dock = DockStyle.Fill;
                form.Controls.Add(control);
            }
            form.ShowDialog();
            return 0;
        }
    }
}
