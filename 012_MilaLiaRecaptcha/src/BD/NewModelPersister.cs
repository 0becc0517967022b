/*
 * Stores any object as JSON text in one SQL table on BdItem.XMais, one row per string key, with
 * the type name and created/modified user and time. SerializeModel and both DeSerializeModel
 * overloads call CreateDataStore first, which builds the table if needed and remembers that in the
 * static DataStoreCreated flag. Saving checks Exists and then runs Insert or Update. Loading
 * checks Exists, and optionally IsFresherThan, before Load reads the Model column and turns it
 * back into T with ServiceStack.Text. CanUse and DeleteModelByKey only run their own query.
 */
using System;
using MilaLia.Core;
using MilaLia.Core.Shared;
using ServiceStack.Text;
using MilaLia.Core.Extensions;
using MilaLia.Core.Extensions.Data;

namespace MilaLia.Recaptcha.BD
{
    /// <summary>
    /// Working horse for Generic Persistence
    /// </summary>
    // Gerenciador para o GenericPersonalization.
    class NewModelPersister
    {

        private const string DataStoreName = "_NewModelPersistence";

        /// <summary>
        /// Values map to columns in order: {8} key, {9} JSON, {10} type name, and {11} the user,
        /// used for both CreatedBy and ModifiedBy, while both dates come from getdate().
        /// </summary>
        private const string insertQuery = @"insert into {0}({1},{2},{3},{4},{5},{6},{7}) values('{8}','{9}','{10}','{11}',getdate(),'{11}',getdate())";
        /// <summary>
        /// CreatedOn and CreatedBy are not in the set list, so an update keeps the original
        /// creation audit.
        /// </summary>
        private const string updateQuery = @"update {0} set {1} = '{2}', {3} = '{4}', {5} = getdate(), {6} = '{7}' where {8} = '{9}'";
        private const string existsQuery = @"select 1 from {0} where {1} = '{2}'";
        private const string deleteQuery = @"Delete from {0} where {1} = '{2}';";
        /// <summary>
        /// Returns a row only when the row's ModifiedOn is later than the text passed as {3}.
        /// </summary>
        private const string tooOldQuery = @"select 1 from {0} where {1} = '{2}' and ModifiedOn > '{3}'";
        private const string loadQuery = @"select {0} from {1} where {2} = '{3}'";

        private const string PkField = @"Pk_NewModelPersistence";
        private const string TypeField = @"TypeName";
        private const string ModelField = @"Model";
        private const string CreatedOn = @"CreatedOn";
        private const string CreatedBy = @"CreatedBy";
        private const string ModifiedOn = @"ModifiedOn";
        private const string ModifiedBy = @"ModifiedBy";

        public static bool CanUse()
        {
            const string tstQ = "SELECT MAX({0}) FROM {1}";

            try
            {
                // Any exception, such as a missing table or a failed connection, is caught and
                // turned into false; the table is not created here.
                SQL.Q(BdItem.XMais, String.Format(tstQ, ModifiedOn, DataStoreName), SQL.EmptyParam);
                return true;
            }
            catch
            {
                return false;
            }
        }

        #region SQL related methods

        private static bool Exists(string key)
        {
            // The select returns 1 for an existing key, and 0 is the value given to FirstCell, so
            // a missing key compares as false.
            return SQL.Q(BdItem.XMais, String.Format(existsQuery, DataStoreName, PkField, key.EscapeToSql()), SQL.EmptyParam).FirstCell(0) > 0;
        }

        private static bool IsFresherThan(string key, DateTime validity)
        {
            // The cut-off reaches SQL as the text that To_yyyymmdd_ZeroPadded produces, not as a
            // DateTime parameter.
            return SQL.Q(BdItem.XMais, String.Format(tooOldQuery, DataStoreName, PkField, key.EscapeToSql(), validity.To_yyyymmdd_ZeroPadded()), SQL.EmptyParam).FirstCell(0) > 0;
        }

        /// <summary>
        /// Ensures the data store is created
        /// </summary>
        /// 
        private static bool DataStoreCreated = false;

        private static void CreateDataStore()
        {
            if (DataStoreCreated) return;

            // With no connection string nothing is created and the flag stays false, so the next
            // call checks again.
            if (string.IsNullOrEmpty(SQL.GetConnectionString(BdItem.XMais)))
            {
                DataStoreCreated = false;
            }
            else
            {

                // The "if not exists" test makes this a no-op when the table is already there. The
                // column sizes limit keys to 100 characters, type names to 200 and user names to
                // 50.
                SQL.X(BdItem.XMais, String.Format(@"if not exists (select table_name from information_schema.tables where table_name = '{0}')" +
                    "create table dbo.{0} ({1} varchar(100) primary key, {2} varchar(200), {3} text , {4} datetime, {5} varchar(50), {6} datetime, {7} varchar(50))",
                    DataStoreName, PkField, TypeField, ModelField, CreatedOn, CreatedBy, ModifiedOn, ModifiedBy), SQL.EmptyParam);

                DataStoreCreated = true;
            }
        }

        #endregion

        #region Retrieval methods

        public static T DeSerializeModel<T>(string key)
        {

            CreateDataStore();

            // A missing key gives default(T), which is null for classes; Service.GetConfiguration
            // relies on that.
            if (!Exists(key)) return default(T);
            return Load<T>(key);
        }

        public static T DeSerializeModel<T>(string key, DateTime fresherThan)
        {

            CreateDataStore();

            // Both conditions must hold, a row for the key and a ModifiedOn after fresherThan, or
            // default(T) comes back.
            if (!Exists(key) || !IsFresherThan(key, fresherThan)) return default(T);
            return Load<T>(key);
        }

        private static string LoadJSON(string key)
        {
            return SQL.Q(BdItem.XMais, String.Format(loadQuery, ModelField, DataStoreName, PkField, key.EscapeToSql()), SQL.EmptyParam).FirstCell("");
        }

        private static T Load<T>(string key)
        {
            string json = LoadJSON(key);
            // T comes from the caller; the stored TypeName column is not read here.
            return json.FromJson<T>();
        }

        #endregion

        #region SerializeIntoDataStore

        public static void SerializeModel<T>(T model, string key, string UserLog = "")
        {
            CreateDataStore();
            // Save calls CreateDataStore again, which returns at once once the flag is set.
            Save<T>(key, model, UserLog: UserLog);
        }

        private static void Save<T>(string key, T model, string UserLog)
        {
            CreateDataStore();
            if (Exists(key)) Update(key, model, UserLog);
            else Insert(key, model, UserLog);
        }

        private static void Insert<T>(string key, T model, string UserLog)
        {

            var json = model.ToJson<T>();
            // Keeps only the first 50 characters to fit the varchar(50) audit columns; a
            // 60-character name is stored as its first 50.
            UserLog = UserLog.Length > 50 ? UserLog.Substring(0, 50) : UserLog;
            // typeof(T).ToString() stores the full type name, for example
            // MilaLia.Recaptcha.Configuration.RecaptchaConfiguration.
            SQL.X(BdItem.XMais, String.Format(insertQuery, DataStoreName, PkField, ModelField, TypeField, CreatedBy, CreatedOn, ModifiedBy, ModifiedOn, key.EscapeToSql(), json.EscapeToSql(), typeof(T).ToString(), UserLog.EscapeToSql()), SQL.EmptyParam);
        }

        private static void Update<T>(string key, T model, string UserLog)
        {
            var json = model.ToJson<T>();
            UserLog = UserLog.Length > 50 ? UserLog.Substring(0, 50) : UserLog;
            // Overwrites the model, the type name, ModifiedOn (set by getdate()) and ModifiedBy
            // for the row with this key.
            SQL.X(BdItem.XMais, String.Format(updateQuery, DataStoreName, ModelField, json.EscapeToSql(), TypeField, typeof(T).ToString(), ModifiedOn, ModifiedBy, UserLog.EscapeToSql(), PkField, key.EscapeToSql()), SQL.EmptyParam);
        }

        #endregion

        #region Delete methods

        public static void DeleteModelByKey(string key)
        {
            // A key with no row deletes nothing.
            SQL.X(BdItem.XMais, String.Format(deleteQuery, DataStoreName, PkField, key.EscapeToSql()), SQL.EmptyParam);
        }

        #endregion

    }
}
