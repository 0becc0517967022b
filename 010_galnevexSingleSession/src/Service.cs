/*
 * Keeps one live session per user. GetSessionToken issues an encrypted token through TokenManager
 * and overwrites the user's stored row, so any earlier token stops matching. TryGetUserId accepts
 * a token only if it decrypts, has not expired, and is still the stored token for the user it
 * names. ClearSessionToken deletes the user's rows. The table is created on the first successful
 * construction.
 */
using ServiceStack.OrmLite;
using System;
using System.Linq;
using MilaLia.Core;
using galnevex.SingleSession.Entities;

namespace galnevex.SingleSession
{
    public class Service
    {
        private readonly string _connectionString = SQL.GetConnectionString(MilaLia.Core.Shared.BdItem.I9);
        /// <summary>
        /// This flag is static, so the table check runs once per process after the first success. A
        /// failure leaves it false, and the next construction retries.
        /// </summary>
        private static bool _dbInitialized = false;

        public Service()
        {
            CheckDB();
        }

        private void CheckDB()
        {
            if (_dbInitialized) return;

            try
            {
                using (var db = GetConnection().OpenDbConnection())
                    db.CreateTableIfNotExists<TokenSessaoUnica>();

                _dbInitialized = true;
            }
            catch (Exception ex)
            {
                throw ex;
            }
        }


        public OrmLiteConnectionFactory GetConnection()
        {
            return new OrmLiteConnectionFactory(_connectionString, ServiceStack.OrmLite.SqlServerDialect.Provider);
        }

        public string GetSessionToken(int idUtilizador, string origin)
        {
            var token = TokenManager.CreateToken(idUtilizador, origin);

            using (var db = GetConnection().OpenDbConnection())
            {
                // Reuses the user's existing row if one exists, so a new login replaces the
                // previous token instead of adding a row.
                var tokenEntry = db.FirstOrDefault<TokenSessaoUnica>(x => x.IdUtilizador == idUtilizador);
                if (tokenEntry == null)
                    tokenEntry = new TokenSessaoUnica { IdUtilizador = idUtilizador };

                tokenEntry.Token = token;
                tokenEntry.ModifiedOn = DateTime.Now;
                db.Save(tokenEntry);
            }
            return token;
        }

        public int? TryGetUserId(string tokenStr, string origin)
        {
            var tokenObj = TokenManager.ValidateToken(tokenStr, false);

            if (tokenObj == null)
                return null;

            using (var db = GetConnection().OpenDbConnection())
            {
                // The lookup by exact token string rejects older tokens that still decrypt and
                // have not expired but were replaced by a newer login.
                var tokenEntry = db.FirstOrDefault<TokenSessaoUnica>(x => x.Token == tokenStr);
                if (tokenEntry == null)
                    return null;

                if (tokenEntry.IdUtilizador == tokenObj.IdUser)
                    return tokenObj.IdUser;
            }

            return null;
        }

        public void ClearSessionToken(int idUtilizador)
        {
            using (var db = GetConnection().OpenDbConnection())
            {
                db.Delete<TokenSessaoUnica>(x => x.IdUtilizador == idUtilizador);
            }
        }

        public static bool ShouldAskForPassword(string userName)
        {
            var perfisAceites = new[] { "Supervisor", "Administrativo", "Pessoal Administrativo", "C. Administrativo", "Executivo" };
            var roles = System.Web.Security.Roles.GetRolesForUser(userName);
            // Returns true only when the user holds none of the listed roles.
            return !roles.Any(x => perfisAceites.Any(z => z == x));
        }

        public static bool IsCurrentUserSupervisor()
        {
            return System.Web.Security.Roles.IsUserInRole("Supervisor");
        }
    }

}
