// Stand-in for SQL Server, which can't run on these machines (see README). It listens on 127.0.0.1,
// speaks enough TDS 7.4 for the program's own SqlClient code, and hands the SQL on to SQLite
// (Microsoft.Data.Sqlite) in a database file, created from the program's T-SQL schema when it is new.
using System.Net;
using System.Net.Sockets;
using Microsoft.Data.Sqlite;

namespace SqlServerStandIn;

static class Program
{
    static int Main(string[] args)
    {
        int port = 1433;
        string db = "transport.db", schema = null;
        for (int i = 0; i + 1 < args.Length; i += 2)
        {
            switch (args[i])
            {
                case "--port": port = int.Parse(args[i + 1]); break;
                case "--db": db = args[i + 1]; break;
                case "--schema": schema = args[i + 1]; break;
                default: Console.Error.WriteLine("usage: SqlServer [--port N] [--db FILE] [--schema FILE.sql]"); return 2;
            }
        }
        var database = new Database(db, schema);
        var listener = new TcpListener(IPAddress.Loopback, port);
        listener.Start();
        Console.WriteLine($"SQL Server stand-in on 127.0.0.1:{port}, database {Path.GetFullPath(db)}");
        while (true)
        {
            var client = listener.AcceptTcpClient();
            new Thread(() => new Session(client, database).Run()) { IsBackground = true }.Start();
        }
    }
}

/// <summary>The SQLite file behind the stand-in; a new file gets the tables of the schema script.</summary>
sealed class Database
{
    readonly string connectionString;
    /// <summary>Statements of all sessions run one at a time, so SQLite never answers "busy".</summary>
    public readonly object Gate = new();

    public Database(string path, string schemaPath)
    {
        bool fresh = !File.Exists(path);
        connectionString = new SqliteConnectionStringBuilder { DataSource = path }.ToString();
        if (!fresh || schemaPath == null) return;
        using var connection = Open();
        foreach (var statement in TSql.Split(File.ReadAllText(schemaPath)))
        {
            using var command = connection.CreateCommand();
            command.CommandText = TSql.Translate(statement);
            command.ExecuteNonQuery();
        }
    }

    public SqliteConnection Open()
    {
        var connection = new SqliteConnection(connectionString);
        connection.Open();
        connection.CreateFunction("NEWID", () => Guid.NewGuid().ToString("D").ToUpperInvariant());
        return connection;
    }
}
