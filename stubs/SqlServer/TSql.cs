// Part of the SQL Server stand-in: the few T-SQL idioms that the program and its schema use,
// turned into SQLite's. Everything else (bracketed names, @parameters) SQLite reads as it is.
using System.Text;
using System.Text.RegularExpressions;

namespace SqlServerStandIn;

static class TSql
{
    /// <summary>Splits a batch at the semicolons that stand outside quotes and brackets.</summary>
    public static List<string> Split(string batch)
    {
        var statements = new List<string>();
        var current = new StringBuilder();
        char close = '\0';
        foreach (char c in batch)
        {
            if (close != '\0') { if (c == close) close = '\0'; }
            else if (c == '\'') close = '\'';
            else if (c == '"') close = '"';
            else if (c == '[') close = ']';
            else if (c == ';') { Add(statements, current); continue; }
            current.Append(c);
        }
        Add(statements, current);
        return statements;
    }

    static void Add(List<string> statements, StringBuilder current)
    {
        if (current.ToString().Trim().Length > 0) statements.Add(current.ToString().Trim());
        current.Clear();
    }

    static readonly Regex Identity = new(@"\bbigint\s+IDENTITY\s*\(\s*1\s*,\s*1\s*\)(\s+NOT\s+NULL)?", RegexOptions.IgnoreCase);

    public static string Translate(string statement)
    {
        statement = Regex.Replace(statement, @"\bSCOPE_IDENTITY\s*\(\s*\)", "last_insert_rowid()", RegexOptions.IgnoreCase);
        if (Regex.IsMatch(statement, @"\bCREATE\s+TABLE\b", RegexOptions.IgnoreCase) && Identity.IsMatch(statement))
        {
            // SQLite numbers rows itself only through an INTEGER PRIMARY KEY; the table's own key stays unique.
            statement = Regex.Replace(statement, @"\bPRIMARY\s+KEY\b", "UNIQUE", RegexOptions.IgnoreCase);
            statement = Identity.Replace(statement, "INTEGER PRIMARY KEY AUTOINCREMENT");
        }
        return statement;
    }

    /// <summary>The statement kind that a DONE token names: SELECT, INSERT, DELETE, UPDATE, or none.</summary>
    public static ushort Kind(string statement)
    {
        var word = Regex.Match(statement, @"^\s*(\w+)").Groups[1].Value.ToUpperInvariant();
        return word switch { "SELECT" => 0xC1, "INSERT" => 0xC3, "DELETE" => 0xC4, "UPDATE" => 0xC5, _ => 0 };
    }
}
