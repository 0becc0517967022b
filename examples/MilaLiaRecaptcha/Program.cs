using System;
using System.IO;
using MilaLia.Core;
using MilaLia.Core.Shared;
using MilaLia.Recaptcha.Configuration;
using MilaLia.Recaptcha.Validation;
using RecaptchaVerify;

// The web app's part: the XMais database on the SQL Server stand-in (a directory, given or a
// temporary one), the reCAPTCHA verify address sent to its stand-in on 127.0.0.1, the configuration
// saved and reloaded, then a login page that checks the token posted with its form.
class Program
{
    static void Main(string[] args)
    {
        var dir = args.Length > 0 ? args[0] : Path.Combine(Path.GetTempPath(), "MilaLiaRecaptcha");
        SQL.SetConnectionString(BdItem.XMais, "Data Source=standin:" + dir + ";Initial Catalog=XMais");
        using (var verify = new RecaptchaVerifyServer("segredo"))
        {
            verify.Route("https://www.google.com/recaptcha/api/siteverify");

            Service.SaveConfiguration(new RecaptchaConfiguration(true, "segredo", "chave-do-site", 2), "admin");
            SimpleValidationManager.ReloadConfiguration();
            var c = Service.GetConfiguration();
            Console.WriteLine("Configuracao: ativo=" + c.Enabled + " valida=" + c.isValid + " tentativas=" + c.MaxLoginAttempts);

            foreach (var token in new[] { verify.IssueToken(), "inventado", "" })
            {
                LoginPage.PostedToken = token;
                var result = "falhou";
                new LoginPage("sessao-1", () => result = "aceite");
                Console.WriteLine("Token '" + token + "': " + result + ", sessao suspeita=" + LogInManager.IsSuspect("sessao-1"));
            }

            for (int i = 1; i <= 6; i++)
            {
                FailedAttemptsManager.RegisterLoginFailure("sessao-2");
                Console.WriteLine("Falha " + i + ": bloqueada=" + FailedAttemptsManager.IsBlocked("sessao-2"));
            }
            FailedAttemptsManager.RegisterLoginSuccess("sessao-2");
            Console.WriteLine("Apos sucesso: bloqueada=" + FailedAttemptsManager.IsBlocked("sessao-2"));
        }
    }
}

/// <summary>The login page's manager: checks the token posted with the form as it is built.</summary>
class LoginPage : LogInManager
{
    public static string PostedToken;

    public LoginPage(string sessionId, Action onSuccess) : base(sessionId, onSuccess) { }

    protected override void ValidateRequest()
    {
        ValidateResponse(new RecaptchaResponse("login", PostedToken, "127.0.0.1"));
    }
}
