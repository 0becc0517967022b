// Stand-in for the Visual WebGUI web host (Gizmox, commercial, not served): the request a form runs
// in. It builds System.Web's own HttpContext (with a session) for the page address, makes it
// HttpContext.Current, and records what the page asks of the browser (redirects, opened links).
using System;
using System.Collections.Generic;
using System.Collections.Specialized;
using System.IO;
using System.Web;
using System.Web.Hosting;
using System.Web.SessionState;
using Gizmox.WebGUI.Common.Interfaces;

namespace Gizmox.WebGUI.Hosting
{
    public class WebHost : IContext
    {
        private WebHost(HttpContext httpContext)
        {
            HttpContext = httpContext;
            Arguments = new NameValueCollection(httpContext.Request.QueryString);
            Session = new WebSession();
            ClientActions = new List<string[]>();
        }

        /// <summary>The request being served, or null outside one.</summary>
        public static WebHost Current { get; private set; }

        /// <summary>
        /// Starts serving the page at url (e.g. http://localhost/app/Form.wgx?a=1), sent from
        /// referrer when one is given.
        /// </summary>
        public static WebHost BeginRequest(string url, string referrer = null)
        {
            var uri = new Uri(url);
            // The web application lives at "/" in the program's folder, as ASP.NET's host would set it up.
            if (AppDomain.CurrentDomain.GetData(".appVPath") == null)
            {
                AppDomain.CurrentDomain.SetData(".appVPath", "/");
                AppDomain.CurrentDomain.SetData(".appPath", AppDomain.CurrentDomain.BaseDirectory);
            }
            var worker = new Request(uri, referrer);
            var context = new HttpContext(worker);
            var state = new HttpSessionStateContainer(Guid.NewGuid().ToString("N"), new SessionStateItemCollection(),
                new HttpStaticObjectsCollection(), 20, true, HttpCookieMode.UseCookies, SessionStateMode.InProc, false);
            SessionStateUtility.AddHttpSessionStateToContext(context, state);
            HttpContext.Current = context;
            Current = new WebHost(context);
            return Current;
        }

        public NameValueCollection Arguments { get; private set; }
        public HttpContext HttpContext { get; private set; }
        public ISession Session { get; private set; }

        /// <summary>Where the page last sent the browser, or null.</summary>
        public string RedirectedTo { get; private set; }

        /// <summary>The browser-side actions the page ran, each as its name and arguments (e.g. open, url, _blank).</summary>
        public List<string[]> ClientActions { get; private set; }

        public void Redirect(string url)
        {
            RedirectedTo = url;
            Console.WriteLine("Redirect: " + url);
        }

        internal static void RunClientAction(string[] action)
        {
            Console.WriteLine("Client action: " + string.Join(" ", action));
            if (Current != null)
                Current.ClientActions.Add(action);
        }

        private class WebSession : ISession
        {
            public bool IsLoggedOn { get; set; }
        }

        /// <summary>The request as the web server hands it to ASP.NET.</summary>
        private class Request : SimpleWorkerRequest
        {
            private readonly Uri _uri;
            private readonly string _referrer;

            public Request(Uri uri, string referrer)
                : base("/", AppDomain.CurrentDomain.BaseDirectory, uri.AbsolutePath.TrimStart('/'), uri.Query.TrimStart('?'), TextWriter.Null)
            {
                _uri = uri;
                _referrer = referrer;
            }

            public override string GetUriPath() { return _uri.AbsolutePath; }
            public override string MapPath(string virtualPath) { return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, (virtualPath ?? "").TrimStart('~', '/')); }
            public override string GetServerName() { return _uri.Host; }
            public override int GetLocalPort() { return _uri.Port; }
            public override string GetRemoteAddress() { return "127.0.0.1"; }
            public override string GetProtocol() { return _uri.Scheme.ToUpperInvariant() == "HTTPS" ? "HTTPS" : "HTTP"; }
            public override bool IsSecure() { return _uri.Scheme == Uri.UriSchemeHttps; }

            public override string GetKnownRequestHeader(int index)
            {
                if (index == HeaderReferer)
                    return _referrer;
                if (index == HeaderHost)
                    return _uri.Authority;
                return base.GetKnownRequestHeader(index);
            }
        }
    }
}
