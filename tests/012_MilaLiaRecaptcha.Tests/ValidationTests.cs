/*
 * Tests reCAPTCHA checks on login. Each test saves an enabled configuration allowing 2 attempts
 * and reloads it. LogIn then builds a LoginPage whose construction checks the posted token, and
 * _result becomes success only if the success action runs. The tests check that failed checks make
 * a session suspect until a login succeeds, that a disabled configuration counts nothing, and that
 * FailedAttemptsManager blocks a session after too many failures until the wait ends. Each test
 * uses its own session name because the counters are static.
 */
using MilaLia.Recaptcha.Configuration;
using MilaLia.Recaptcha.Validation;
using Xunit;

namespace MilaLia.Recaptcha.Tests
{
    public class ValidationTests
    {
        private string _result;

        public ValidationTests()
        {
            Setup.Use();
            Service.SaveConfiguration(new RecaptchaConfiguration(true, Setup.Secret, "site", 2), "admin");
            SimpleValidationManager.ReloadConfiguration();
        }

        private void LogIn(string sessionId, string token)
        {
            // Reset before each attempt, so a failure reads as failure even after an earlier
            // success.
            _result = "failure";
            LoginPage.PostedToken = token;
            // The object is not kept; only the effect of its construction on _result matters.
            new LoginPage(sessionId, () => _result = "success");
        }

        [Fact]
        public void TokenFromTheWidgetPassesAndAnUnknownOneFails()
        {
            LogIn("sessao-a", Setup.Verify.IssueToken());
            Assert.Equal("success", _result);
            LogIn("sessao-a", "inventado");
            Assert.Equal("failure", _result);
        }

        [Fact]
        public void FailedChecksMakeTheSessionSuspectUntilALoginSucceeds()
        {
            // One failed check, with an unknown token, does not make the session suspect; a second
            // one, with an empty token, does.
            LogIn("sessao-b", "inventado");
            Assert.False(LogInManager.IsSuspect("sessao-b"));
            LogIn("sessao-b", "");
            Assert.True(LogInManager.IsSuspect("sessao-b"));
            LogInManager.RegisterLoginSuccess("sessao-b");
            Assert.False(LogInManager.IsSuspect("sessao-b"));
        }

        [Fact]
        public void DisabledConfigurationCountsNothing()
        {
            Service.SaveConfiguration(new RecaptchaConfiguration(false, Setup.Secret, "site", 1), "admin");
            SimpleValidationManager.ReloadConfiguration();
            LogInManager.RegisterLoginFailure("sessao-c");
            LogInManager.RegisterLoginFailure("sessao-c");
            Assert.False(LogInManager.IsSuspect("sessao-c"));
        }

        [Fact]
        public void FailedAttemptsBlockAfterTheCountWithinTheWait()
        {
            // The stored configuration allows 2 attempts; the first failure counts 0.
            for (int i = 0; i <= 2; i++)
            {
                // The loop registers three failures, for i of 0, 1 and 2, each after confirming
                // the session is not yet blocked; only after the third is it blocked.
                Assert.False(FailedAttemptsManager.IsBlocked("sessao-d"));
                FailedAttemptsManager.RegisterLoginFailure("sessao-d");
            }
            Assert.True(FailedAttemptsManager.IsBlocked("sessao-d"));

            var wait = FailedAttemptsManager.C.MinutesToWait;
            // A wait of 0 lifts the block at once. The old value is restored because
            // FailedAttemptsManager.C is static and later tests read it.
            FailedAttemptsManager.C.MinutesToWait = 0;
            Assert.False(FailedAttemptsManager.IsBlocked("sessao-d"));
            FailedAttemptsManager.C.MinutesToWait = wait;

            FailedAttemptsManager.RegisterLoginSuccess("sessao-d");
            Assert.False(FailedAttemptsManager.IsBlocked("sessao-d"));
        }
    }
}
