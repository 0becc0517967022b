/*
 * Checks that the reCAPTCHA configuration saved through Service is read back field by field and
 * overwritten by a second save. An empty store must give defaults, and a null configuration must
 * not be saved. Calling Setup.Use in the constructor runs Setup's static constructor, so the
 * database connection is set before any Service call.
 */
using MilaLia.Core;
using MilaLia.Core.Shared;
using MilaLia.Recaptcha.Configuration;
using Xunit;

namespace MilaLia.Recaptcha.Tests
{
    public class ConfigurationTests
    {
        public ConfigurationTests() { Setup.Use(); }

        [Fact]
        public void SavedConfigurationIsReadBackAndUpdated()
        {
            Assert.True(Service.SaveConfiguration(new RecaptchaConfiguration(true, "segredo", "site", 4), "admin"));
            var read = Service.GetConfiguration();
            Assert.Equal(new object[] { true, "segredo", "site", 4 }, new object[] { read.Enabled, read.SecretKey, read.SiteKey, read.MaxLoginAttempts });

            // A quote in the secret must survive the round trip, and the 60-character user name is
            // stored cut to its first 50 characters in ModifiedBy.
            Service.SaveConfiguration(new RecaptchaConfiguration(false, "o'segredo", "site2", 7), new string('u', 60));
            read = Service.GetConfiguration();
            Assert.Equal(new object[] { false, "o'segredo", "site2", 7 }, new object[] { read.Enabled, read.SecretKey, read.SiteKey, read.MaxLoginAttempts });
            Assert.Equal(new string('u', 50), SQL.Q(BdItem.XMais, "select ModifiedBy from _NewModelPersistence").Rows[0][0]);
        }

        [Fact]
        public void NothingStoredGivesDefaultsAndNullIsNotSaved()
        {
            Service.GetConfiguration();
            // With every row deleted, reading gives the defaults: disabled, 3 login attempts, and
            // isValid false.
            SQL.X(BdItem.XMais, "delete from _NewModelPersistence");
            Assert.False(Service.SaveConfiguration(null, "admin"));
            var read = Service.GetConfiguration();
            Assert.False(read.Enabled);
            Assert.Equal(3, read.MaxLoginAttempts);
            Assert.False(read.isValid);
        }
    }
}
