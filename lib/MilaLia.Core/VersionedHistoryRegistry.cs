using System;
using System.Data;
using MilaLia.Core.Shared;

namespace MilaLia.Core
{
    /// <summary>
    /// Records which versions of a named component (e.g. a module's data migrations) have been
    /// applied, in table _VersionedHistory of the local SQLite database (BdItem.SQLite), created on
    /// first use.
    /// </summary>
    public class VersionedHistoryRegistry
    {
        public class History
        {
            public string Name { get; set; }
            public int Version { get; set; }
            public string Description { get; set; }
            public string CreatedBy { get; set; }
            public DateTime CreatedOn { get; set; }
        }

        private const string CreateTable = "create table if not exists _VersionedHistory (Name varchar(200) not null, Version int not null, Description varchar(1000), CreatedBy varchar(200), CreatedOn datetime)";

        public string Name { get; private set; }

        public VersionedHistoryRegistry(string name)
        {
            Name = name;
        }

        /// <summary>The highest version recorded for this name, or null when none is.</summary>
        public History GetLastVersion()
        {
            SQL.X(BdItem.SQLite, CreateTable);
            var t = SQL.Q(BdItem.SQLite, "select Name, Version, Description, CreatedBy, CreatedOn from _VersionedHistory where Name = @name order by Version desc limit 1", SQL.Parameter("name", Name));
            if (t.Rows.Count == 0) return null;
            var r = t.Rows[0];
            return new History
            {
                Name = Convert.ToString(r["Name"]),
                Version = Convert.ToInt32(r["Version"]),
                Description = r["Description"] as string,
                CreatedBy = r["CreatedBy"] as string,
                CreatedOn = r["CreatedOn"] is DBNull ? DateTime.MinValue : Convert.ToDateTime(r["CreatedOn"])
            };
        }

        /// <summary>Records that the version was applied now, by the user given.</summary>
        public void CreateVersion(string description, int version, string createdBy)
        {
            SQL.X(BdItem.SQLite, CreateTable);
            SQL.X(BdItem.SQLite, "insert into _VersionedHistory (Name, Version, Description, CreatedBy, CreatedOn) values (@name, @version, @description, @createdBy, @createdOn)",
                SQL.Parameter("name", Name), SQL.Parameter("version", version), SQL.Parameter("description", description),
                SQL.Parameter("createdBy", createdBy), SQL.Parameter("createdOn", DateTime.Now));
        }
    }
}
