// Stand-in for the clients' news site (an outside web server that can't be had here). It answers,
// over HTTPS on 127.0.0.1, the question 008's Loader asks: GET /temnovidades/{app} gives JSON true
// when the site holds news for that app number, false otherwise. Its certificate is made when it
// starts (with openssl) and is trusted only by the process that calls TrustInThisProcess.
using System;
using System.Collections.Generic;
using System.Diagnostics;
using System.IO;
using System.Net;
using System.Net.Security;
using System.Net.Sockets;
using System.Security.Authentication;
using System.Security.Cryptography.X509Certificates;
using System.Text;
using System.Threading;

namespace NewsSite
{
    public sealed class NewsSite : IDisposable
    {
        private readonly TcpListener _listener;
        private readonly HashSet<int> _appsWithNews;

        /// <summary>Starts serving on 127.0.0.1:port, with news for the given app numbers.</summary>
        public NewsSite(int port, params int[] appsWithNews)
        {
            _appsWithNews = new HashSet<int>(appsWithNews);
            Requests = new List<string>();
            Certificate = MakeCertificate();
            _listener = new TcpListener(IPAddress.Loopback, port);
            _listener.Server.SetSocketOption(SocketOptionLevel.Socket, SocketOptionName.ReuseAddress, true);
            _listener.Start();
            new Thread(Serve) { IsBackground = true }.Start();
        }

        public X509Certificate2 Certificate { get; private set; }

        /// <summary>The paths asked, in order.</summary>
        public List<string> Requests { get; private set; }

        /// <summary>Makes this process accept the site's certificate (and any certificate that validates).</summary>
        public void TrustInThisProcess()
        {
            var hash = Certificate.GetCertHashString();
            ServicePointManager.ServerCertificateValidationCallback =
                (sender, cert, chain, errors) => errors == SslPolicyErrors.None || (cert != null && cert.GetCertHashString() == hash);
        }

        private void Serve()
        {
            while (true)
            {
                TcpClient client;
                try { client = _listener.AcceptTcpClient(); }
                catch (Exception) { return; }
                using (client)
                {
                    try { Answer(client.GetStream()); }
                    catch (Exception e) { Console.Error.WriteLine("news site: " + e.Message); }
                }
            }
        }

        private void Answer(Stream network)
        {
            using (var ssl = new SslStream(network))
            {
                ssl.AuthenticateAsServer(Certificate, false, SslProtocols.Tls12, false);
                var reader = new StreamReader(ssl, Encoding.ASCII);
                var requestLine = reader.ReadLine() ?? "";
                while (!string.IsNullOrEmpty(reader.ReadLine())) { }
                var parts = requestLine.Split(' ');
                var path = parts.Length > 1 ? parts[1] : "";
                lock (Requests) Requests.Add(path);

                int app;
                string status = "404 Not Found", body = "";
                const string prefix = "/temnovidades/";
                if (parts[0] == "GET" && path.StartsWith(prefix) && int.TryParse(path.Substring(prefix.Length), out app))
                {
                    status = "200 OK";
                    body = _appsWithNews.Contains(app) ? "true" : "false";
                }
                var bytes = Encoding.UTF8.GetBytes(body);
                var head = Encoding.ASCII.GetBytes("HTTP/1.1 " + status + "\r\nContent-Type: application/json\r\nContent-Length: " + bytes.Length + "\r\nConnection: close\r\n\r\n");
                ssl.Write(head, 0, head.Length);
                ssl.Write(bytes, 0, bytes.Length);
                ssl.Flush();
            }
        }

        private static X509Certificate2 MakeCertificate()
        {
            var dir = Path.Combine(Path.GetTempPath(), "newssite-" + Guid.NewGuid().ToString("N"));
            Directory.CreateDirectory(dir);
            try
            {
                OpenSsl(dir, "req -x509 -newkey rsa:2048 -nodes -keyout key.pem -out cert.pem -days 2 -subj /CN=localhost");
                OpenSsl(dir, "pkcs12 -export -out site.pfx -inkey key.pem -in cert.pem -passout pass:site -certpbe PBE-SHA1-3DES -keypbe PBE-SHA1-3DES -macalg sha1");
                return new X509Certificate2(File.ReadAllBytes(Path.Combine(dir, "site.pfx")), "site");
            }
            finally
            {
                Directory.Delete(dir, true);
            }
        }

        private static void OpenSsl(string dir, string arguments)
        {
            var info = new ProcessStartInfo("openssl", arguments) { WorkingDirectory = dir, UseShellExecute = false, RedirectStandardError = true };
            using (var process = Process.Start(info))
            {
                var error = process.StandardError.ReadToEnd();
                process.WaitForExit();
                if (process.ExitCode != 0)
                    throw new InvalidOperationException("openssl " + arguments + ": " + error);
            }
        }

        public void Dispose()
        {
            _listener.Stop();
        }
    }
}
