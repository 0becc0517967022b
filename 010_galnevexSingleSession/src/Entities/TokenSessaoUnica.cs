/*
 * Maps a dbo table row that stores a user's current session token and the time it was last
 * written.
 */
using ServiceStack.DataAnnotations;
using ServiceStack.OrmLite;
using System;

namespace galnevex.SingleSession.Entities
{
    [Schema("dbo")]
    public class TokenSessaoUnica
    {
        [PrimaryKey]
        [AutoIncrement]
        public int Id { get; set; }
        public int IdUtilizador { get; set; }
        public string Token { get; set; }
        public DateTime ModifiedOn { get; set; }
    }
}
