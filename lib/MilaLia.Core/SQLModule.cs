using System.Data;
using System.Data.SqlClient;
using MilaLia.Core.Shared;
using Microsoft.VisualBasic.CompilerServices;

namespace MilaLia.Core
{
    /// <summary>
    /// The SQL members VB code calls unqualified under Imports MilaLia.Core (Q, Parameter,
    /// EmptyParam, CanConnectTo). X stays on SQL alone: as a module member it would capture the
    /// loop variables named x (For Each x In ...) of the files that import MilaLia.Core.
    /// </summary>
    [StandardModule]
    public static class SQLModule
    {
        public static SqlParameter[] EmptyParam
        {
            get { return SQL.EmptyParam; }
        }

        public static SqlParameter Parameter(string name, object value)
        {
            return SQL.Parameter(name, value);
        }

        public static bool CanConnectTo(BdItem bd)
        {
            return SQL.CanConnectTo(bd);
        }

        public static DataTable Q(BdItem bd, string sql)
        {
            return SQL.Q(bd, sql);
        }

        public static DataTable Q(BdItem bd, string sql, SqlParameter[] parameters)
        {
            return SQL.Q(bd, sql, parameters);
        }

        public static DataTable Q(BdItem bd, string sql, SqlParameter parameter, params SqlParameter[] parameters)
        {
            return SQL.Q(bd, sql, parameter, parameters);
        }
    }
}
