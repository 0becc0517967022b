/*
 * Builds the menu for switching between applications and handles the token handoff between them.
 * An instance binds to a target control and collects the other applications that have a configured
 * endpoint URL. On click it lazily opens an AppsSelector popup with those entries. The static
 * methods cover the receiving side: a token in the context arguments under QueryParamName is
 * resolved through Service to a user id, which is used to log in after the token is cleared. If a
 * different user is already signed in, it logs out and redirects back to the initial page with the
 * same token.
 */
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Linq;
using System.Web;
using System.Web.Security;
using Gizmox.WebGUI.Common.Interfaces;
using Gizmox.WebGUI.Common.Resources;
using Gizmox.WebGUI.Forms;
using MilaLia.Core;
using MilaLia.Core.Shared;
namespace galnevex.SingleSession.UI
{
    /// <summary>
    /// One menu entry: the target AppItem, its display text (the enum name), its endpoint URL and
    /// its icon.
    /// </summary>
    public class AppMenuItem
    {
        public AppItem IdApp { get; set; }
        public string Display { get; set; }
        public string Url { get; set; }
        public AssemblyResourceHandle Icon { get; set; }
        public AppMenuItem(AppItem idApp, string display, string url, AssemblyResourceHandle icon)
        {
            IdApp = idApp;
            Display = display;
            Url = url;
            Icon = icon;
        }
    }

    public class SingleSessionManager : IDisposable
    {
        private int _idUtilizador;
        private AppItem _currentApp;
        private AppsSelector _appsSelector;
        private Control _target;
        private Action _logOut;
        private string _urlInovarSIGE;
        public const string QueryParamName = "I9SSTK";

        /// <summary>Contém as aplicações a serem carregadas de acordo com o endereço de produção do cliente</summary>
        private List<AppMenuItem> _apps = new List<AppMenuItem>();

        /// <summary>
        /// With a null target, no handler is attached and no apps are loaded. Otherwise the app
        /// list is loaded right away.
        /// </summary>
        public SingleSessionManager(Control targetControl, AppItem currentApp, int idUtilizador, Action logOut, string urlInovarSIGE)
        {
            if (targetControl is null)
                return;

            _currentApp = currentApp;
            _logOut = logOut;
            _urlInovarSIGE = urlInovarSIGE;
            _target = targetControl;
            _target.Cursor = Cursors.Hand;
            _target.Click += _target_Click;
            _idUtilizador = idUtilizador;
            GetApps();
        }

        private bool TemApps()
        {
            return _apps != null && _apps.Any();
        }

        // Gera um list de AppMenuItem com os seus url de redirect.
        private void GetApps()
        {
            // Rebuilds the list from scratch on each call, so retrying after an empty result never
            // duplicates entries. Entries are added in the order of these calls.
            var enderecosApps = new ApiEndPoint().Get();
            _apps = new List<AppMenuItem>();
            AddToList(_currentApp, AppItem.REP, enderecosApps);
            AddToList(_currentApp, AppItem.REPConsulta, enderecosApps);
            AddToList(_currentApp, AppItem.REPConfiguracao, enderecosApps);
            AddToList(_currentApp, AppItem.RFO, enderecosApps);
            AddToList(_currentApp, AppItem.RFOConsulta, enderecosApps);
            AddToList(_currentApp, AppItem.SGQ, enderecosApps);
            AddToList(_currentApp, AppItem.SST, enderecosApps);
        }

        //Verifica se o URL existe e se a aplicação não é a mesma em que o usuário está logado.
        private void AddToList(AppItem currentApp, AppItem app, List<ApiEndPoint.Item> enderecosApps)
        {
            // Skips the current application, so only other applications are offered. An app with
            // no endpoint entry, or with a blank URL, is also left out. The icon name is the enum
            // name plus .png; for example, SGQ uses SGQ.png.
            if (currentApp == app)
                return;

            var appUrl = enderecosApps.Find(x => x.App == app);
            if (appUrl is null || string.IsNullOrWhiteSpace(appUrl.URL))
                return;

            var icon = $"{app}.png";
            _apps.Add(new AppMenuItem(app, app.ToString(), appUrl.URL, MyResources.GetImage(icon)));
        }

        /// <summary>
        /// If the earlier load found nothing, it is retried on each click. The selector is created
        /// and populated on the first click only, then reused and anchored below-left of the
        /// target.
        /// </summary>
        private void _target_Click(object sender, EventArgs e)
        {
            if (!TemApps())
                GetApps();

            if (_appsSelector is null)
            {
                _appsSelector = new AppsSelector();
                _appsSelector.FormClosed += _appsSelector_FormClosed;
                _appsSelector.Populate(_idUtilizador, _apps, _logOut, _urlInovarSIGE);
            }
            _appsSelector.ShowPopup(_target, DialogAlignment.BottomLeft);
        }

        private void _appsSelector_FormClosed(object sender, FormClosedEventArgs e)
        {
        }
        /// <summary>
        /// Unhooks the click handler and drops the popup reference; the popup itself is not
        /// disposed here.
        /// </summary>
        public void Dispose()
        {
            if (_target != null)
                _target.Click -= _target_Click;

            if (_appsSelector != null)
            {
                _appsSelector.FormClosed -= _appsSelector_FormClosed;
                _appsSelector = null;
            }
        }

        /// <summary>
        /// Returns null when the context has no token. Otherwise returns whatever
        /// Service.TryGetUserId gives for the token and the caller's IP.
        /// </summary>
        public static int? GetIdUserFromContextIfSingleSession(IContext context, string ip)
        {
            var token = context.Arguments[QueryParamName];
            if (string.IsNullOrWhiteSpace(token))
                return null;
            var result = new Service().TryGetUserId(token, ip);
            return result;
        }

        public static string GetUrlWithToken(string url, int idUtilizador, string ip)
        {
            var token = new Service().GetSessionToken(idUtilizador, ip);
            return GetUrlWithParams(url, token);
        }

        /// <summary>
        /// Appends post.inicial.wgx directly to url, so url must be absolute and end where that
        /// page name can follow. It then sets vwginstance=1 and the token parameter. For example, a
        /// url ending in /app/ with token T gives /app/post.inicial.wgx?vwginstance=1&amp;I9SSTK=T.
        /// </summary>
        public static string GetUrlWithParams(string url, string tk)
        {
            var queryParams = new Dictionary<string, string>();
            queryParams.Add("vwginstance", "1");
            queryParams.Add(QueryParamName, tk);

            url += $"post.inicial.wgx";
            return new Uri(url).AddOrUpdateParameters(queryParams).ToString();
        }

        private static void Redirect(IContext context, string token)
        {
            var url = GetUrlWithParams(GetBaseUrl(), token);
            context.Redirect(url);
        }
        /// <summary>
        /// Does nothing without a token. The logout action runs before the redirect.
        /// </summary>
        public static void RedirectAfterLogOut(IContext context, Action logOutAction)
        {
            var token = context.Arguments[QueryParamName];
            if (string.IsNullOrWhiteSpace(token))
                return;

            if (logOutAction != null)
                logOutAction();

            Redirect(context, token);
        }
        public static void LogoutCurrentSessionAndRedirectAgain(IContext context, ISession session)
        {
            var token = context.Arguments[QueryParamName];
            if (string.IsNullOrWhiteSpace(token))
                return;
            LogoutCurrentSessionCommon(context, session);
            Redirect(context, token);
        }

        /// <summary>
        /// Marks the session logged off, signs out of forms authentication, then clears and
        /// abandons the session state. Afterwards it sets MyUserLoggedOff and empties the context
        /// arguments, so this request no longer carries the token.
        /// </summary>
        public static void LogoutCurrentSessionCommon(IContext context, ISession session)
        {
            session.IsLoggedOn = false;
            FormsAuthentication.SignOut();
            HttpContext.Current.Session.Contents.RemoveAll();
            HttpContext.Current.Session.Contents.Abandon();
            HttpContext.Current.Session.Clear();
            HttpContext.Current.Session.Abandon();
            HttpContext.Current.Session["MyUserLoggedOff"] = true;

            context.Arguments.Clear();
        }

        //chamar no post Inicial
        public static bool CheckIfSingleSessionAndTryLogin(IContext context, string ip, Action<int> loginByIdUserAction)
        {
            // A missing or 0 user id means the token did not resolve. The token is cleared in
            // Service before the login callback runs.
            if (loginByIdUserAction is null)
                return false;

            int? result = GetIdUserFromContextIfSingleSession(context, ip);
            if (!result.HasValue)
                return false;

            if (result.Value == 0)
                return false;

            new Service().ClearSessionToken(result.Value); //clear token
            loginByIdUserAction(result.Value); //login
            return true;
        }

        //chamar logo apos login no começo do menu
        /// <summary>
        /// Descobre se é singleSession. Se for, descobre se é para o mesmo usuário logado, se não for, desloga e redireciona de volta ao singleSession inicial, com um novo token
        /// </summary>
        public static bool CheckIfDiferentUserAndRedirect(IContext context, ISession session, string ip, int idUserAtual, Action logOutAction)
        {
            // Returns false when there is no token, when no user is logged in yet (idUserAtual is
            // 0), or when the token's user matches the current one. Only a mismatch leads to
            // logout and redirect.
            int? idUserFromContext = GetIdUserFromContextIfSingleSession(context, ip);
            if (!idUserFromContext.HasValue)
                return false;

            if (idUserAtual == 0 || idUserFromContext.Value == idUserAtual)
                return false;

            RedirectAfterLogOut(context, logOutAction);
            return true;
        }

        //lembrar de chamar depois de setar username e deixar username setado
        public static bool CheckShouldAskPassword(IContext context, int idUtilizador, string userName, TextBox txtLogin, TextBox txtPass)
        {
            // When Service says this user must re-enter a password, the token argument is cleared.
            // The login box is then filled with the user name and focus moves to the password box.
            if (Service.ShouldAskForPassword(userName))
            {
                context.Arguments[QueryParamName] = null;
                txtLogin.Text = userName;
                txtPass.Focus();
                return true;
            }
            return false;
        }

        /// <summary>
        /// Cuts the lowercased request URL before the first marker found, testing route, then
        /// inicial.wgx, then api. For example, .../app/post.inicial.wgx?x=1 becomes .../app/. If no
        /// marker is found the whole URL is returned, and with no HTTP context the result is an
        /// empty string.
        /// </summary>
        private static string GetBaseUrl()
        {
            if (HttpContext.Current == null)
                return string.Empty;
            string inicialUrl = HttpContext.Current.Request.Url.OriginalString.ToLower();
            var retorno = inicialUrl;
            if (inicialUrl.Contains("route"))
                retorno = inicialUrl.Split(new string[] { "route" }, StringSplitOptions.None)[0];
            else if (inicialUrl.Contains("inicial.wgx"))
                retorno = inicialUrl.Split(new string[] { "post.inicial.wgx", "inicial.wgx" }, StringSplitOptions.None)[0];
            else if (inicialUrl.Contains("api"))
                retorno = inicialUrl.Split(new string[] { "api" }, StringSplitOptions.None)[0];
            return retorno;
        }
    }
}
