/*
 * Creates and reads encrypted JWE tokens that carry a user id, an origin, and issue and expiry
 * times in Unix seconds. The key comes from an environment variable read when the type
 * initialises. CreateToken stamps the times through GetExpTime and then encrypts. ValidateToken
 * decrypts and, unless told to ignore expiry, rejects tokens past their Exp.
 */
using System;
using Jose;

namespace galnevex.SingleSession
{
    public class TokenManager
    {
        static readonly string KEY = Environment.GetEnvironmentVariable("SINGLE_SESSION_TOKEN_KEY");

        public static string CreateToken(int idUser, string source)
        {
            // The default lifetime is 30 seconds.
            return CreateToken(idUser, source, 30);
        }

        public static string CreateToken(int idUser, string source, int expirationSeconds)
        {
            var timesObj = GetExpTime(expirationSeconds);

            var newToken = new SingleSessionToken
            {
                IdUser = idUser,
                Origin = source,
                Exp = timesObj.Exp,
                Iat = timesObj.Iat
            };

            // PBES2 with HMAC-SHA256 and AES-128 key wrap derives the wrapping key from KEY; the
            // content is encrypted with AES-128-CBC plus HMAC-SHA256.
            return JWT.Encode(newToken, KEY, JweAlgorithm.PBES2_HS256_A128KW, JweEncryption.A128CBC_HS256);
        }

        public static SingleSessionToken ValidateToken(string token, bool ignoreExpiracyDate = false)
        {
            var payloadObj = JWT.Decode<SingleSessionToken>(token, KEY);

            if (payloadObj == null)
                return null;

            if (ignoreExpiracyDate)
                return payloadObj;

            var unix = new DateTime(1970, 1, 1, 0, 0, 0, DateTimeKind.Utc);
            var expDate = unix.AddSeconds(payloadObj.Exp);
            // Compares in UTC. For example, a token issued at 1000 with the default lifetime has
            // Exp 1030 and is rejected once the clock passes 1030.
            if (expDate < DateTime.UtcNow)
                return null;

            return payloadObj;
        }

        public static string RenewToken(string token)
        {
            return "";
        }

        public class JsonWebTokenTimes
        {
            public long Exp { get; set; }
            public long Iat { get; set; }
        }

        private static JsonWebTokenTimes GetExpTime(int expirationSeconds)
        {
            var unix = new DateTime(1970, 1, 1, 0, 0, 0, DateTimeKind.Utc);
            var now = Math.Round((DateTime.UtcNow - unix).TotalSeconds);

            return new JsonWebTokenTimes { Iat = (long)now, Exp = (long)(now + expirationSeconds) };
        }

        private static JsonWebTokenTimes GetExpTime()
        {
            return GetExpTime(60);
        }

    }
}
