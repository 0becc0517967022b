using System;
using System.IO;
using galnevex.SingleSession;
using MilaLia.Core;
using MilaLia.Core.Shared;

// The caller's part: point the I9 database at the SQL Server stand-in (a directory, given or a
// temporary one), issue a user's single-session token, read the user back from it, and show that a
// newer token or a cleared session makes the old token fail.
class Program
{
    static void Main(string[] args)
    {
        var dir = args.Length > 0 ? args[0] : Path.Combine(Path.GetTempPath(), "galnevexSingleSession");
        SQL.SetConnectionString(BdItem.I9, "Data Source=standin:" + dir + ";Initial Catalog=I9");

        var service = new Service();
        var first = service.GetSessionToken(42, "127.0.0.1");
        Console.WriteLine("Token:                    " + first);
        Console.WriteLine("Utilizador do token:      " + service.TryGetUserId(first, "127.0.0.1"));

        var second = service.GetSessionToken(42, "127.0.0.1");
        Console.WriteLine("Primeiro, apos o segundo: " + (service.TryGetUserId(first, "127.0.0.1")?.ToString() ?? "recusado"));
        Console.WriteLine("Segundo:                  " + service.TryGetUserId(second, "127.0.0.1"));

        service.ClearSessionToken(42);
        Console.WriteLine("Segundo, apos limpar:     " + (service.TryGetUserId(second, "127.0.0.1")?.ToString() ?? "recusado"));
    }
}
