/*
 * Stores objects as JSON text under string keys in the _NewModelPersistence table of the Ident
 * database and reads them back. Every public entry point calls CreateDataStore first, which
 * creates the table once per process and seeds it from the older _ModelPressistence table.
 * SerializeModel then writes through Save, which updates or inserts, while the DeSerializeModel
 * overloads check presence or freshness before calling Load. The static DataStoreCreated flag is
 * the only state shared between calls.
 */
using System;
using System.Collections.Generic;
using MilaLia.Core;
using MilaLia.Core.Extensions;
using MilaLia.Core.Shared;
using MilaLia.Core.Extensions.Data;
using ServiceStack.Text;
using System.Linq;
using System.Data.SqlClient;

namespace Caracterizacao.ObjectPersister
{
    public class Persister
    {
        private const string OldDataStoreName = "_ModelPressistence";
        private const string DataStoreName = "_NewModelPersistence";
        private const string PkField = "Pk_NewModelPersistence";

        private const string updateQuery = "update {0} set Model = @value, ModifiedOn = getdate() where {1} = @key";
        /// <summary>
        /// Values are positional, so the table must keep the column order key, Model, CreatedOn,
        /// ModifiedOn set in CreateDataStore; both dates start as the current time.
        /// </summary>
        private const string insertQuery = "insert into {0} values(@key, @value, getdate(), getdate())";
        private const string existsQuery = "select 1 from {0} where {1} = @key";
        private const string tooOldQuery = "select 1 from {0} where {1} = @key and ModifiedOn > @validity";
        private const string loadQuery = "select Model from {0} where {1} = @key";

        /// <summary>
        /// Set at the end of CreateDataStore, so the table check and the copy run at most once per
        /// process.
        /// </summary>
        private static bool DataStoreCreated = false;

        private static void CreateDataStore()
        {
            if (DataStoreCreated)
                return;

            SQL.X(BdItem.Ident,
                ("if not exists (select table_name from information_schema.tables where table_name = '{0}')" +
                "create table dbo.{0} (Pk_NewModelPersistence varchar(100) primary key, Model text, CreatedOn datetime, ModifiedOn datetime)").FormatWith(DataStoreName), SQL.EmptyParam);

            // The copy from the old table happens only while the new table is empty, e.g. on the
            // first run after the table is created; once it holds a row, old models are not copied
            // again.
            var refreshOldModels = SQL.Q(BdItem.Ident, "select count(*) from _NewModelPersistence", SQL.EmptyParam).FirstCell(0) <= 0;

            if (refreshOldModels)
            {
                SQL.X(BdItem.Ident,
                    "if exists (select table_name from information_schema.tables where table_name = '{0}')".FormatWith(OldDataStoreName) +
                    "insert into {1} (Pk_NewModelPersistence, Model, CreatedOn, ModifiedOn) select Pk_ModelPressistence, Model, getdate(), getdate() from {0}".FormatWith(OldDataStoreName, DataStoreName), SQL.EmptyParam);
            }
            DataStoreCreated = true;
        }

        public static void SerializeModel<T>(T m, string key)
        {
            CreateDataStore();

            var s = new JsonSerializer<T>();
            var serialized = s.SerializeToString(m);
            Save(key, serialized);
        }

        public static T DeSerializeModel<T>(string key) where T : class
        {
            CreateDataStore();
            // A missing key yields null instead of an exception, which is possible because T is
            // constrained to a class.
            if (!Exists(key))
                return null;
            var s = new JsonSerializer<T>();
            return s.DeserializeFromString(Load(key));
        }

        public static T DeSerializeModel<T>(string key, DateTime fresherThan) where T : class
        {
            CreateDataStore();
            // Null is returned both for a missing key and for a row whose ModifiedOn is not
            // strictly later than fresherThan.
            if (!IsFresherThan(key, fresherThan))
                return null;
            var s = new JsonSerializer<T>();
            return s.DeserializeFromString(Load(key));
        }

        internal static IEnumerable<string> GetKeysLike(string pattern)
        {
            const string q = "SELECT {0} FROM {1} WHERE {0} LIKE @pattern";
            CreateDataStore();
            // The pattern is wrapped in % on both sides, so it matches anywhere in the key, e.g.
            // "T5" finds "abc_T5_x".
            var t = SQL.Q(BdItem.Ident, String.Format(q, PkField, DataStoreName), SQL.Parameter("pattern", "%" + pattern + "%"));
            return t.Distinct<string>(PkField);
        }



        static void Save(string key, string value)
        {
            CreateDataStore();
            // The key check decides between update and insert; Update also refreshes ModifiedOn,
            // which IsFresherThan compares against.
            if(Exists(key))
                Update(key, value);
            else
                Insert(key, value);
        }

        private static void Update(string key, string value)
        {
            var q = updateQuery.FormatWith(DataStoreName, PkField);
            SQL.X(BdItem.Ident, q, SQL.Parameter("value", value), SQL.Parameter("key", key));
        }

        private static void Insert(string key, string value)
        {
            var q = insertQuery.FormatWith(DataStoreName);
            SQL.X(BdItem.Ident, q, SQL.Parameter("key", key), SQL.Parameter("value", value));
        }

        static bool Exists(string key)
        {
            return SQL.Q(BdItem.Ident, existsQuery.FormatWith(DataStoreName, PkField), SQL.Parameter("key", key)).FirstCell(0) > 0;
        }

        static bool IsFresherThan(string key, DateTime validity)
        {
            var q = tooOldQuery.FormatWith(DataStoreName, PkField);
            return SQL.Q(BdItem.Ident, q, SQL.Parameter("key", key), SQL.Parameter("validity", validity)).FirstCell(0) > 0;
        }

        static string Load(string key)
        {
            var q = loadQuery.FormatWith(DataStoreName, PkField);
            return SQL.Q(BdItem.Ident, q, SQL.Parameter("key", key)).FirstCell("");
        }

    }
}
