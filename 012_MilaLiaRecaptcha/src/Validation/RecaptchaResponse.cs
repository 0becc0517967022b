/*
 * Carries the client's token and address, which SimpleValidationManager.ValidateResponse sends to
 * the verification request.
 */
using MilaLia.Core.Bus;

namespace MilaLia.Recaptcha.Validation
{
    public class RecaptchaResponse : MessageBase
    {
        public string EncodedResponse { get; set; }
        public string HostAddress { get; set; }

        public RecaptchaResponse(string source, string encodedResponse, string hostAddress) : base(source)
        {
            this.EncodedResponse = encodedResponse;
            this.HostAddress = hostAddress;
        }

    }

}
