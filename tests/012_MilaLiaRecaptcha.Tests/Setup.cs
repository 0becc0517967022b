using System;
using System.IO;
using MilaLia.Core;
using MilaLia.Core.Shared;
using MilaLia.Recaptcha.Validation;
using RecaptchaVerify;
using Xunit;

// The classes share the static configuration, counters and database: one at a time.
[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace MilaLia.Recaptcha.Tests
{
    /// <summary>
    /// The web app's part: the XMais database on the SQL Server stand-in, set before the library
    /// reads its configuration, and the reCAPTCHA verify address sent to the stand-in on 127.0.0.1.
    /// </summary>
    static class Setup
    {
        public const string Secret = "segredo-de-teste";
        public static readonly RecaptchaVerifyServer Verify;

        static Setup()
        {
            var dir = Path.Combine(Path.GetTempPath(), "012_tests_" + Guid.NewGuid().ToString("N"));
            SQL.SetConnectionString(BdItem.XMais, "Data Source=standin:" + dir + ";Initial Catalog=XMais");
            Verify = new RecaptchaVerifyServer(Secret);
            Verify.Route("https://www.google.com/recaptcha/api/siteverify");
        }

        public static void Use() { }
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
}
