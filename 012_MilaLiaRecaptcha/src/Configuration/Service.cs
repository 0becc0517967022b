/*
 * Reads and writes the one application-wide RecaptchaConfiguration through NewModelPersister under
 * a fixed key, and saving a null configuration returns false.
 */
using MilaLia.Recaptcha.BD;

namespace MilaLia.Recaptcha.Configuration
{
    public class Service
    {
        private const string key = "CC04D7FE-8A7A-4CB5-B24A-FC78628CA715";

        public static RecaptchaConfiguration GetConfiguration()
        {
            var config = NewModelPersister.DeSerializeModel<RecaptchaConfiguration>(key);
            // No stored row gives the defaults: disabled, empty keys and 3 attempts.
            if (config == null) config = new RecaptchaConfiguration();
            return config;
        }

        public static bool SaveConfiguration(RecaptchaConfiguration config, string UserLog)
        {
            if (config == null) return false;
            NewModelPersister.SerializeModel<RecaptchaConfiguration>(config, key, UserLog);
            return true;
        }
    }
}
