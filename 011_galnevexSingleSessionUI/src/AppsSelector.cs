/*
 * A form that lists the apps a user can open and sends the browser to the chosen one. Populate
 * builds one ucApp per AppMenuItem, plus an optional InovarSIGE entry, and sizes the form to fit
 * them. Clicking an app entry calls OnAppClicked. That method cuts the app URL down to its base
 * folder, gets a session token for the stored user and caller IP, and adds the page name for the
 * app. It then runs the logout action and redirects.
 */
using Gizmox.WebGUI.Common;
using Gizmox.WebGUI.Common.Resources;
using Gizmox.WebGUI.Forms;
using MilaLia.Core.Shared;
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Linq;
using System.Web;

namespace galnevex.SingleSession.UI
{
    public partial class AppsSelector : Form
    {
        public AppsSelector()
        {
            InitializeComponent();
        }

        private int _idUtilizador;
        private Action _logOut;

        public void Populate(int idUtilizador, List<AppMenuItem> apps, Action logOut, string urlInovarSIGE)
        {
            this._idUtilizador = idUtilizador;
            this._logOut = logOut;

            // With no apps the form gets a fixed height and a no-data message, and it returns at
            // once, so the InovarSIGE entry is not added even when urlInovarSIGE is given.
            if (apps == null || !apps.Any())
            {
                this.Height = 85;

                this.flowLayoutPanel1.SetNoData("Os endereços das aplicações não estão configurados.", ContentAlignment.MiddleCenter);
                return;
            }

            foreach (var app in apps)
            {
                // The URL and id are copied into locals so that each lambda holds the values of
                // its own app.
                var enderecoUrl = app.Url;
                var idApp = app.IdApp;
                var ucApp = new ucApp(app.Icon, app.Display, () => OnAppClicked(enderecoUrl, idApp), "");
                this.flowLayoutPanel1.Controls.Add(ucApp);
            }

            var entryCount = apps.Count;

            if (!string.IsNullOrWhiteSpace(urlInovarSIGE))
            {
                var image = MyResources.GetImage("InovarSIGE_V5.PNG");

                // This entry has no click action, only a URL, which GetAppSigeUrl builds.
                var ucApp = new ucApp(image, "InovarSIGE", null, GetAppSigeUrl(urlInovarSIGE));
                this.flowLayoutPanel1.Controls.Add(ucApp);

                entryCount++;
            }

            // The height is the entry count times the first entry's height, plus 10. For example,
            // three entries that are each 40 high give 130.
            if(this.flowLayoutPanel1.Controls.Count > 0)
                this.Height = entryCount * this.flowLayoutPanel1.Controls[0].Height + 10;
        }

        private void OnAppClicked(string enderecoUrl, AppItem app)
        {
            var appURL = NormalizeUrl(enderecoUrl);

            if (string.IsNullOrWhiteSpace(appURL))
                return;

            // The token is requested before _logOut runs, and the redirect comes last.
            var token = new Service().GetSessionToken(this._idUtilizador, this.GetCallerIP());

            var parameters = new Dictionary<string, string>();
            parameters.Add(SingleSessionManager.QueryParamName, token);

            // InovarSIGE10 gets app/login.html, and every other app gets post.inicial.wgx plus
            // vwginstance=1. Both are appended to the base URL, which NormalizeUrl has made end in
            // a slash.
            if(app != AppItem.InovarSIGE10)
            {
                parameters.Add("vwginstance", "1");
                appURL += "post.inicial.wgx";
            }
            else
            {
                appURL += "app/login.html";
            }

            var url = new Uri(appURL).AddOrUpdateParameters(parameters);

            if (_logOut != null)
                _logOut();

            this.Context.Redirect(url.ToString());
        }

        private string GetAppSigeUrl(string enderecoUrl)
        {
            var appUrl = enderecoUrl;

            if (string.IsNullOrWhiteSpace(appUrl))
                return "";

            appUrl = appUrl.Trim().TrimEnd('/') + "/apps";

            var url = new Uri(appUrl);

            return url.ToString();
        }

        private string NormalizeUrl(string url)
        {
            if (string.IsNullOrWhiteSpace(url))
                return url;

            var uri = new Uri(url);

            var args = uri.GetLeftPart(UriPartial.Authority);

            var segments = uri.Segments;

            foreach (var segment in segments)
            {
                if (segment.EndsWith("/"))
                {
                    args += segment;
                    continue;
                }

                if (segment.EndsWith(".wgx") || segment.EndsWith(".html"))
                {
                    continue;
                }

                args += segment;
            }

            return args.TrimEnd('/') + "/";
        }
    }
}
