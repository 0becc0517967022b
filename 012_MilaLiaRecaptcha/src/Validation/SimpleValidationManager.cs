/*
 * Checks a reCAPTCHA token with the siteverify service and then calls the success or failure
 * callback. Subclasses implement ValidateRequest and pass a RecaptchaResponse to ValidateResponse.
 * The static C holds configuration loaded once when the type initializes, and ReloadConfiguration
 * replaces it.
 */
using System;
using System.Net;
using System.IO;

using MilaLia.Recaptcha.Configuration;

namespace MilaLia.Recaptcha.Validation
{
    public abstract class SimpleValidationManager
    {

        private const string RECAPTCHA_VERIFY_URL = "https://www.google.com/recaptcha/api/siteverify?";

        private Action _onSucessAction;
        private Action _onFailureAction;

        /// <summary>
        /// Shared by all instances and by LogInManager's static methods; reloading swaps the
        /// reference for all of them.
        /// </summary>
        public static RecaptchaConfiguration C = Service.GetConfiguration();

        protected abstract void ValidateRequest();
        public SimpleValidationManager(Action onSucess, Action onFailure)
        {
            _onSucessAction = onSucess;
            _onFailureAction = onFailure;
        }

        protected void ValidateResponse(RecaptchaResponse response)
        {
            var isValid = ValidateRecaptcha(response.EncodedResponse, response.HostAddress);
            if (isValid) InvokeSucessAction();
            else InvokeFailureAction();
        }

        protected void InvokeSucessAction()
        {
            // A null callback is skipped.
            if (_onSucessAction != null) _onSucessAction();
        }

        protected void InvokeFailureAction()
        {
            if (_onFailureAction != null) _onFailureAction();
        }

        protected static bool ValidateRecaptcha(string EncodedResponse, string hostAddress)
        {
            var secret = C.SecretKey;
            // Null values become empty and each value is escaped with Uri.EscapeDataString. All
            // three values go in the query string.
            string qs = string.Join("&", new string[] {
                "secret=" + Uri.EscapeDataString(secret ?? string.Empty),
                "response=" + Uri.EscapeDataString(EncodedResponse ?? string.Empty),
                "remoteip=" + Uri.EscapeDataString(hostAddress ?? string.Empty)
            });

            var req = (HttpWebRequest)WebRequest.Create(RECAPTCHA_VERIFY_URL + qs);

            req.Method = "POST";
            req.ContentType = "application/x-www-form-urlencoded";
            // The body is empty because every field is already in the URL.
            req.ContentLength = 0;

            // GetResponse throws on network errors and non-success HTTP status, and the exception
            // leaves before either callback runs.
            var webResponse = (HttpWebResponse)req.GetResponse();

            var reader = new StreamReader(webResponse.GetResponseStream());
            var googleResponse = reader.ReadToEnd();
            // Needs this exact text with one space after the colon; a reply containing
            // "success":true with no space counts as false.
            return googleResponse.Contains("\"success\": true");
        }

        public static void ReloadConfiguration()
        {
            C = Service.GetConfiguration();
        }

    }
}
