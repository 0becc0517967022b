/*
 * Holds the encrypted token payload; Exp and Iat are Unix-epoch seconds.
 */
namespace galnevex.SingleSession
{
    public class SingleSessionToken
    {
        public int IdUser { get; set; }
        public string Origin { get; set; }
        public long Exp { get; set; }
        public long Iat { get; set; }
    }
}
