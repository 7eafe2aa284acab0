using System.Configuration;
using System.Data;
using System.Data.Odbc;

namespace UI
{
    /// <summary>
    /// The database of the screens: MariaDB through ODBC, its connection string the one named
    /// "Dictionary" in the host program's config.
    /// </summary>
    public static class DBUtils
    {
        /// <summary>A new open connection.</summary>
        public static IDbConnection OpenConnection
        {
            get
            {
                var connection = new OdbcConnection(ConfigurationManager.ConnectionStrings["Dictionary"].ConnectionString);
                connection.Open();
                return connection;
            }
        }

        public static IDbTransaction BeginTransaction(IDbConnection connection)
        {
            return connection.BeginTransaction();
        }
    }
}
