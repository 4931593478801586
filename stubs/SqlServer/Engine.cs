// SQL Server stand-in: one client session on a catalog's SQLite file. Runs T-SQL statement by
// statement (batches, procedure, function and AFTER trigger bodies), sends result sets with SQL Server types,
// and keeps the client's transaction. All sessions of a catalog share one SQLite connection and
// run one request at a time; a session's transaction is a savepoint on it, so a second session
// writing while a transaction is open joins it instead of waiting for a lock.
using System.Globalization;
using System.Text;
using System.Text.RegularExpressions;
using Microsoft.Data.Sqlite;
using Microsoft.SqlServer.TransactSql.ScriptDom;

namespace SqlServerStandIn;

public sealed class Var { public TType Type; public object Value; }

public sealed class Frame
{
    public readonly Dictionary<string, Var> Vars = new();
    public readonly Dictionary<string, string> Tables = new();
    public readonly List<string> Temp = new();
    public object Return;
    public bool InProc;
}

enum Flow { Next, Return, Break, Continue }

public sealed class Session
{
    readonly Server server;
    SqliteConnection db;
    string catalog;
    TokenWriter w;
    int tranCount;
    long descriptor, rowCount, lastIdentity, lastError;
    readonly Dictionary<string, List<(string name, TType type)>> columns = new(StringComparer.OrdinalIgnoreCase);
    readonly Dictionary<string, TSqlFragment> routines = new(StringComparer.OrdinalIgnoreCase);

    public Session(Server server, string catalog) { this.server = server; Open(catalog, server.CatalogFile(catalog)); }

    /// <summary>Creates a new catalog file (the schema scripts are then run on it).</summary>
    public Session(Server server, string catalog, string file) { this.server = server; Open(catalog, file); }

    void Open(string cat, string file)
    {
        catalog = cat;
        db = server.Connection(cat, file);
    }

    /// <summary>The catalog's connection is shared by all sessions; only an open transaction is the session's own.</summary>
    public void Close()
    {
        if (tranCount > 0) EndTransaction(false);
    }

    public string Catalog => catalog;
    public long LastIdentity => lastIdentity;
    public long RowCount => rowCount;
    public int TranCount => tranCount;
    public long LastError => lastError;
    public byte[] Descriptor => BitConverter.GetBytes(descriptor);

    public void Reset(string loginCatalog)
    {
        Close();
        if (!catalog.Equals(loginCatalog, StringComparison.OrdinalIgnoreCase)) Open(loginCatalog, server.CatalogFile(loginCatalog));
    }

    // ---------------------------------------------------------------- transactions
    // A session's transaction is a savepoint on the shared connection, so that another session
    // writing meanwhile is not locked out.

    readonly string savepoint = "tran" + (++Server.Seq);

    public byte[] BeginClientTransaction()
    {
        BeginTransaction();
        descriptor++;
        return Descriptor;
    }

    public void EndClientTransaction(bool commit)
    {
        if (tranCount == 0) throw new SqlError(3902, "The COMMIT TRANSACTION request has no corresponding BEGIN TRANSACTION.");
        EndTransaction(commit);
    }

    void BeginTransaction()
    {
        if (tranCount == 0) Exec($"SAVEPOINT {savepoint}");
        tranCount++;
    }

    void EndTransaction(bool commit)
    {
        tranCount = 0;
        try
        {
            if (!commit) Exec($"ROLLBACK TO {savepoint}");
            Exec($"RELEASE {savepoint}");
        }
        catch (SqlError e) when (e.Message.Contains("no such savepoint")) { }
    }

    // ---------------------------------------------------------------- requests

    int seenVersion;

    void Sync()
    {
        if (seenVersion == server.Version) return;
        seenVersion = server.Version;
        columns.Clear(); routines.Clear(); triggers = null;
        foreach (var r in Query("SELECT name FROM __routines WHERE kind = 'F'")) RegisterFunction((string)r[0]);
    }

    void Changed() { columns.Clear(); triggers = null; seenVersion = ++server.Version; }

    public void Batch(string sql, TokenWriter writer)
    {
        server.Current = this;
        w = writer;
        Sync();
        try
        {
            var frame = new Frame();
            try { RunText(sql, frame); }
            finally { DropTemp(frame); }
            w.Done(0xFD, 0, 0, 0);
        }
        catch (SqlError e) { Fail(e, 0xFD); }
        catch (Exception e) when (e is not IOException) { Fail(new SqlError(50000, e.Message), 0xFD); }
    }

    void Fail(SqlError e, byte done)
    {
        lastError = e.Number;
        if (Trace) Console.WriteLine(e);
        w.Quiet = false;
        w.Error(e);
        if (e.Number is 2601 or 2627 or 515) w.Info("The statement has been terminated.");
        w.Done(done, 2, 0, 0);
    }

    public void Rpc(string name, List<RpcParam> args, TokenWriter writer)
    {
        server.Current = this;
        w = writer;
        Sync();
        try
        {
            int status = 0;
            var outputs = new List<(int ordinal, RpcParam p, object value)>();
            if (name.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase))
            {
                var frame = new Frame { InProc = true };
                var decl = args.Count > 1 ? args[1].Value as string : null;
                var types = ParseDeclarations(decl);
                for (int i = 2; i < args.Count; i++)
                {
                    var key = args[i].Name.ToLowerInvariant();
                    var t = types.TryGetValue(key, out var dt) ? dt : args[i].Type.ToTType();
                    frame.Vars[key] = new Var { Type = t, Value = Values.Coerce(args[i].Value, t) };
                }
                try { RunText((string)args[0].Value, frame); }
                finally { DropTemp(frame); }
                for (int i = 2; i < args.Count; i++)
                    if (args[i].Output) outputs.Add((i, args[i], frame.Vars[args[i].Name.ToLowerInvariant()].Value));
            }
            else
            {
                var list = args.Select(a => (name: a.Name.Length > 0 ? a.Name : null, value: Values.ToSqlite(a.Value), output: a.Output)).ToList();
                var (ret, outs) = CallProcedure(name, list);
                status = ret;
                for (int i = 0; i < args.Count; i++)
                    if (args[i].Output && outs.TryGetValue(i, out var v)) outputs.Add((i, args[i], v));
            }
            w.ReturnStatus(status);
            foreach (var (ordinal, p, value) in outputs) w.ReturnValue(ordinal, p.Name, p.Type.ToTType(), value);
            w.Done(0xFE, 0, 0, 0);
        }
        catch (SqlError e) { Fail(e, 0xFE); }
        catch (Exception e) when (e is not IOException) { Fail(new SqlError(50000, e.Message), 0xFE); }
    }

    static Dictionary<string, TType> ParseDeclarations(string decl)
    {
        var d = new Dictionary<string, TType>();
        if (string.IsNullOrEmpty(decl)) return d;
        foreach (Match m in Regex.Matches(decl, @"(@[\w@#$]+)\s+([\w]+(?:\s*\([^)]*\))?)"))
            d[m.Groups[1].Value.ToLowerInvariant()] = TType.FromDecl(m.Groups[2].Value);
        return d;
    }

    /// <summary>Runs a schema script when a catalog is created.</summary>
    public void RunScript(string sql, string name)
    {
        server.Current = this;
        w = new TokenWriter { Quiet = true };
        try { RunText(sql, new Frame()); }
        catch (Exception e) when (e is not IOException) { throw new SqlError((e as SqlError)?.Number ?? 50000, $"{name}: {e.Message}"); }
    }

    // ---------------------------------------------------------------- statements

    static TSqlScript Parse(string sql)
    {
        var parser = new TSql170Parser(true);
        var script = (TSqlScript)parser.Parse(new StringReader(sql), out var errors);
        if (errors.Count > 0)
        {
            var e = errors[0];
            throw new SqlError(102, $"Incorrect syntax near line {e.Line}: {e.Message}", 15);
        }
        return script;
    }

    void RunText(string sql, Frame frame)
    {
        foreach (var batch in Parse(sql).Batches)
            foreach (var st in batch.Statements)
                if (Run(st, frame) == Flow.Return) return;
    }

    Flow RunList(IEnumerable<TSqlStatement> list, Frame f)
    {
        foreach (var st in list)
        {
            var r = Run(st, f);
            if (r != Flow.Next) return r;
        }
        return Flow.Next;
    }

    Flow Run(TSqlStatement st, Frame f)
    {
        switch (st)
        {
            case SelectStatement s: Select(s, f); break;
            case InsertStatement or UpdateStatement or DeleteStatement: Dml((DataModificationStatement)st, f); break;
            case DeclareVariableStatement d:
                foreach (var e in d.Declarations)
                {
                    var t = TType.FromDecl(Raw(e.DataType));
                    f.Vars[e.VariableName.Value.ToLowerInvariant()] = new Var { Type = t, Value = e.Value == null ? null : Values.Coerce(Eval(e.Value, f), t) };
                }
                break;
            case DeclareTableVariableStatement dt:
                {
                    var name = "tv" + (++Server.Seq) + "_" + dt.Body.VariableName.Value.TrimStart('@');
                    f.Tables[dt.Body.VariableName.Value.ToLowerInvariant()] = name;
                    CreateTable(name, dt.Body.Definition, f, temp: true);
                    f.Temp.Add(name);
                    break;
                }
            case SetVariableStatement sv:
                {
                    var key = sv.Variable.Name.ToLowerInvariant();
                    if (!f.Vars.TryGetValue(key, out var v)) throw new SqlError(137, $"Must declare the scalar variable \"{sv.Variable.Name}\".", 15);
                    var val = Eval(sv.Expression, f);
                    if (sv.AssignmentKind == AssignmentKind.AddEquals) val = Builtins.Add(v.Value, val);
                    v.Value = Values.Coerce(val, v.Type);
                    break;
                }
            case IfStatement i:
                if (Predicate(i.Predicate, f)) return Run(i.ThenStatement, f);
                if (i.ElseStatement != null) return Run(i.ElseStatement, f);
                break;
            case WhileStatement wh:
                while (Predicate(wh.Predicate, f))
                {
                    var r = Run(wh.Statement, f);
                    if (r == Flow.Break) break;
                    if (r == Flow.Return) return r;
                }
                break;
            case BeginEndBlockStatement b: return RunList(b.StatementList.Statements, f);
            case ReturnStatement r: f.Return = r.Expression == null ? null : Eval(r.Expression, f); return Flow.Return;
            case DeclareCursorStatement dc: cursors[dc.Name.Value] = new Cursor { Select = dc.CursorDefinition.Select }; break;
            case OpenCursorStatement oc: { var c = CursorOf(oc); c.Rows = Query(Tx.Sql(c.Select, this, f), f); c.Pos = 0; break; }
            case FetchCursorStatement fc:
                {
                    var c = CursorOf(fc);
                    if (c.Rows == null || c.Pos >= c.Rows.Count) { FetchStatus = -1; break; }
                    var row = c.Rows[c.Pos++];
                    for (int i = 0; i < fc.IntoVariables.Count && i < row.Length; i++)
                        if (f.Vars.TryGetValue(fc.IntoVariables[i].Name.ToLowerInvariant(), out var v)) v.Value = Values.Coerce(row[i], v.Type);
                    FetchStatus = 0;
                    break;
                }
            case CloseCursorStatement cc: CursorOf(cc).Rows = null; break;
            case DeallocateCursorStatement dc: cursors.Remove(dc.Cursor.Name.Value); break;
            case BreakStatement: return Flow.Break;
            case ContinueStatement: return Flow.Continue;
            case ExecuteStatement e: Execute(e, f); break;
            case TryCatchStatement tc:
                try { return RunList(tc.TryStatements.Statements, f); }
                catch (SqlError e) { lastError = e.Number; LastErrorMessage = e.Message; return RunList(tc.CatchStatements.Statements, f); }
            case RaiseErrorStatement re:
                {
                    var msg = Convert.ToString(Eval(re.FirstParameter, f), CultureInfo.InvariantCulture);
                    var sev = Convert.ToInt32(Eval(re.SecondParameter, f) ?? 16L);
                    if (sev < 11) { w.Info(msg); break; }
                    throw new SqlError(50000, msg, (byte)Math.Min(sev, 16));
                }
            case ThrowStatement th:
                if (th.Message == null) throw new SqlError((int)lastError, "Rethrown error");
                throw new SqlError(Convert.ToInt32(Eval(th.ErrorNumber, f)), Convert.ToString(Eval(th.Message, f), CultureInfo.InvariantCulture));
            case PrintStatement p: w.Info(Convert.ToString(Eval(p.Expression, f), CultureInfo.InvariantCulture) ?? ""); break;
            case BeginTransactionStatement: BeginTransaction(); break;
            case CommitTransactionStatement:
                if (tranCount == 0) throw new SqlError(3902, "The COMMIT TRANSACTION request has no corresponding BEGIN TRANSACTION.");
                if (tranCount == 1) EndTransaction(true); else tranCount--;
                break;
            case RollbackTransactionStatement:
                if (tranCount == 0) throw new SqlError(3903, "The ROLLBACK TRANSACTION request has no corresponding BEGIN TRANSACTION.");
                EndTransaction(false);
                break;
            case CreateTableStatement ct:
                {
                    var name = ct.SchemaObjectName.BaseIdentifier.Value;
                    CreateTable(name, ct.Definition, f, name.StartsWith('#'));
                    if (name.StartsWith('#') && f.InProc) f.Temp.Add(name);
                    break;
                }
            case AlterTableAddTableElementStatement at:
                {
                    var table = at.SchemaObjectName.BaseIdentifier.Value;
                    foreach (var c in at.Definition.ColumnDefinitions) Exec($"ALTER TABLE {Q(table)} ADD COLUMN {ColumnSql(c, f, out _)}");
                    foreach (var c in at.Definition.TableConstraints) Constraint(table, c);
                    Changed();
                    break;
                }
            case CreateIndexStatement ci:
                Exec($"CREATE {(ci.Unique ? "UNIQUE " : "")}INDEX IF NOT EXISTS {Q(ci.Name.Value)} ON {Q(ci.OnName.BaseIdentifier.Value)} ({string.Join(", ", ci.Columns.Select(c => Q(c.Column.MultiPartIdentifier.Identifiers[^1].Value)))})");
                break;
            case ViewStatementBody v:
                Exec($"DROP VIEW IF EXISTS {Q(v.SchemaObjectName.BaseIdentifier.Value)}");
                Exec($"CREATE VIEW {Q(v.SchemaObjectName.BaseIdentifier.Value)}{(v.Columns.Count > 0 ? "(" + string.Join(",", v.Columns.Select(c => Q(c.Value))) + ")" : "")} AS {Tx.Sql(v.SelectStatement, this, f)}");
                Changed();
                break;
            case ProcedureStatementBody p: SaveRoutine(p.ProcedureReference.Name.BaseIdentifier.Value, "P", p); break;
            case TriggerStatementBody t when t.TriggerType != TriggerType.InsteadOf: SaveRoutine(t.Name.BaseIdentifier.Value, "R", t); break;
            case FunctionStatementBody fn:
                SaveRoutine(fn.Name.BaseIdentifier.Value, fn.ReturnType is ScalarFunctionReturnType ? "F" : "T", fn);
                if (fn.ReturnType is ScalarFunctionReturnType) RegisterFunction(fn.Name.BaseIdentifier.Value);
                break;
            case DropObjectsStatement d:
                foreach (var o in d.Objects)
                {
                    var n = o.BaseIdentifier.Value;
                    if (d is DropProcedureStatement or DropFunctionStatement or DropTriggerStatement) { Exec("DELETE FROM __routines WHERE name = @n", ("@n", n)); routines.Remove(n); }
                    else if (d is DropViewStatement) Exec($"DROP VIEW IF EXISTS {Q(n)}");
                    else if (d is DropTableStatement) Exec($"DROP TABLE {(d.IsIfExists ? "IF EXISTS " : "")}{Q(n)}");
                }
                Changed();
                break;
            case TruncateTableStatement tt: Exec($"DELETE FROM {Q(tt.TableName.BaseIdentifier.Value)}"); break;
            case BackupDatabaseStatement bk:
                {
                    var path = Convert.ToString(Eval(bk.Devices[0].PhysicalDevice, f), CultureInfo.InvariantCulture);
                    path = path.Replace('\\', Path.DirectorySeparatorChar);
                    if (File.Exists(path)) File.Delete(path);
                    var dir = Path.GetDirectoryName(Path.GetFullPath(path));
                    if (!string.IsNullOrEmpty(dir)) Directory.CreateDirectory(dir);
                    Exec("VACUUM INTO @p", ("@p", path));
                    w.Info($"BACKUP DATABASE successfully processed to '{path}'.");
                    break;
                }
            case UseStatement u:
                if (!u.DatabaseName.Value.Equals(catalog, StringComparison.OrdinalIgnoreCase))
                {
                    var old = catalog;
                    Close(); Open(u.DatabaseName.Value, server.CatalogFile(u.DatabaseName.Value));
                    w.EnvChange(1, catalog, old);
                }
                break;
            case DbccStatement or PredicateSetStatement or SetTransactionIsolationLevelStatement or SetIdentityInsertStatement
                or SetRowCountStatement or SetOnOffStatement or GoToStatement or LabelStatement or SetCommandStatement:
                break;
            case DropIndexStatement di:
                foreach (var c in di.DropIndexClauses.OfType<DropIndexClause>()) Exec($"DROP INDEX IF EXISTS {Q(c.Index.Value)}");
                break;
            case AlterTableStatement or CreateDatabaseStatement or SecurityStatement or CreateSchemaStatement: break;
            default: throw new SqlError(40000, $"The stand-in does not run {st.GetType().Name}.");
        }
        return Flow.Next;
    }

    sealed class Cursor { public SelectStatement Select; public List<object[]> Rows; public int Pos; }
    readonly Dictionary<string, Cursor> cursors = new(StringComparer.OrdinalIgnoreCase);
    public long FetchStatus = -1;

    Cursor CursorOf(CursorStatement c) =>
        cursors.TryGetValue(c.Cursor.Name.Value, out var x) ? x : throw new SqlError(16916, $"A cursor with the name '{c.Cursor.Name.Value}' does not exist.");

    static string Q(string name) => "\"" + name.Replace("\"", "\"\"") + "\"";
    static string Raw(TSqlFragment f) { var sb = new StringBuilder(); for (int i = f.FirstTokenIndex; i <= f.LastTokenIndex; i++) sb.Append(f.ScriptTokenStream[i].Text); return sb.ToString(); }

    // ---------------------------------------------------------------- DDL

    void CreateTable(string name, TableDefinition def, Frame f, bool temp)
    {
        var parts = new List<string>();
        string identity = null;
        foreach (var c in def.ColumnDefinitions)
        {
            parts.Add(ColumnSql(c, f, out bool isIdentity, def));
            if (isIdentity) identity = c.ColumnIdentifier.Value;
        }
        var later = new List<ConstraintDefinition>();
        string rowidKey = null;
        foreach (var c in def.ColumnDefinitions)
            foreach (var k in c.Constraints.OfType<UniqueConstraintDefinition>())
                if (!(k.IsPrimaryKey && c.ColumnIdentifier.Value == identity)) later.Add(k);
                else rowidKey = k.ConstraintIdentifier?.Value;
        foreach (var k in def.TableConstraints.OfType<UniqueConstraintDefinition>())
            if (!(k.IsPrimaryKey && k.Columns.Count == 1 && k.Columns[0].Column.MultiPartIdentifier.Identifiers[^1].Value == identity)) later.Add(k);
            else rowidKey = k.ConstraintIdentifier?.Value;
        Exec($"CREATE {(temp ? "TEMP " : "")}TABLE {Q(name)} ({string.Join(", ", parts)})");
        if (identity != null && !temp)
        {
            Exec("INSERT OR REPLACE INTO __keys VALUES (@n, @t, 'PRIMARY KEY')", ("@n", rowidKey ?? "PK_" + name), ("@t", name));
            var seed = def.ColumnDefinitions.First(c => c.IdentityOptions != null).IdentityOptions.IdentitySeed;
            if (seed is IntegerLiteral il && long.Parse(il.Value) > 1)
                Exec("INSERT INTO sqlite_sequence (name, seq) VALUES (@n, @s)", ("@n", name), ("@s", long.Parse(il.Value) - 1));
        }
        if (!temp) Changed();
        int n = 0;
        foreach (var k in later)
        {
            var u = (UniqueConstraintDefinition)k;
            var cols = u.Columns.Count > 0 ? u.Columns.Select(c => c.Column.MultiPartIdentifier.Identifiers[^1].Value)
                : def.ColumnDefinitions.Where(c => c.Constraints.Contains(k)).Select(c => c.ColumnIdentifier.Value);
            var iname = u.ConstraintIdentifier?.Value ?? (u.IsPrimaryKey ? "PK_" + name : $"UQ_{name}_{++n}");
            Exec($"CREATE UNIQUE INDEX {(temp ? "temp." : "")}{Q(iname)} ON {Q(name)} ({string.Join(", ", cols.Select(Q))})");
            Exec("INSERT OR REPLACE INTO __keys VALUES (@n, @t, @k)", ("@n", iname), ("@t", name), ("@k", u.IsPrimaryKey ? "PRIMARY KEY" : "UNIQUE KEY"));
        }
        columns.Remove(name);
    }

    void Constraint(string table, ConstraintDefinition c)
    {
        if (c is DefaultConstraintDefinition d && d.Column != null) AddDefault(table, d.Column.Value, Tx.Sql(d.Expression, this, new Frame()));
        if (c is UniqueConstraintDefinition u)
        {
            var iname = u.ConstraintIdentifier?.Value ?? "UQ_" + table + "_" + (++Server.Seq);
            Exec($"CREATE UNIQUE INDEX {Q(iname)} ON {Q(table)} ({string.Join(", ", u.Columns.Select(x => Q(x.Column.MultiPartIdentifier.Identifiers[^1].Value)))})");
            Exec("INSERT OR REPLACE INTO __keys VALUES (@n, @t, @k)", ("@n", iname), ("@t", table), ("@k", u.IsPrimaryKey ? "PRIMARY KEY" : "UNIQUE KEY"));
        }
    }

    /// <summary>ALTER TABLE ... ADD DEFAULT ... FOR col: SQLite keeps defaults only in the table's
    /// CREATE text, so the default is written into it.</summary>
    void AddDefault(string table, string column, string expr)
    {
        var sql = (string)Query("SELECT sql FROM sqlite_master WHERE type = 'table' AND name = @t COLLATE NOCASE", ("@t", table)).FirstOrDefault()?[0];
        if (sql == null) throw new SqlError(4902, $"Cannot find the object \"{table}\" because it does not exist or you do not have permissions.");
        int start = sql.IndexOf(Q(column) + " ", StringComparison.OrdinalIgnoreCase);
        if (start < 0) return;
        int depth = 0, i = start;
        for (; i < sql.Length; i++)
        {
            if (sql[i] == '(') depth++;
            else if (sql[i] == ')') { if (depth == 0) break; depth--; }
            else if (sql[i] == ',' && depth == 0) break;
        }
        var def = sql[start..i];
        def = Regex.Replace(def, @" DEFAULT \(.*$", "");
        sql = sql[..start] + def + " DEFAULT (" + expr + ")" + sql[i..];
        long version = (long)Query("PRAGMA schema_version")[0][0];
        Exec("PRAGMA writable_schema = ON");
        Exec("UPDATE sqlite_master SET sql = @s WHERE type = 'table' AND name = @t COLLATE NOCASE", ("@s", sql), ("@t", table));
        Exec($"PRAGMA schema_version = {version + 1}");
        Exec("PRAGMA writable_schema = OFF");
    }

    string ColumnSql(ColumnDefinition c, Frame f, out bool identity, TableDefinition table = null)
    {
        identity = c.IdentityOptions != null;
        var name = Q(c.ColumnIdentifier.Value);
        if (c.ComputedColumnExpression != null)
        {
            var typer = new Typer(this, f)
            {
                Columns = n => table?.ColumnDefinitions.FirstOrDefault(d => d.ColumnIdentifier.Value.Equals(n, StringComparison.OrdinalIgnoreCase) && d.DataType != null) is { } d ? TType.FromDecl(Raw(d.DataType)) : null
            };
            var t = typer.Infer(c.ComputedColumnExpression, null);
            var decl = t == null ? "" : TType.SqliteDecl(t.Name) + (t.IsText ? " COLLATE SQLSRV" : t.Kind == TK.DateTime ? " COLLATE SQLDATE" : "");
            return $"{name} {decl} GENERATED ALWAYS AS ({Tx.Sql(c.ComputedColumnExpression, this, f)}) VIRTUAL";
        }
        if (identity) return name + " INTEGER PRIMARY KEY AUTOINCREMENT";
        var type = TType.SqliteDecl(Raw(c.DataType));
        var sb = new StringBuilder(name + " " + type);
        var kind = TType.FromDecl(type).Kind;
        if (kind == TK.NVarChar) sb.Append(" COLLATE SQLSRV");
        else if (kind == TK.DateTime) sb.Append(" COLLATE SQLDATE");
        if (c.Constraints.OfType<NullableConstraintDefinition>().Any(n => !n.Nullable)) sb.Append(" NOT NULL");
        if (c.DefaultConstraint != null) sb.Append(" DEFAULT (" + Tx.Sql(c.DefaultConstraint.Expression, this, f) + ")");
        return sb.ToString();
    }

    void SaveRoutine(string name, string kind, TSqlFragment body)
    {
        Exec("INSERT OR REPLACE INTO __routines VALUES (@n, @k, @b)", ("@n", name), ("@k", kind), ("@b", Raw(body)));
        routines.Remove(name);
        Changed();
    }

    TSqlFragment Routine(string name)
    {
        if (routines.TryGetValue(name, out var r)) return r;
        var body = Query("SELECT body FROM __routines WHERE name = @n", ("@n", name)).Select(x => (string)x[0]).FirstOrDefault();
        if (body == null) return null;
        var st = Parse(body).Batches[0].Statements[0];
        routines[name] = st;
        return st;
    }

    void RegisterFunction(string name) => Server.RegisterFunction(db, server, name);

    public TType FunctionReturnType(string name) =>
        Routine(name) is FunctionStatementBody { ReturnType: ScalarFunctionReturnType s } ? TType.FromDecl(Raw(s.DataType)) : null;

    public TType ColumnType(string table, string column) =>
        TableColumns(table).FirstOrDefault(c => c.name.Equals(column, StringComparison.OrdinalIgnoreCase)).type;

    public List<(string name, TType type)> TableColumns(string table)
    {
        if (!columns.TryGetValue(table, out var list))
        {
            list = Query($"SELECT name, type FROM pragma_table_xinfo({Values.Literal(table)})")
                .Select(r => ((string)r[0], TType.FromDecl(r[1] as string))).ToList();
            columns[table] = list;
        }
        return list;
    }

    /// <summary>The columns an INSERT with no column list fills: all but the IDENTITY (which
    /// CreateTable writes as SQLite's INTEGER PRIMARY KEY) and computed ones; null with no IDENTITY.</summary>
    public List<string> InsertColumns(string table)
    {
        var cols = Query($"SELECT name, pk = 1 AND type = 'INTEGER' FROM pragma_table_info({Values.Literal(table)})");
        return cols.Any(c => (long)c[1] == 1) ? cols.Where(c => (long)c[1] == 0).Select(c => (string)c[0]).ToList() : null;
    }

    public string TableVariable(Frame f, string name) =>
        f.Tables.TryGetValue(name.ToLowerInvariant(), out var t) ? t : throw new SqlError(1087, $"Must declare the table variable \"{name}\".", 15);

    // ---------------------------------------------------------------- procedures and functions

    (int status, Dictionary<int, object> outputs) CallProcedure(string name, List<(string name, object value, bool output)> args)
    {
        var bare = name.Split('.')[^1].Trim('[', ']');
        if (Routine(bare) is not ProcedureStatementBody p)
        {
            if (bare.StartsWith("sp_", StringComparison.OrdinalIgnoreCase)) return (0, new());
            throw new SqlError(2812, $"Could not find stored procedure '{name}'.");
        }
        var f = new Frame { InProc = true };
        var bound = new Dictionary<int, string>();
        for (int i = 0; i < p.Parameters.Count; i++)
        {
            var prm = p.Parameters[i];
            var key = prm.VariableName.Value.ToLowerInvariant();
            var t = TType.FromDecl(Raw(prm.DataType));
            int ai = args.FindIndex(a => a.name != null && a.name.Equals(key, StringComparison.OrdinalIgnoreCase));
            if (ai < 0 && i < args.Count && args[i].name == null) ai = i;
            object v;
            if (ai >= 0) { v = args[ai].value; bound[ai] = key; }
            else if (prm.Value != null) v = Eval(prm.Value, f);
            else throw new SqlError(201, $"Procedure or function '{bare}' expects parameter '{prm.VariableName.Value}', which was not supplied.");
            f.Vars[key] = new Var { Type = t, Value = Values.Coerce(v, t) };
        }
        try { RunList(p.StatementList?.Statements ?? [], f); }
        finally { DropTemp(f); }
        var outs = new Dictionary<int, object>();
        foreach (var (ai, key) in bound) if (args[ai].output) outs[ai] = f.Vars[key].Value;
        int status = f.Return == null ? 0 : Convert.ToInt32(Values.Coerce(f.Return, TType.Int));
        return (status, outs);
    }

    void DropTemp(Frame f)
    {
        foreach (var t in f.Temp) { try { Exec($"DROP TABLE IF EXISTS temp.{Q(t)}"); } catch (SqlError) { } }
        f.Temp.Clear();
    }

    public object CallFunction(string name, object[] args)
    {
        var fn = (FunctionStatementBody)Routine(name);
        var f = BindFunction(fn, args);
        bool quiet = w.Quiet;
        w.Quiet = true;
        try { RunList(fn.StatementList?.Statements ?? [], f); }
        finally { w.Quiet = quiet; DropTemp(f); }
        return Values.Coerce(f.Return, TType.FromDecl(Raw(((ScalarFunctionReturnType)fn.ReturnType).DataType)));
    }

    Frame BindFunction(FunctionStatementBody fn, object[] args)
    {
        var f = new Frame { InProc = true };
        for (int i = 0; i < fn.Parameters.Count; i++)
        {
            var prm = fn.Parameters[i];
            var t = TType.FromDecl(Raw(prm.DataType));
            object v = i < args.Length ? args[i] : prm.Value != null ? Eval(prm.Value, f) : null;
            f.Vars[prm.VariableName.Value.ToLowerInvariant()] = new Var { Type = t, Value = Values.Coerce(v is DBNull ? null : v, t) };
        }
        return f;
    }

    /// <summary>A table-valued function in FROM: inline ones become a subquery with the arguments
    /// written in; multi-statement ones fill a temporary table.</summary>
    public string TableFunction(SchemaObjectFunctionTableReference r, Frame caller)
    {
        var name = r.SchemaObject.BaseIdentifier.Value;
        if (Routine(name) is not FunctionStatementBody fn) throw new SqlError(208, $"Invalid object name '{name}'.");
        var args = r.Parameters.Select(p => Eval(p, caller)).ToArray();
        var f = BindFunction(fn, args);
        if (fn.ReturnType is SelectFunctionReturnType s)
        {
            var sql = Tx.Sql(s.SelectStatement, this, f);
            foreach (var (k, v) in f.Vars.OrderByDescending(kv => kv.Key.Length))
                sql = Regex.Replace(sql, Regex.Escape(k) + @"(?![\w@#$])", Values.Literal(v.Value).Replace("$", "$$"));
            return "(" + sql + ")";
        }
        var body = ((TableValuedFunctionReturnType)fn.ReturnType).DeclareTableVariableBody;
        var table = "tv" + (++Server.Seq) + "_" + name;
        f.Tables[body.VariableName.Value.ToLowerInvariant()] = table;
        CreateTable(table, body.Definition, f, temp: true);
        bool quiet = w.Quiet;
        w.Quiet = true;
        try { RunList(fn.StatementList.Statements, f); }
        finally { w.Quiet = quiet; }
        return Q(table);
    }

    void Execute(ExecuteStatement e, Frame f)
    {
        var spec = e.ExecuteSpecification;
        if (spec.ExecutableEntity is ExecutableStringList sl)
        {
            RunText(string.Concat(sl.Strings.Select(s => Convert.ToString(Eval(s, f), CultureInfo.InvariantCulture))), new Frame());
            return;
        }
        var pr = (ExecutableProcedureReference)spec.ExecutableEntity;
        var name = pr.ProcedureReference.ProcedureReference.Name.BaseIdentifier.Value;
        if (name.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase))
        {
            var inner = new Frame { InProc = true };
            var types = ParseDeclarations(pr.Parameters.Count > 1 ? Convert.ToString(Eval(pr.Parameters[1].ParameterValue, f)) : null);
            foreach (var p in pr.Parameters.Skip(2))
            {
                var key = p.Variable.Name.ToLowerInvariant();
                var t = types.GetValueOrDefault(key);
                inner.Vars[key] = new Var { Type = t, Value = Values.Coerce(Eval(p.ParameterValue, f), t) };
            }
            RunText(Convert.ToString(Eval(pr.Parameters[0].ParameterValue, f)), inner);
            return;
        }
        var args = pr.Parameters.Select(p => (name: p.Variable?.Name.ToLowerInvariant(), value: Eval(p.ParameterValue, f), output: p.IsOutput)).ToList();
        var (status, outs) = CallProcedure(name, args);
        foreach (var (i, v) in outs)
            if (pr.Parameters[i].ParameterValue is VariableReference vr && f.Vars.TryGetValue(vr.Name.ToLowerInvariant(), out var var))
                var.Value = Values.Coerce(v, var.Type);
        if (spec.Variable != null && f.Vars.TryGetValue(spec.Variable.Name.ToLowerInvariant(), out var rv)) rv.Value = (long)status;
    }

    // ---------------------------------------------------------------- queries

    object Eval(ScalarExpression e, Frame f)
    {
        if (e is IntegerLiteral il) return long.Parse(il.Value, CultureInfo.InvariantCulture);
        if (e is StringLiteral sl) return sl.Value;
        if (e is VariableReference vr)
            return f.Vars.TryGetValue(vr.Name.ToLowerInvariant(), out var v) ? v.Value : throw new SqlError(137, $"Must declare the scalar variable \"{vr.Name}\".", 15);
        var rows = Query("SELECT " + Tx.Sql(e, this, f), f);
        return rows.Count > 0 ? rows[0][0] : null;
    }

    bool Predicate(BooleanExpression e, Frame f)
    {
        var sql = Tx.Sql(e, this, f);
        // ScriptDom starts an EXISTS predicate at its subquery.
        if (e is ExistsPredicate && !sql.TrimStart().StartsWith("exists", StringComparison.OrdinalIgnoreCase)) sql = "EXISTS " + sql;
        var rows = Query("SELECT CASE WHEN " + sql + " THEN 1 ELSE 0 END", f);
        return rows.Count > 0 && Convert.ToInt64(rows[0][0]) == 1;
    }

    void Select(SelectStatement s, Frame f)
    {
        var qs = s.QueryExpression as QuerySpecification;
        var tx = new Tx(s, this, f);
        if (s.QueryExpression is BinaryQueryExpression bq) ConvertBranches(bq, tx, f);
        s.Accept(tx);
        var sql = tx.Render(s);
        if (s.Into != null)
        {
            var into = s.Into.BaseIdentifier.Value;
            Exec($"CREATE {(into.StartsWith('#') ? "TEMP " : "")}TABLE {Q(into)} AS {tx.Render(s.QueryExpression)}", f);
            rowCount = (long)Query($"SELECT count(*) FROM {Q(into)}")[0][0];
            w.Done(f.InProc ? (byte)0xFF : (byte)0xFD, 0x11, 0xC1, rowCount);
            return;
        }
        if (qs != null && qs.SelectElements.Any(e => e is SelectSetVariable))
        {
            var rows = Query(sql, f);
            rowCount = rows.Count;
            if (rows.Count == 0) return;
            var last = rows[^1];
            for (int i = 0; i < qs.SelectElements.Count; i++)
                if (qs.SelectElements[i] is SelectSetVariable sv)
                {
                    var key = sv.Variable.Name.ToLowerInvariant();
                    if (!f.Vars.TryGetValue(key, out var v)) throw new SqlError(137, $"Must declare the scalar variable \"{sv.Variable.Name}\".", 15);
                    v.Value = Values.Coerce(sv.AssignmentKind == AssignmentKind.AddEquals ? Builtins.Add(v.Value, last[i]) : last[i], v.Type);
                }
            return;
        }
        using var cmd = Command(sql, f);
        var result = new List<object[]>();
        string[] names; TType[] types;
        try
        {
            using var rd = cmd.ExecuteReader();
            names = Typer.Names(s.QueryExpression) ?? Enumerable.Range(0, rd.FieldCount).Select(rd.GetName).ToArray();
            types = new Typer(this, f).Types(s.QueryExpression) ?? new TType[rd.FieldCount];
            var decl = new string[rd.FieldCount];
            while (rd.Read())
            {
                var row = new object[rd.FieldCount];
                for (int i = 0; i < row.Length; i++) { row[i] = rd.IsDBNull(i) ? null : rd.GetValue(i); }
                if (result.Count == 0) for (int i = 0; i < row.Length; i++) decl[i] = SafeDecl(rd, i);
                result.Add(row);
            }
            if (names.Length != rd.FieldCount) names = Enumerable.Range(0, rd.FieldCount).Select(rd.GetName).ToArray();
            if (types.Length != rd.FieldCount) types = new TType[rd.FieldCount];
            for (int i = 0; i < types.Length; i++)
                types[i] ??= (decl[i] is { } d && d is not ("INTEGER" or "REAL" or "TEXT" or "BLOB") ? DeclWithScale(TType.FromDecl(d), result, i) : null)
                             ?? result.Select(r => r[i]).Where(x => x != null && !(x is string str && str.Length == 0 && result.Any(r2 => r2[i] is long or double)))
                                      .Select(Values.TypeOfValue).Aggregate((TType)null, TType.Combine)
                             ?? TType.Int;
        }
        catch (SqliteException e) { throw Translate(e); }
        catch (InvalidOperationException e) { throw Missing(e); }
        rowCount = result.Count;
        w.Result(names, types, result);
        w.Done(f.InProc ? (byte)0xFF : (byte)0xFD, 0x11, 0xC1, result.Count);
    }

    /// <summary>A UNION column takes the type of highest precedence: text in a numeric column
    /// (the '' of a placeholder row) is converted, as SQL Server does.</summary>
    void ConvertBranches(BinaryQueryExpression q, Tx tx, Frame f)
    {
        var typer = new Typer(this, f);
        var all = typer.Types(q);
        if (all == null) return;
        foreach (var spec in Specs(q))
        {
            var own = typer.Types(spec);
            if (own == null || own.Length != all.Length) continue;
            for (int i = 0; i < all.Length; i++)
                if (own[i]?.IsText == true && all[i].Kind >= TK.Bit)
                    tx.Wrap(((SelectScalarExpression)spec.SelectElements[i]).Expression, all[i].Name);
        }
    }

    static IEnumerable<QuerySpecification> Specs(QueryExpression q) => q switch
    {
        QuerySpecification s => [s],
        BinaryQueryExpression b => Specs(b.FirstQueryExpression).Concat(Specs(b.SecondQueryExpression)),
        QueryParenthesisExpression p => Specs(p.QueryExpression),
        _ => []
    };

    static TType DeclWithScale(TType t, List<object[]> rows, int i) =>
        t.Kind != TK.Decimal ? t : new TType(TK.Decimal, 38, rows.Select(r => r[i] is double x ? Math.Min(6, (x.ToString("R", CultureInfo.InvariantCulture).Split('.') is { Length: 2 } p ? p[1].Length : 0)) : 0).DefaultIfEmpty(0).Max());

    static string SafeDecl(SqliteDataReader rd, int i) { try { return rd.GetDataTypeName(i); } catch { return null; } }

    void Dml(DataModificationStatement st, Frame f)
    {
        var spec = st switch { InsertStatement i => (DataModificationSpecification)i.InsertSpecification, UpdateStatement u => u.UpdateSpecification, DeleteStatement d => d.DeleteSpecification, _ => null };
        string sql;
        if (spec is UpdateDeleteSpecificationBase ud && ud.FromClause != null && ud.Target is NamedTableReference)
            sql = Tx.UpdateDeleteWithFrom(ud, this, f);
        else if (spec is InsertSpecification { InsertSource: ExecuteInsertSource } ins)
            throw new SqlError(40000, "INSERT ... EXEC is not run by the stand-in.");
        else sql = Tx.Sql(st, this, f);
        var table = (spec.Target as NamedTableReference)?.SchemaObject.BaseIdentifier.Value;
        if (spec is UpdateDeleteSpecificationBase { FromClause: { } from })
            table = Tx.NamedTables(from.TableReferences).FirstOrDefault(r => r.Alias?.Value.Equals(table, StringComparison.OrdinalIgnoreCase) == true)?.SchemaObject.BaseIdentifier.Value ?? table;
        int n = WithTriggers(table, st switch { InsertStatement => TriggerActionType.Insert, UpdateStatement => TriggerActionType.Update, _ => TriggerActionType.Delete }, () =>
        {
            int k = Exec(sql, f);
            if (st is InsertStatement && k > 0) lastIdentity = (long)Query("SELECT last_insert_rowid()")[0][0];
            return k;
        });
        rowCount = n;
        ushort cmd = st switch { InsertStatement => 0xC3, UpdateStatement => 0xC5, _ => 0xC4 };
        w.Done(f.InProc ? (byte)0xFF : (byte)0xFD, 0x11, cmd, n);
    }

    List<TriggerStatementBody> triggers;
    readonly HashSet<string> firing = new(StringComparer.OrdinalIgnoreCase);

    /// <summary>Runs a statement, then the table's AFTER triggers for its action as SQL Server does: once, quietly,
    /// keeping SCOPE_IDENTITY, not again for the table they fire on. A temporary SQLite trigger copies the rows
    /// (NEW, OLD) into tables that the T-SQL bodies read as inserted and deleted.</summary>
    int WithTriggers(string table, TriggerActionType action, Func<int> statement)
    {
        triggers ??= Query("SELECT name FROM __routines WHERE kind = 'R'").Select(r => (TriggerStatementBody)Routine((string)r[0])).ToList();
        var fired = triggers.Where(t => t.TriggerObject.Name.BaseIdentifier.Value.Equals(table, StringComparison.OrdinalIgnoreCase) && t.TriggerActions.Any(a => a.TriggerActionType == action)).ToList();
        if (fired.Count == 0 || !firing.Add(table)) return statement();
        var f = new Frame { InProc = true };
        var ddl = (string)Query("SELECT sql FROM sqlite_master WHERE type = 'table' AND name = @t COLLATE NOCASE", ("@t", table))[0][0];
        var cols = Query($"SELECT name FROM pragma_table_info({Values.Literal(table)})").Select(r => Q((string)r[0])).ToList();
        var capture = "capture" + (++Server.Seq);
        bool quiet = w.Quiet;
        try
        {
            var copies = new StringBuilder();
            foreach (var (pseudo, row) in new[] { ("inserted", "NEW"), ("deleted", "OLD") })
            {
                f.Tables[pseudo] = pseudo + capture;
                f.Temp.Add(pseudo + capture);
                Exec($"CREATE TEMP TABLE {Q(pseudo + capture)} {ddl[ddl.IndexOf('(')..]}");
                if (action != (row == "NEW" ? TriggerActionType.Delete : TriggerActionType.Insert))
                    copies.Append($"INSERT INTO {Q(pseudo + capture)} ({string.Join(", ", cols)}) VALUES ({string.Join(", ", cols.Select(c => row + "." + c))}); ");
            }
            Exec($"CREATE TEMP TRIGGER {Q(capture)} AFTER {action.ToString().ToUpperInvariant()} ON main.{Q(table)} BEGIN {copies}END");
            int n;
            try { n = statement(); }
            finally { Exec($"DROP TRIGGER IF EXISTS temp.{Q(capture)}"); }
            long identity = lastIdentity;
            w.Quiet = true;
            foreach (var t in fired) { rowCount = n; RunList(t.StatementList?.Statements ?? [], f); }
            lastIdentity = identity;
            return n;
        }
        finally { w.Quiet = quiet; firing.Remove(table); DropTemp(f); }
    }

    static readonly bool Trace = Environment.GetEnvironmentVariable("SQLSTANDIN_TRACE") == "1";

    SqliteCommand Command(string sql, Frame f, params (string, object)[] ps)
    {
        if (Trace) Console.WriteLine("sqlite> " + sql);
        var cmd = db.CreateCommand();
        cmd.CommandText = sql;
        if (f != null)
            foreach (var (k, v) in f.Vars)
                if (sql.Contains(k, StringComparison.Ordinal)) cmd.Parameters.AddWithValue(k, v.Value ?? DBNull.Value);
        foreach (var (k, v) in ps) cmd.Parameters.AddWithValue(k, v ?? DBNull.Value);
        return cmd;
    }

    int Exec(string sql, Frame f, params (string, object)[] ps)
    {
        using var cmd = Command(sql, f, ps);
        try { return cmd.ExecuteNonQuery(); }
        catch (SqliteException e) { throw Translate(e); }
        catch (InvalidOperationException e) { throw Missing(e); }
    }

    int Exec(string sql, params (string, object)[] ps) => Exec(sql, null, ps);

    List<object[]> Query(string sql, Frame f, params (string, object)[] ps)
    {
        using var cmd = Command(sql, f, ps);
        try
        {
            using var rd = cmd.ExecuteReader();
            var rows = new List<object[]>();
            while (rd.Read())
            {
                var row = new object[rd.FieldCount];
                for (int i = 0; i < row.Length; i++) row[i] = rd.IsDBNull(i) ? null : rd.GetValue(i);
                rows.Add(row);
            }
            return rows;
        }
        catch (SqliteException e) { throw Translate(e); }
        catch (InvalidOperationException e) { throw Missing(e); }
    }

    List<object[]> Query(string sql, params (string, object)[] ps) => Query(sql, null, ps);

    static SqlError Missing(InvalidOperationException e) =>
        new(137, $"Must declare the scalar variable \"{Regex.Match(e.Message, @"@[\w@#$]+").Value}\".", 15);

    /// <summary>SQLite's errors in SQL Server's words.</summary>
    public SqlError Pending;
    public string LastErrorMessage;

    SqlError Translate(SqliteException e)
    {
        if (Pending != null) { var p = Pending; Pending = null; return p; }
        var m = e.Message;
        Match x;
        if ((x = Regex.Match(m, @"UNIQUE constraint failed: (.+)$")).Success)
        {
            var cols = x.Groups[1].Value.Trim().TrimEnd('\'', '.').Split(',').Select(c => c.Trim()).ToList();
            var table = cols[0].Split('.')[0];
            var names = cols.Select(c => c.Split('.')[^1]).ToList();
            string index = null;
            foreach (var ix in Query($"SELECT name FROM pragma_index_list({Values.Literal(table)}) WHERE \"unique\" = 1").Select(r => (string)r[0]))
            {
                var ixCols = Query($"SELECT name FROM pragma_index_info({Values.Literal(ix)}) ORDER BY seqno").Select(r => (string)r[0]).ToList();
                if (ixCols.SequenceEqual(names, StringComparer.OrdinalIgnoreCase)) { index = ix; break; }
            }
            index ??= Query("SELECT name FROM __keys WHERE tbl = @t COLLATE NOCASE AND kind = 'PRIMARY KEY'", ("@t", table)).Select(r => (string)r[0]).FirstOrDefault() ?? "PK_" + table;
            var kind = index.StartsWith("sqlite_autoindex") ? "PRIMARY KEY" : Query("SELECT kind FROM __keys WHERE name = @n", ("@n", index)).Select(r => (string)r[0]).FirstOrDefault();
            return kind != null
                ? new SqlError(2627, $"Violation of {kind} constraint '{index}'. Cannot insert duplicate key in object 'dbo.{table}'.", 14)
                : new SqlError(2601, $"Cannot insert duplicate key row in object 'dbo.{table}' with unique index '{index}'.", 14);
        }
        if ((x = Regex.Match(m, @"NOT NULL constraint failed: (\w+)\.(\w+)")).Success)
            return new SqlError(515, $"Cannot insert the value NULL into column '{x.Groups[2].Value}', table '{catalog}.dbo.{x.Groups[1].Value}'; column does not allow nulls. INSERT fails.");
        if ((x = Regex.Match(m, @"no such table: (?:\w+\.)?([^'\s]+)")).Success)
            return new SqlError(208, $"Invalid object name '{x.Groups[1].Value}'.");
        if ((x = Regex.Match(m, @"(?:no such column: |has no column named )([^'\s]+)")).Success)
            return new SqlError(207, $"Invalid column name '{x.Groups[1].Value.Split('.')[^1]}'.");
        if ((x = Regex.Match(m, @"no such function: ([^'\s]+)")).Success)
            return new SqlError(4121, $"Cannot find either column \"dbo\" or the user-defined function or aggregate \"dbo.{x.Groups[1].Value}\", or the name is ambiguous.");
        return new SqlError(40000, Regex.Replace(m, @"^SQLite Error \d+: ", ""));
    }
}
