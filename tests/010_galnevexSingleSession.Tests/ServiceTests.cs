/*
 * Tests the single-session token service. A token issued for a user and IP must map back to that
 * user. A newer token must replace the older one in the user's only row. Tokens that are expired,
 * cleared, or stored in another user's row must be refused. The static constructor sets the
 * connection string before the first test, and user ids 101 to 106 keep the tests' rows apart in
 * the shared database.
 */
using System.IO;
using galnevex.SingleSession;
using MilaLia.Core;
using MilaLia.Core.Shared;
using Xunit;

namespace galnevex.SingleSession.Tests
{
    /// <summary>Single-session tokens kept in the I9 database, here the SQL Server stand-in.</summary>
    public class ServiceTests
    {
        static ServiceTests()
        {
            // A new GUID-named folder under the temp path gives each run its own data location.
            var dir = Path.Combine(Path.GetTempPath(), "010_tests_" + System.Guid.NewGuid().ToString("N"));
            SQL.SetConnectionString(BdItem.I9, "Data Source=standin:" + dir + ";Initial Catalog=I9");
        }

        /// <summary>
        /// Writes token into the user's row with an update statement, bypassing the service, so
        /// tests can plant tokens it would never issue. An update only touches existing rows, which
        /// is why callers first call GetSessionToken.
        /// </summary>
        private static void StoreToken(int idUtilizador, string token)
        {
            SQL.X(BdItem.I9, "update dbo.TokenSessaoUnica set Token = @token where IdUtilizador = @id",
                SQL.Parameter("@token", token), SQL.Parameter("@id", idUtilizador));
        }

        [Fact]
        public void IssuedTokenYieldsItsUser()
        {
            var service = new Service();
            var token = service.GetSessionToken(101, "10.0.0.1");
            Assert.Equal(101, service.TryGetUserId(token, "10.0.0.1"));
        }

        [Fact]
        public void SecondTokenForTheUserReplacesTheFirst()
        {
            var service = new Service();
            var first = service.GetSessionToken(102, "10.0.0.1");
            var second = service.GetSessionToken(102, "10.0.0.1");
            Assert.Null(service.TryGetUserId(first, "10.0.0.1"));
            Assert.Equal(102, service.TryGetUserId(second, "10.0.0.1"));
            // Exactly one row remains for user 102 after two issues, so issuing replaces the row
            // instead of adding one.
            Assert.Equal("1", SQL.Q(BdItem.I9, "select count(*) from dbo.TokenSessaoUnica where IdUtilizador = @id", SQL.Parameter("@id", 102)).Rows[0][0].ToString());
        }

        [Fact]
        public void ExpiredStoredTokenFails()
        {
            var service = new Service();
            service.GetSessionToken(103, "10.0.0.1");
            // The -5 makes a token the test treats as expired. ValidateToken with true still reads
            // user 103 from it, so the refusal comes from its age and not from a malformed token.
            var expired = TokenManager.CreateToken(103, "10.0.0.1", -5);
            StoreToken(103, expired);
            Assert.Null(service.TryGetUserId(expired, "10.0.0.1"));
            Assert.Equal(103, TokenManager.ValidateToken(expired, true).IdUser);
        }

        [Fact]
        public void ClearedSessionTokenFails()
        {
            var service = new Service();
            var token = service.GetSessionToken(104, "10.0.0.1");
            service.ClearSessionToken(104);
            Assert.Null(service.TryGetUserId(token, "10.0.0.1"));
        }

        [Fact]
        public void TokenStoredInAnotherUsersRowIsRefused()
        {
            var service = new Service();
            service.GetSessionToken(105, "10.0.0.1");
            // A valid token for user 106, planted in user 105's row, must be refused. Being stored
            // is not enough; the user in the token must match the row.
            var foreign = TokenManager.CreateToken(106, "10.0.0.1");
            StoreToken(105, foreign);
            Assert.Null(service.TryGetUserId(foreign, "10.0.0.1"));
        }
    }
}
