// Stand-in for the outside reCAPTCHA service (it can't be reached here): a small HTTP server on
// 127.0.0.1 that hands out response tokens, as the page widget does for a solved challenge, and
// verifies them as the siteverify address does: success only for the configured secret and a token
// it issued and that has not been verified before. Route() sends requests for the real verify
// address here, so the calling code stays as written.
using System;
using System.Collections.Generic;
using System.Net;
using System.Net.Sockets;
using System.Text;
using System.Threading;

namespace RecaptchaVerify
{
    public class RecaptchaVerifyServer : IDisposable
    {
        private readonly HttpListener _listener = new HttpListener();
        private readonly HashSet<string> _issued = new HashSet<string>();
        private readonly string _secret;

        /// <summary>Address the server answers on, e.g. http://127.0.0.1:40123/.</summary>
        public string Url { get; }

        public RecaptchaVerifyServer(string secret)
        {
            _secret = secret;
            var probe = new TcpListener(IPAddress.Loopback, 0);
            probe.Start();
            var port = ((IPEndPoint)probe.LocalEndpoint).Port;
            probe.Stop();
            Url = "http://127.0.0.1:" + port + "/";
            _listener.Prefixes.Add(Url);
            _listener.Start();
            new Thread(Serve) { IsBackground = true }.Start();
        }

        /// <summary>A new response token, as the widget gives the page once the user passes the challenge.</summary>
        public string IssueToken()
        {
            var token = Guid.NewGuid().ToString("N");
            lock (_issued) _issued.Add(token);
            return token;
        }

        /// <summary>Sends every request for <paramref name="verifyAddress"/> to this server, its query kept.</summary>
        public void Route(string verifyAddress)
        {
            WebRequest.RegisterPrefix(verifyAddress, new Redirect(this));
        }

        private void Serve()
        {
            while (_listener.IsListening)
            {
                HttpListenerContext context;
                try { context = _listener.GetContext(); }
                catch (Exception) { return; }
                var query = context.Request.QueryString;
                var body = Encoding.UTF8.GetBytes(Verify(query["secret"], query["response"]));
                context.Response.ContentType = "application/json";
                context.Response.OutputStream.Write(body, 0, body.Length);
                context.Response.Close();
            }
        }

        private string Verify(string secret, string response)
        {
            string error;
            if (string.IsNullOrEmpty(secret)) error = "missing-input-secret";
            else if (secret != _secret) error = "invalid-input-secret";
            else if (string.IsNullOrEmpty(response)) error = "missing-input-response";
            else
            {
                bool known;
                lock (_issued) known = _issued.Remove(response);
                if (known) return "{\n  \"success\": true,\n  \"challenge_ts\": \"" + DateTime.UtcNow.ToString("yyyy-MM-ddTHH:mm:ssZ") + "\",\n  \"hostname\": \"127.0.0.1\"\n}";
                error = "invalid-input-response";
            }
            return "{\n  \"success\": false,\n  \"error-codes\": [\n    \"" + error + "\"\n  ]\n}";
        }

        public void Dispose()
        {
            _listener.Close();
        }

        private class Redirect : IWebRequestCreate
        {
            private readonly RecaptchaVerifyServer _server;
            public Redirect(RecaptchaVerifyServer server) { _server = server; }

            public WebRequest Create(Uri uri)
            {
                return WebRequest.CreateHttp(_server.Url + "siteverify" + uri.Query);
            }
        }
    }
}
