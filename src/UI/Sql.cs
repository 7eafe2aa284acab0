/*
 * Small helpers for the screens' MariaDB code: the column names of a query's result, one statement
 * run on a connection of its own, a value written as a SQL literal, and the SHA-256 of a text as
 * hex. ExecuteOnRow opens and disposes its connection itself, so its statement never joins a
 * transaction that the caller holds open on another connection.
 */
using System;
using System.Collections.Generic;
using System.Data;
using System.Globalization;
using System.Security.Cryptography;
using System.Text;

namespace UI
{
    public static class Sql
    {
        /// <summary>The fields of the result, in its order.</summary>
        public static List<string> FieldList(IDataReader reader, DataModel.TableFormat format)
        {
            var fields = new List<string>();
            for (int i = 0; i < reader.FieldCount; i++) fields.Add(reader.GetName(i));
            return fields;
        }

        /// <summary>Runs a statement on its own connection; false, with the error, when it fails.</summary>
        public static bool ExecuteOnRow(string query, ref string error)
        {
            // Any failure ends in the catch as false, including a missing "Dictionary" connection
            // string or a refused connection.
            try
            {
                using (var connection = DBUtils.OpenConnection)
                using (var command = connection.CreateCommand())
                {
                    command.CommandText = query;
                    // The count of affected rows is not read, so a statement that matches no row
                    // still gives true.
                    command.ExecuteNonQuery();
                    return true;
                }
            }
            catch (Exception ex)
            {
                // error is only written on failure; on success it keeps what the caller passed.
                error = ex.Message;
                return false;
            }
        }
    }

    public static class SqlMacros
    {
        /// <summary>A MariaDB literal for the value: NULL, a number, a date, or a quoted string.</summary>
        public static string SqlValue(object value, string name, DataModel.TableFormat format)
        {
            switch (value)
            {
                case null:
                case DBNull _:
                    return "NULL";
                case bool b:
                    return b ? "1" : "0";
                // DateTime must come before the IFormattable case, which would also match it.
                case DateTime d:
                    return "'" + d.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "'";
                case IFormattable number when !(value is string):
                    return number.ToString(null, CultureInfo.InvariantCulture);
                default:
                    // Backslashes are doubled because MariaDB reads them as escapes in quoted
                    // strings, and quotes are doubled: it's gives 'it''s'.
                    return "'" + Convert.ToString(value, CultureInfo.InvariantCulture).Replace("\\", "\\\\").Replace("'", "''") + "'";
            }
        }
    }

    public static class CommonUtils
    {
        /// <summary>The SHA-256 of the text's UTF-8 bytes, in lower-case hex.</summary>
        public static string Sha256Encode(string text)
        {
            using (var sha = SHA256.Create())
            {
                var hex = new StringBuilder();
                foreach (byte b in sha.ComputeHash(Encoding.UTF8.GetBytes(text))) hex.Append(b.ToString("x2"));
                return hex.ToString();
            }
        }
    }
}
