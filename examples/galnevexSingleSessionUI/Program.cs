using System;
using System.IO;
using galnevex.SingleSession;
using galnevex.SingleSession.UI;
using Gizmox.WebGUI.Forms;
using MilaLia.Core;
using MilaLia.Core.Shared;

// The web app's part: another application has sent user 42 here with a single-session token
// (I9SSTK), and the launcher opens the app's first page for that request. The page logs the user
// in from the token and shows the header bar; its apps menu, and the "Aplicações" link with a
// SingleSessionManager of its own, list the applications set in App.config and redirect to the
// chosen one with a new token. Arguments: the SQL Server stand-in's directory (default: a
// temporary one) and the seconds after which the window closes (default: it stays).
class Program
{
    [STAThread]
    static int Main(string[] args)
    {
        var dir = args.Length > 0 ? args[0] : Path.Combine(Path.GetTempPath(), "galnevexSingleSessionUI");
        SQL.SetConnectionString(BdItem.I9, "Data Source=standin:" + dir + ";Initial Catalog=I9");
        var token = new Service().GetSessionToken(42, "127.0.0.1");
        if (args.Length > 1)
        {
            var timer = new System.Windows.Forms.Timer { Interval = int.Parse(args[1]) * 1000 };
            timer.Tick += (s, e) => System.Windows.Forms.Application.OpenForms[0].Close();
            timer.Start();
        }
        var page = typeof(Inicial);
        return Gizmox.WebGUI.Launcher.Program.Main(new[] { page.Assembly.Location, page.FullName, SingleSessionManager.QueryParamName + "=" + token + "&vwginstance=1" });
    }
}

/// <summary>The web app's first page.</summary>
public class Inicial : Form
{
    private readonly BarraCabecalho _barra = new BarraCabecalho { Dock = DockStyle.Top };
    private readonly LinkLabel _aplicacoes = new LinkLabel { Text = "Aplicações", Dock = DockStyle.Top, Height = 20 };
    private readonly SingleSessionManager _manager;
    private int _idUtilizador;

    public Inicial()
    {
        Text = "PESSOAL";
        Size = new System.Drawing.Size(830, 120);
        if (!SingleSessionManager.CheckIfSingleSessionAndTryLogin(Context, this.GetCallerIP(), id => _idUtilizador = id))
            Console.WriteLine("Sem sessão única: pede-se o login.");
        Console.WriteLine("Utilizador: " + _idUtilizador);

        _barra.OnLogOut = () => { Context.Session.IsLoggedOn = false; Console.WriteLine("Sessão terminada."); };
        _barra.OnHelp = () => Console.WriteLine("Ajuda");
        _barra.Populate(AppItem.PESSOAL, _idUtilizador, new Label { Text = "Utilizador " + _idUtilizador, Dock = DockStyle.Fill }, "http://localhost/sige");
        _manager = new SingleSessionManager(_aplicacoes, AppItem.PESSOAL, _idUtilizador, _barra.OnLogOut, "http://localhost/sige");
        Controls.Add(_aplicacoes);
        Controls.Add(_barra);
    }
}
