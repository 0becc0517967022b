using System;
namespace MilaLia.Recaptcha.Configuration
{
    /// <summary>
    /// Configurações de segurança de chave única para toda a aplicação 
    /// </summary>
    public class RecaptchaConfiguration
    {
        /// <summary>
        /// Ativado para control da aplicação
        /// </summary>
        /// <value><c>true</c> se está habilitado; de outra forma, <c>false</c>.</value>
        public bool Enabled { get; set; }
        /// <summary>
        /// Security key
        /// </summary>
        /// <value>The chave de segurança.</value>
        public string SecretKey { get; set; }
        /// <summary>
        /// Site key.
        /// </summary>
        /// <value>The chave de segurança.</value>
        public string SiteKey { get; set; }
        /// <summary>
        /// Gets or sets the max login attempts.
        /// </summary>
        /// <value>The max login attempts.</value>
        public int MaxLoginAttempts { get; set; }
        /// <summary>
        /// Is valid?
        /// </summary>
        public bool isValid { 
            // True only when both keys are non-blank. Enabled plays no part in this check.
            get {
                return !String.IsNullOrWhiteSpace(SecretKey)
                    && !String.IsNullOrWhiteSpace(SiteKey);
            }
        }

        /// <summary>
        /// Defaults are disabled, empty keys and 3 attempts. These values apply when nothing is
        /// stored.
        /// </summary>
        public RecaptchaConfiguration() : this(false,string.Empty, string.Empty, 3){}
        
        public RecaptchaConfiguration(bool isEnabled, string secretKey, string siteKey, int maxAttempts){
            this.Enabled = isEnabled; 
            this.SecretKey = secretKey;
            this.SiteKey = siteKey;
            this.MaxLoginAttempts = maxAttempts;
        }

    }
}
