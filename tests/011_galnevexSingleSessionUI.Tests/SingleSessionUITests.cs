/*
 * Drives the single-session UI controls and login helpers. The header bar and apps menu must raise
 * their callbacks when clicked. The apps selector must list the addresses configured in
 * appSettings, and choosing an app must redirect with a fresh token. The static login helpers must
 * accept, refuse or redirect according to the I9SSTK query value. Each test opens a request with
 * WebHost.BeginRequest, writes app addresses with SetApps, hosts controls on a shown form via
 * Page, and clicks through Click. ClickAndUseSelector starts a polling timer before the click so
 * it can act on the selector window while the click is still being handled.
 */
using System;
using System.Collections.Generic;
using System.Collections.Specialized;
using System.Configuration;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Web;
using galnevex.SingleSession;
using galnevex.SingleSession.UI;
using Gizmox.WebGUI.Forms;
using Gizmox.WebGUI.Hosting;
using MilaLia.Core;
using MilaLia.Core.Shared;
using Xunit;
using SWF = System.Windows.Forms;

namespace galnevex.SingleSession.UI.Tests
{
    /// <summary>
    /// The header bar, the apps menu and the single-session login flow, on the Visual WebGUI
    /// stand-in (windows under Xvfb) with tokens kept in the SQL Server stand-in.
    /// </summary>
    public class SingleSessionUITests
    {
        /// <summary>
        /// Used both when issuing tokens and when checking them, so the IP given to the service
        /// always matches.
        /// </summary>
        const string Ip = "127.0.0.1";

        static SingleSessionUITests()
        {
            var dir = Path.Combine(Path.GetTempPath(), "011_tests_" + Guid.NewGuid().ToString("N"));
            SQL.SetConnectionString(BdItem.I9, "Data Source=standin:" + dir + ";Initial Catalog=I9");
        }

        /// <summary>
        /// The apps' addresses (appSettings ApiEndPoint.&lt;app&gt;) as the web app's web.config would
        /// hold them: written into the settings the web host has read for the current page.
        /// </summary>
        static void SetApps(params string[] appsAndUrls)
        {
            var settings = ConfigurationManager.AppSettings;
            // AppSettings is read-only once loaded, so the protected IsReadOnly flag of
            // NameObjectCollectionBase is cleared by reflection. This changes the live settings
            // for every later test in the process.
            typeof(NameObjectCollectionBase).GetProperty("IsReadOnly", BindingFlags.Instance | BindingFlags.NonPublic).SetValue(settings, false);
            // Every ApiEndPoint key for each AppItem value is removed first, so addresses from an
            // earlier test never remain.
            foreach (AppItem app in Enum.GetValues(typeof(AppItem)))
                settings.Remove("ApiEndPoint." + app);
            for (int i = 0; i < appsAndUrls.Length; i += 2)
                settings["ApiEndPoint." + appsAndUrls[i]] = appsAndUrls[i + 1];
        }

        /// <summary>A click of the user's mouse on the control.</summary>
        static void Click(SWF.Control control)
        {
            // OnClick is protected, so it is invoked by reflection on the System.Windows.Forms
            // base type, raising the control's Click handlers as a user click would.
            typeof(SWF.Control).GetMethod("OnClick", BindingFlags.Instance | BindingFlags.NonPublic).Invoke(control, new object[] { EventArgs.Empty });
        }

        /// <summary>A page holding the control, shown as the web host shows it.</summary>
        static Form Page(Control control)
        {
            // The form is shown so the control sits in a displayed window as in the running app;
            // callers dispose it with using.
            var page = new Form { Size = new System.Drawing.Size(830, 100) };
            page.Controls.Add(control);
            page.Show();
            return page;
        }

        /// <summary>Clicks the target, and once the apps selector pops up hands it to inSelector and closes it.</summary>
        static void ClickAndUseSelector(Control target, Action<AppsSelector> inSelector)
        {
            // An exception thrown by inSelector inside the tick handler is kept here and rethrown
            // after the click returns, so the test fails with it.
            Exception error = null;
            var timer = new SWF.Timer { Interval = 100 };
            timer.Tick += (s, e) =>
            {
                // Every 100 ms the open forms are scanned for one holding an AppsSelector; until
                // one appears, the tick returns and polling continues.
                var window = SWF.Application.OpenForms.Cast<SWF.Form>().FirstOrDefault(f => f.Controls.OfType<AppsSelector>().Any());
                if (window == null)
                    return;
                // The timer stops before inSelector runs, so a later tick cannot handle the same
                // window again.
                timer.Stop();
                try { inSelector(window.Controls.OfType<AppsSelector>().First()); }
                catch (Exception ex) { error = ex; }
                // The window is closed even when inSelector failed, so the selector never stays
                // open.
                window.Close();
            };
            timer.Start();
            // Start comes before Click so the timer is already running when the selector opens.
            Click(target);
            timer.Dispose();
            if (error != null)
                throw error;
        }

        static List<ucApp> Entries(AppsSelector selector)
        {
            // Only the ucApp controls inside flowLayoutPanel1 count as entries, kept in their
            // order in the panel.
            return selector.FindControl<FlowLayoutPanel>("flowLayoutPanel1").Controls.OfType<ucApp>().ToList();
        }

        [Fact]
        public void HeaderBarShowsContentAndRaisesItsActions()
        {
            var bar = new BarraCabecalho { Dock = DockStyle.Top };
            var done = new List<string>();
            var hidden = new List<bool>();
            bar.OnLogOut = () => done.Add("sair");
            bar.OnHelp = () => done.Add("ajuda");
            bar.OnDashboard = () => done.Add("dashboard");
            bar.OnNotifications = () => done.Add("notificacoes");
            bar.OnQRcode = () => done.Add("qrcode");
            bar.OnRGPD = () => done.Add("rgpd");
            bar.OnShowHide = h => hidden.Add(h);
            var user = new Label { Name = "lblUtilizador", Text = "Maria Silva" };
            // Populate places the given label inside pnlContent; the next assertion checks it is
            // the same object, not a copy.
            bar.Populate(AppItem.PESSOAL, 7, user, null);
            using (var page = Page(bar))
            {
                Assert.Same(user, bar.FindControl<Panel>("pnlContent").FindControl<Label>("lblUtilizador"));
                // btHide is clicked twice: OnShowHide receives true on the first click and false
                // on the second, so it reports the new state on each toggle.
                foreach (var name in new[] { "btnSair", "btnAjuda", "btnDashboard", "btNotificacoes", "btnQRcode", "btnRGPD", "btHide", "btHide" })
                    Click(bar.FindControl<Control>(name));
                Assert.Equal(new[] { "sair", "ajuda", "dashboard", "notificacoes", "qrcode", "rgpd" }, done);
                Assert.Equal(new[] { true, false }, hidden);

                bar.SetNotificacoesTooltip("3 mensagens");
                // toolTip1 is private, so it is read by reflection to check the text set for
                // btNotificacoes.
                var tips = (ToolTip)typeof(BarraCabecalho).GetField("toolTip1", BindingFlags.Instance | BindingFlags.NonPublic).GetValue(bar);
                Assert.Equal("3 mensagens", tips.GetToolTip(bar.FindControl<Control>("btNotificacoes")));

                Assert.True(bar.DashboardVisible);
                Assert.False(bar.YouTubeVisible);
                // DashboardVisible follows whether OnDashboard is set: clearing the handler hides
                // the button, and the setter can show it again.
                bar.OnDashboard = null;
                Assert.False(bar.DashboardVisible);
                bar.DashboardVisible = true;
                Assert.True(bar.DashboardVisible);
            }
        }

        [Fact]
        public void AppsMenuAndLogoutLogsOut()
        {
            var loggedOut = 0;
            var menu = new AppsMenuAndLogout();
            // Populate takes the logout action, and clicking btnSair must run it exactly once.
            menu.Populate(AppItem.PESSOAL, 7, () => loggedOut++, null);
            using (var page = Page(menu))
                Click(menu.FindControl<Button>("btnSair"));
            Assert.Equal(1, loggedOut);
        }

        [Fact]
        public void SelectorListsTheOtherConfiguredAppsAndInovarSIGE()
        {
            var host = WebHost.BeginRequest("http://localhost/rep/inicial.wgx");
            // REP is the current app, so of the three configured addresses only SGQ and SST are
            // listed, in that order, followed by a third entry holding the lnkLSIGE link.
            SetApps("REP", "http://localhost/rep/", "SGQ", "http://localhost/sgq/", "SST", "http://localhost/sst/");
            var target = new Panel();
            using (var page = Page(target))
            using (new SingleSessionManager(target, AppItem.REP, 7, null, "http://localhost/sige/"))
                ClickAndUseSelector(target, selector =>
                {
                    var entries = Entries(selector);
                    Assert.Equal(new[] { "SGQ", "SST" }, entries.Take(2).Select(uc => uc.FindControl<Label>("lblName").Text));
                    var sige = entries[2].FindControl<LinkLabel>("lnkLSIGE");
                    Assert.Equal(3, entries.Count);
                    Assert.True(sige.Visible);
                    Click(sige);
                });
            // The link does not redirect the page. It asks the client to open the
            // SingleSessionManager address plus "apps" in a new window.
            Assert.Equal(new[] { "open", "http://localhost/sige/apps", "_blank" }, host.ClientActions.Single());
            Assert.Null(host.RedirectedTo);
        }

        [Fact]
        public void SelectorSaysSoWhenNoAppIsConfigured()
        {
            WebHost.BeginRequest("http://localhost/pessoal/inicial.wgx");
            SetApps();
            var target = new Panel();
            using (var page = Page(target))
            using (new SingleSessionManager(target, AppItem.PESSOAL, 7, null, "http://localhost/sige/"))
                ClickAndUseSelector(target, selector =>
                {
                    Assert.Empty(Entries(selector));
                    // With no ApiEndPoint keys the list is empty, and lblNoData_VWG shows the
                    // message instead.
                    Assert.Equal("Os endereços das aplicações não estão configurados.", selector.Controls["lblNoData_VWG"].Text);
                });
        }

        [Fact]
        public void ChosenAppGetsATokenForTheUserAfterLogOut()
        {
            var host = WebHost.BeginRequest("http://localhost/pessoal/inicial.wgx");
            SetApps("REP", "http://localhost/rep/inicial.wgx");
            var target = new Panel();
            string redirectAtLogOut = "";
            using (var page = Page(target))
            using (new SingleSessionManager(target, AppItem.PESSOAL, 8, () => redirectAtLogOut = host.RedirectedTo, null))
                ClickAndUseSelector(target, selector => Click(Entries(selector).Single().FindControl<Label>("lblName")));

            Assert.Null(redirectAtLogOut);
            var url = new Uri(host.RedirectedTo);
            Assert.Equal("http://localhost/rep/post.inicial.wgx", url.GetLeftPart(UriPartial.Path));
            var query = HttpUtility.ParseQueryString(url.Query);
            Assert.Equal("1", query["vwginstance"]);
            // The token in the query must resolve to user 8, the id given to SingleSessionManager,
            // when checked for the same IP.
            Assert.Equal(8, new Service().TryGetUserId(query[SingleSessionManager.QueryParamName], Ip));
        }

        [Fact]
        public void UrlWithTokenCarriesATokenForTheUser()
        {
            // A base address ending in a slash gets post.inicial.wgx as its page, the same result
            // as from rep/inicial.wgx.
            var url = new Uri(SingleSessionManager.GetUrlWithToken("http://localhost/rep/", 9, Ip));
            Assert.Equal("http://localhost/rep/post.inicial.wgx", url.GetLeftPart(UriPartial.Path));
            Assert.Equal(9, new Service().TryGetUserId(HttpUtility.ParseQueryString(url.Query)[SingleSessionManager.QueryParamName], Ip));
        }

        [Fact]
        public void LoginFlowAcceptsAValidTokenOnce()
        {
            var token = new Service().GetSessionToken(21, Ip);
            var context = WebHost.BeginRequest("http://localhost/rep/post.inicial.wgx?vwginstance=1&I9SSTK=" + token);
            var loggedIn = new List<int>();
            // The same context is checked twice. The first call logs in user 21; the second
            // returns false and does not call the action again, so loggedIn holds a single 21.
            Assert.True(SingleSessionManager.CheckIfSingleSessionAndTryLogin(context, Ip, loggedIn.Add));
            Assert.False(SingleSessionManager.CheckIfSingleSessionAndTryLogin(context, Ip, loggedIn.Add));
            Assert.Equal(new[] { 21 }, loggedIn);
        }

        [Fact]
        public void LoginFlowRefusesExpiredForeignOrMissingTokens()
        {
            var service = new Service();
            service.GetSessionToken(22, Ip);
            service.GetSessionToken(23, Ip);
            var expired = TokenManager.CreateToken(22, Ip, -5);
            var foreign = TokenManager.CreateToken(24, Ip);
            var update = "update dbo.TokenSessaoUnica set Token = @token where IdUtilizador = @id";
            // The rows for users 22 and 23 exist because GetSessionToken ran above. The expired
            // and foreign tokens are written into them, and the empty query string covers a
            // request with no token.
            SQL.X(BdItem.I9, update, SQL.Parameter("@token", expired), SQL.Parameter("@id", 22));
            SQL.X(BdItem.I9, update, SQL.Parameter("@token", foreign), SQL.Parameter("@id", 23));

            var loggedIn = new List<int>();
            foreach (var query in new[] { "?I9SSTK=" + expired, "?I9SSTK=" + foreign, "" })
            {
                var context = WebHost.BeginRequest("http://localhost/rep/post.inicial.wgx" + query);
                Assert.False(SingleSessionManager.CheckIfSingleSessionAndTryLogin(context, Ip, loggedIn.Add));
            }
            Assert.Empty(loggedIn);
        }

        [Fact]
        public void DifferentUserIsLoggedOutAndSentBackWithTheToken()
        {
            var token = new Service().GetSessionToken(31, Ip);
            var context = WebHost.BeginRequest("http://localhost/rep/inicial.wgx?I9SSTK=" + token);
            var loggedOut = 0;
            // When the token belongs to the session's own user 31, nothing happens: false, no
            // logout and no redirect.
            Assert.False(SingleSessionManager.CheckIfDiferentUserAndRedirect(context, context.Session, Ip, 31, () => loggedOut++));
            Assert.Null(context.RedirectedTo);

            // For another user, 32, the session is logged out once. The request is sent to
            // post.inicial.wgx with vwginstance=1 and the same token, for the login flow to take
            // up.
            Assert.True(SingleSessionManager.CheckIfDiferentUserAndRedirect(context, context.Session, Ip, 32, () => loggedOut++));
            Assert.Equal(1, loggedOut);
            Assert.Equal("http://localhost/rep/post.inicial.wgx?vwginstance=1&I9SSTK=" + token, context.RedirectedTo);
        }

        [Theory]
        [InlineData("inicial.wgx")]
        [InlineData("post.inicial.wgx")]
        public void LogoutEndsTheSessionAndRedirectsWithTheToken(string page)
        {
            // Both page names lead to post.inicial.wgx, so a page that already has the prefix does
            // not get it twice.
            var context = WebHost.BeginRequest("http://localhost/rep/" + page + "?I9SSTK=abc");
            context.Session.IsLoggedOn = true;
            HttpContext.Current.Session["utilizador"] = 31;
            SingleSessionManager.LogoutCurrentSessionAndRedirectAgain(context, context.Session);

            Assert.False(context.Session.IsLoggedOn);
            Assert.Null(HttpContext.Current.Session["utilizador"]);
            // Besides clearing the UI session's IsLoggedOn, the ASP.NET session loses utilizador
            // and gains MyUserLoggedOff set to true, and the request's Arguments are emptied.
            Assert.Equal(true, HttpContext.Current.Session["MyUserLoggedOff"]);
            Assert.Empty(context.Arguments);
            Assert.Equal("http://localhost/rep/post.inicial.wgx?vwginstance=1&I9SSTK=abc", context.RedirectedTo);
        }
    }
}
