// SQL Server stand-in: a small TDS 7.4 server on 127.0.0.1 for the program's System.Data.SqlClient.
// It parses T-SQL with ScriptDom and runs it on SQLite, one database file per Initial Catalog
// (see Engine.cs). Settings: port and data folder as arguments or environment variables:
//   dotnet SqlServerStandIn.dll [port] [dataFolder] [schemaFolder]
//   SQLSTANDIN_PORT (default 14330), SQLSTANDIN_DATA (default ./sqldata),
//   SQLSTANDIN_SCHEMA (default: the nearest 003_jalviTo/db above the working or program folder).
// A catalog's file <data>/<catalog>.db is created on first use from <schema>/<Catalog>.sql (and
// <Catalog>.*.sql, <Catalog>_*.sql, <Catalog>/*.sql). SQLSTANDIN_TRACE=1 prints the SQLite text run.
using System.Net;
using System.Net.Sockets;
using Microsoft.Data.Sqlite;

namespace SqlServerStandIn;

public static class Program
{
    public static int Main(string[] args)
    {
        int port = int.Parse(Arg(args, 0, "SQLSTANDIN_PORT") ?? "14330");
        string data = Path.GetFullPath(Arg(args, 1, "SQLSTANDIN_DATA") ?? "sqldata");
        string schema = Arg(args, 2, "SQLSTANDIN_SCHEMA") ?? FindSchema();
        Directory.CreateDirectory(data);
        var server = new Server(data, schema);
        var listener = new TcpListener(IPAddress.Loopback, port);
        listener.Start();
        Console.WriteLine($"SQL Server stand-in listening on 127.0.0.1:{port}, data {data}, schema {schema ?? "(none)"}");
        while (true)
        {
            var client = listener.AcceptTcpClient();
            client.NoDelay = true;
            new Thread(() => new TdsConnection(server, client).Run()) { IsBackground = true }.Start();
        }
    }

    static string Arg(string[] args, int i, string env) =>
        args.Length > i && args[i].Length > 0 ? args[i] : Environment.GetEnvironmentVariable(env);

    static string FindSchema()
    {
        foreach (var start in new[] { Directory.GetCurrentDirectory(), AppContext.BaseDirectory })
            for (var d = new DirectoryInfo(start); d != null; d = d.Parent)
            {
                var p = Path.Combine(d.FullName, "003_jalviTo", "db");
                if (Directory.Exists(p)) return p;
            }
        return null;
    }
}

/// <summary>Holds the catalogs; one request runs at a time across all sessions.</summary>
public sealed class Server
{
    public readonly object Lock = new();
    public readonly string DataDir, SchemaDir;
    /// <summary>Counts schema changes, so other sessions drop what they cached.</summary>
    public int Version;
    readonly HashSet<string> ready = new(StringComparer.OrdinalIgnoreCase);
    public Server(string data, string schema) { DataDir = data; SchemaDir = schema; }

    /// <summary>The session whose request runs now (the functions registered on a connection call into it).</summary>
    public Session Current;
    /// <summary>Numbers savepoints and temporary tables.</summary>
    public static int Seq;
    readonly Dictionary<string, SqliteConnection> connections = new(StringComparer.OrdinalIgnoreCase);

    public SqliteConnection Connection(string catalog, string file)
    {
        if (connections.TryGetValue(catalog, out var c)) return c;
        c = new SqliteConnection(new SqliteConnectionStringBuilder { DataSource = file, Pooling = false }.ToString());
        c.Open();
        using (var cmd = c.CreateCommand())
        {
            cmd.CommandText = "PRAGMA journal_mode=WAL; CREATE TABLE IF NOT EXISTS __routines(name TEXT PRIMARY KEY COLLATE NOCASE, kind TEXT, body TEXT);" +
                              "CREATE TABLE IF NOT EXISTS __keys(name TEXT PRIMARY KEY COLLATE NOCASE, tbl TEXT, kind TEXT)";
            cmd.ExecuteNonQuery();
            Builtins.Register(c, () => Current);
            cmd.CommandText = "SELECT name FROM __routines WHERE kind = 'F'";
            using var rd = cmd.ExecuteReader();
            while (rd.Read()) RegisterFunction(c, this, rd.GetString(0));
        }
        connections[catalog] = c;
        return c;
    }

    public static void RegisterFunction(SqliteConnection c, Server s, string name) =>
        c.CreateFunction<object>(name, (object[] args) =>
        {
            try { return s.Current.CallFunction(name, args); }
            catch (SqlError e) { s.Current.Pending = e; throw; }
        }, false);

    /// <summary>The file of a catalog, created from its schema scripts on first use.</summary>
    public string CatalogFile(string catalog)
    {
        string file = Path.Combine(DataDir, catalog.ToLowerInvariant() + ".db");
        if (ready.Contains(catalog)) return file;
        if (!File.Exists(file))
        {
            var s = new Session(this, catalog, file);
            try
            {
                foreach (var script in SchemaScripts(catalog))
                    s.RunScript(File.ReadAllText(script), Path.GetFileName(script));
            }
            catch
            {
                s.Close();
                if (connections.Remove(catalog, out var c)) c.Dispose();
                foreach (var f in Directory.GetFiles(DataDir, catalog.ToLowerInvariant() + ".db*")) File.Delete(f);
                throw;
            }
            s.Close();
        }
        ready.Add(catalog);
        return file;
    }

    IEnumerable<string> SchemaScripts(string catalog)
    {
        if (SchemaDir == null || !Directory.Exists(SchemaDir)) return [];
        var files = Directory.GetFiles(SchemaDir, "*.sql").Where(f =>
        {
            var n = Path.GetFileNameWithoutExtension(f);
            return n.Equals(catalog, StringComparison.OrdinalIgnoreCase) ||
                   n.StartsWith(catalog + ".", StringComparison.OrdinalIgnoreCase) ||
                   n.StartsWith(catalog + "_", StringComparison.OrdinalIgnoreCase);
        }).ToList();
        var sub = Path.Combine(SchemaDir, catalog);
        if (Directory.Exists(sub)) files.AddRange(Directory.GetFiles(sub, "*.sql", SearchOption.AllDirectories));
        return files.OrderBy(f => f, StringComparer.Ordinal);
    }
}
