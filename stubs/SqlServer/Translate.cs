// SQL Server stand-in: rewrites a parsed T-SQL fragment into SQLite text by editing its tokens
// (dbo. prefixes, brackets, table hints, TOP, string +, CONVERT/CAST and the T-SQL functions),
// and infers the SQL Server types of a query's result columns.
using System.Text;
using Microsoft.SqlServer.TransactSql.ScriptDom;

namespace SqlServerStandIn;

public sealed class Tx : TSqlFragmentVisitor
{
    readonly IList<TSqlParserToken> tok;
    readonly Session session;
    readonly Frame frame;
    readonly Dictionary<int, string> rep = new();
    readonly Dictionary<int, string> pre = new(), post = new();

    static readonly Dictionary<string, string> Functions = new(StringComparer.OrdinalIgnoreCase)
    {
        ["isnull"] = "ifnull", ["getdate"] = "t_getdate", ["getutcdate"] = "t_getdate", ["sysdatetime"] = "t_getdate",
        ["len"] = "t_len", ["datalength"] = "length", ["charindex"] = "t_charindex", ["substring"] = "substr",
        ["year"] = "t_year", ["month"] = "t_month", ["day"] = "t_day", ["datediff"] = "t_datediff", ["dateadd"] = "t_dateadd",
        ["datepart"] = "t_datepart", ["scope_identity"] = "t_identity", ["ident_current"] = "t_identity",
        ["ceiling"] = "t_ceiling", ["floor"] = "t_floor", ["power"] = "t_power", ["str"] = "t_str", ["space"] = "t_space",
        ["replicate"] = "t_replicate", ["reverse"] = "t_reverse", ["newid"] = "t_newid", ["isnumeric"] = "t_isnumeric",
        ["isdate"] = "t_isdate", ["db_name"] = "t_dbname", ["count_big"] = "count", ["ascii"] = "unicode", ["square"] = "t_square",
        ["object_id"] = "t_objectid", ["concat"] = "t_concat", ["error_message"] = "t_errmsg", ["error_number"] = "t_error", ["user_name"] = "t_user", ["suser_sname"] = "t_user", ["host_name"] = "t_user",
    };
    static readonly HashSet<string> DatePartFns = new(StringComparer.OrdinalIgnoreCase) { "datediff", "dateadd", "datepart", "datename" };

    public Tx(TSqlFragment f, Session session, Frame frame)
    {
        tok = f.ScriptTokenStream; this.session = session; this.frame = frame;
    }

    public static string Sql(TSqlFragment f, Session s, Frame fr)
    {
        var tx = new Tx(f, s, fr);
        f.Accept(tx);
        return tx.Render(f);
    }

    public string Render(TSqlFragment f) => f == null ? "" : Render(f.FirstTokenIndex, f.LastTokenIndex);

    public string Render(int from, int to)
    {
        var sb = new StringBuilder();
        for (int i = from; i <= to; i++)
        {
            if (pre.TryGetValue(i, out var p)) sb.Append(p);
            if (rep.TryGetValue(i, out var r)) sb.Append(r);
            else sb.Append(TokenText(tok[i]));
            if (post.TryGetValue(i, out var q)) sb.Append(q);
            // T-SQL reads "= 1order by" as a number and a keyword; SQLite needs the blank.
            if (i < to && tok[i].TokenType is TSqlTokenType.Integer or TSqlTokenType.Numeric && char.IsLetter(tok[i + 1].Text[0])) sb.Append(' ');
        }
        return sb.ToString();
    }

    static string TokenText(TSqlParserToken t)
    {
        var s = t.Text;
        switch (t.TokenType)
        {
            case TSqlTokenType.QuotedIdentifier:
                return s.StartsWith('[') ? "\"" + s[1..^1].Replace("]]", "]").Replace("\"", "\"\"") + "\"" : s;
            case TSqlTokenType.UnicodeStringLiteral: return s[1..];
            case TSqlTokenType.SingleLineComment: case TSqlTokenType.MultilineComment: return " ";
            case TSqlTokenType.Variable: return s.ToLowerInvariant();
            case TSqlTokenType.HexLiteral:
                var h = s[2..];
                return "x'" + (h.Length % 2 == 1 ? "0" + h : h) + "'";
            case TSqlTokenType.Identifier when s.StartsWith('#'):
                return "\"" + s + "\"";
        }
        return s;
    }

    public void Wrap(TSqlFragment e, string type)
    {
        Pre(e.FirstTokenIndex, $"t_convert('{type}', ");
        Post(e.LastTokenIndex, ")");
    }

    void Delete(int from, int to) { for (int i = from; i <= to; i++) rep[i] = ""; }
    void Replace(TSqlFragment f, string text) { Delete(f.FirstTokenIndex, f.LastTokenIndex); rep[f.FirstTokenIndex] = text; }
    void Pre(int i, string s) => pre[i] = (pre.TryGetValue(i, out var p) ? p : "") + s;
    void Post(int i, string s) => post[i] = s + (post.TryGetValue(i, out var p) ? p : "");
    int Next(int i, TSqlTokenType t) { while (tok[i].TokenType != t) i++; return i; }
    int Prev(int i, TSqlTokenType t) { while (tok[i].TokenType != t) i--; return i; }
    string Raw(TSqlFragment f) { var sb = new StringBuilder(); for (int i = f.FirstTokenIndex; i <= f.LastTokenIndex; i++) sb.Append(tok[i].Text); return sb.ToString(); }

    public override void Visit(SchemaObjectName n)
    {
        if (n.BaseIdentifier != null && n.Count > 1) Delete(n.FirstTokenIndex, n.BaseIdentifier.FirstTokenIndex - 1);
    }

    public override void Visit(ColumnReferenceExpression c)
    {
        var ids = c.MultiPartIdentifier?.Identifiers;
        if (ids != null && ids.Count >= 3) Delete(c.FirstTokenIndex, ids[^2].FirstTokenIndex - 1);
    }

    public override void Visit(FunctionCall f)
    {
        if (f.CallTarget != null) Delete(f.CallTarget.FirstTokenIndex, f.FunctionName.FirstTokenIndex - 1);
        var name = f.FunctionName.Value;
        if (Functions.TryGetValue(name, out var n)) rep[f.FunctionName.FirstTokenIndex] = n;
        else if (name.Equals("datename", StringComparison.OrdinalIgnoreCase)) rep[f.FunctionName.FirstTokenIndex] = "t_datename";
        if (DatePartFns.Contains(name) && f.Parameters.Count > 0 && f.Parameters[0] is not StringLiteral)
            Replace(f.Parameters[0], "'" + Raw(f.Parameters[0]).Trim().ToLowerInvariant() + "'");
    }

    public override void Visit(LeftFunctionCall f) => rep[f.FirstTokenIndex] = "t_left";
    public override void Visit(RightFunctionCall f) => rep[f.FirstTokenIndex] = "t_right";

    QuerySpecification current;

    public override void ExplicitVisit(QuerySpecification q)
    {
        var outer = current;
        current = q;
        base.ExplicitVisit(q);
        current = outer;
    }

    /// <summary>A decimal or money value written as text keeps its scale, as SQL Server writes it.</summary>
    string ScaleOf(ScalarExpression e, DataTypeReference target)
    {
        if (!TType.FromDecl(Raw(target)).IsText) return "";
        var t = new Typer(session, frame).Infer(e, current);
        return t?.Kind == TK.Decimal ? ", " + t.Scale : t?.Kind == TK.Money ? ", 2" : "";
    }

    public override void Visit(CastCall c)
    {
        rep[c.FirstTokenIndex] = "t_convert";
        Pre(c.Parameter.FirstTokenIndex, "'" + Raw(c.DataType).Replace("'", "''") + "', ");
        Delete(c.Parameter.LastTokenIndex + 1, c.DataType.LastTokenIndex);
        var scale = ScaleOf(c.Parameter, c.DataType);
        if (scale.Length > 0) Post(c.Parameter.LastTokenIndex, ", NULL" + scale);
    }

    public override void Visit(ConvertCall c)
    {
        rep[c.FirstTokenIndex] = "t_convert";
        Replace(c.DataType, "'" + Raw(c.DataType).Replace("'", "''") + "'");
        var scale = ScaleOf(c.Parameter, c.DataType);
        if (scale.Length > 0) Post((c.Style ?? c.Parameter).LastTokenIndex, (c.Style == null ? ", NULL" : "") + scale);
    }

    public override void Visit(IIfCall c)
    {
        rep[c.FirstTokenIndex] = "CASE";
        rep[Next(c.FirstTokenIndex, TSqlTokenType.LeftParenthesis)] = " WHEN ";
        rep[Next(c.Predicate.LastTokenIndex + 1, TSqlTokenType.Comma)] = " THEN ";
        rep[Next(c.ThenExpression.LastTokenIndex + 1, TSqlTokenType.Comma)] = " ELSE ";
        rep[c.LastTokenIndex] = " END";
    }

    public override void Visit(BinaryExpression b)
    {
        if (b.BinaryExpressionType != BinaryExpressionType.Add) return;
        Pre(b.FirstTokenIndex, "t_add(");
        rep[Next(b.FirstExpression.LastTokenIndex + 1, TSqlTokenType.Plus)] = ",";
        Post(b.LastTokenIndex, ")");
    }

    // A date that is not a plain column (ISNULL(a, b), DATEADD ...) has no collation of its own:
    // compared with text ('yyyyMMdd') it is compared as a date, as SQL Server converts the text.
    public override void Visit(BooleanComparisonExpression b)
    {
        DateCollate(b.FirstExpression, b.SecondExpression);
        TextAsNumber(b.FirstExpression, b.SecondExpression);
        TextAsNumber(b.SecondExpression, b.FirstExpression);
    }

    // A number that is not a plain column (ISNULL(a, b), a literal ...) has no affinity either: compared
    // with a text literal or parameter, the text is read as a number, as SQL Server converts it.
    void TextAsNumber(ScalarExpression number, ScalarExpression text)
    {
        var typer = new Typer(session, frame);
        if (number is ColumnReferenceExpression || !(text is StringLiteral || text is VariableReference && typer.Infer(text, current)?.IsText == true)) return;
        var t = typer.Infer(number, current);
        if (t == null || t.Kind is TK.NVarChar or TK.DateTime or TK.VarBinary) return;
        Pre(text.FirstTokenIndex, "(");
        Post(text.LastTokenIndex, "+0)");
    }
    public override void Visit(BooleanTernaryExpression b)
    {
        DateCollate(b.FirstExpression, b.SecondExpression, b.ThirdExpression);
        TextAsNumber(b.FirstExpression, b.SecondExpression);
        TextAsNumber(b.FirstExpression, b.ThirdExpression);
    }

    void DateCollate(ScalarExpression first, params ScalarExpression[] others)
    {
        var typer = new Typer(session, frame);
        if (first is not ColumnReferenceExpression && others.Prepend(first).Any(e => typer.Infer(e, current)?.Kind == TK.DateTime))
            Post(first.LastTokenIndex, " COLLATE SQLDATE");
    }

    public override void Visit(NamedTableReference n)
    {
        // A trigger's inserted and deleted tables.
        if (n.SchemaObject.Count == 1 && frame != null && frame.Tables.TryGetValue(n.SchemaObject.BaseIdentifier.Value.ToLowerInvariant(), out var copy))
            Replace(n.SchemaObject, "\"" + copy + "\"" + (n.Alias == null ? " AS " + n.SchemaObject.BaseIdentifier.Value : ""));
        if (n.TableHints.Count == 0) return;
        int start = Prev(n.TableHints[0].FirstTokenIndex, TSqlTokenType.LeftParenthesis);
        for (int i = start - 1; i > n.SchemaObject.LastTokenIndex; i--)
            if (tok[i].TokenType == TSqlTokenType.With) { start = i; break; }
            else if (tok[i].TokenType != TSqlTokenType.WhiteSpace) break;
        Delete(start, Next(n.TableHints[^1].LastTokenIndex + 1, TSqlTokenType.RightParenthesis));
    }

    public override void Visit(QuerySpecification q)
    {
        if (q.TopRowFilter == null) return;
        var top = q.TopRowFilter;
        string n = Render(top.Expression);
        Delete(top.FirstTokenIndex, top.LastTokenIndex);
        if (!top.Percent) Post(q.LastTokenIndex, " LIMIT " + n);
    }

    public override void Visit(SelectScalarExpression e)
    {
        if (e.ColumnName != null && e.ColumnName.FirstTokenIndex >= 0 && e.ColumnName.FirstTokenIndex < e.Expression.FirstTokenIndex)
        {
            Delete(e.ColumnName.FirstTokenIndex, e.Expression.FirstTokenIndex - 1);
            Alias(e.Expression, e.ColumnName.Value);
        }
        // SQL Server's ORDER BY finds a qualified column by its output name; SQLite only finds aliases.
        else if (e.ColumnName == null && e.Expression is ColumnReferenceExpression { MultiPartIdentifier.Identifiers: { Count: > 1 } ids })
            Alias(e.Expression, ids[^1].Value);
    }

    /// <summary>Written after whatever closes the expression (a UNION branch's conversion).</summary>
    void Alias(ScalarExpression e, string name) =>
        post[e.LastTokenIndex] = (post.TryGetValue(e.LastTokenIndex, out var p) ? p : "") + " AS \"" + name + "\"";

    public override void Visit(SelectStatement s)
    {
        if (s.Into != null) Delete(Prev(s.Into.FirstTokenIndex, TSqlTokenType.Into), s.Into.LastTokenIndex);
    }

    public override void Visit(SelectSetVariable v) => Delete(v.FirstTokenIndex, v.Expression.FirstTokenIndex - 1);

    public override void Visit(GlobalVariableExpression g)
    {
        rep[g.FirstTokenIndex] = g.Name.ToUpperInvariant() switch
        {
            "@@IDENTITY" => "t_identity()",
            "@@ROWCOUNT" => "t_rowcount()",
            "@@TRANCOUNT" => "t_trancount()",
            "@@ERROR" => "t_error()",
            "@@FETCH_STATUS" => "t_fetchstatus()",
            "@@VERSION" => "'Microsoft SQL Server 2019 (stand-in)'",
            "@@SERVERNAME" => "'SQLSTANDIN'",
            _ => "NULL"
        };
    }

    public override void Visit(VariableTableReference v) =>
        rep[v.Variable.FirstTokenIndex] = "\"" + session.TableVariable(frame, v.Variable.Name) + "\"";

    public override void Visit(InsertSpecification i)
    {
        // With no column list SQL Server fills every column but the identity.
        var table = TargetTable(i.Target, null);
        var cols = i.Columns.Select(c => c.MultiPartIdentifier.Identifiers[^1].Value).ToList();
        if (cols.Count == 0 && table != null && i.InsertSource is not ValuesInsertSource { IsDefaultValues: true } && session.InsertColumns(table) is { } all)
        {
            cols = all;
            Post(i.Target.LastTokenIndex, " (" + string.Join(", ", cols.Select(c => "\"" + c + "\"")) + ")");
        }
        // Values take the column's type, as SQL Server converts them ('' is 0, 'yyyyMMdd' a date).
        if (i.InsertSource is ValuesInsertSource vs && table != null)
            foreach (var row in vs.RowValues)
                for (int j = 0; j < row.ColumnValues.Count && j < cols.Count; j++)
                    Convert(row.ColumnValues[j], session.ColumnType(table, cols[j]));
        int t = i.FirstTokenIndex + 1;
        while (tok[t].TokenType == TSqlTokenType.WhiteSpace) t++;
        if (tok[t].TokenType != TSqlTokenType.Into) Pre(i.Target.FirstTokenIndex, "INTO ");
    }

    public override void Visit(SchemaObjectFunctionTableReference f)
    {
        int end = Next(f.Parameters.Count > 0 ? f.Parameters[^1].LastTokenIndex + 1 : f.SchemaObject.LastTokenIndex + 1, TSqlTokenType.RightParenthesis);
        Delete(f.FirstTokenIndex, end);
        Pre(f.FirstTokenIndex, session.TableFunction(f, frame) + " ");
    }

    public override void Visit(UpdateSpecification u)
    {
        if (TargetTable(u.Target, u.FromClause) is not { } table) return;
        foreach (var a in u.SetClauses.OfType<AssignmentSetClause>())
            if (a.Column != null && a.NewValue != null)
                Convert(a.NewValue, session.ColumnType(table, a.Column.MultiPartIdentifier.Identifiers[^1].Value));
    }

    void Convert(ScalarExpression e, TType t)
    {
        if (t == null || t.Kind == TK.VarBinary || e is NullLiteral || e is DefaultLiteral) return;
        if (t.IsText) { if (e is not (StringLiteral or IntegerLiteral)) { Pre(e.FirstTokenIndex, "t_text("); Post(e.LastTokenIndex, ")"); } return; }
        if (t.Kind != TK.DateTime && e is IntegerLiteral or NumericLiteral or RealLiteral or MoneyLiteral) return;
        Wrap(e, t.Name);
    }

    string TargetTable(TableReference target, FromClause from)
    {
        if (target is VariableTableReference v) return session.TableVariable(frame, v.Variable.Name);
        if (target is not NamedTableReference n) return null;
        var name = n.SchemaObject.BaseIdentifier.Value;
        if (from != null)
            foreach (var r in NamedTables(from.TableReferences))
                if ((r.Alias?.Value ?? "").Equals(name, StringComparison.OrdinalIgnoreCase)) return r.SchemaObject.BaseIdentifier.Value;
        return name;
    }

    public override void Visit(AssignmentSetClause a)
    {
        var ids = a.Column?.MultiPartIdentifier?.Identifiers;
        if (ids != null && ids.Count > 1) Delete(a.Column.FirstTokenIndex, ids[^1].FirstTokenIndex - 1);
    }

    public override void Visit(DeleteSpecification d)
    {
        int t = d.FirstTokenIndex + 1;
        while (tok[t].TokenType == TSqlTokenType.WhiteSpace) t++;
        if (tok[t].TokenType != TSqlTokenType.From) Pre(d.Target.FirstTokenIndex, "FROM ");
    }

    /// <summary>UPDATE/DELETE with a FROM clause: SQLite has no such join form, so the target is
    /// matched by rowid against the FROM clause.</summary>
    public static string UpdateDeleteWithFrom(UpdateDeleteSpecificationBase s, Session session, Frame frame)
    {
        var tx = new Tx(s, session, frame);
        s.Accept(tx);
        var target = ((NamedTableReference)s.Target).SchemaObject.BaseIdentifier.Value;
        NamedTableReference match = null;
        foreach (var n in NamedTables(s.FromClause.TableReferences))
            if ((n.Alias?.Value ?? n.SchemaObject.BaseIdentifier.Value).Equals(target, StringComparison.OrdinalIgnoreCase)) { match = n; break; }
        match ??= NamedTables(s.FromClause.TableReferences).FirstOrDefault(n => n.SchemaObject.BaseIdentifier.Value.Equals(target, StringComparison.OrdinalIgnoreCase));
        if (match == null) throw new SqlError(4104, $"The multi-part identifier \"{target}\" could not be bound.");
        string table = "\"" + match.SchemaObject.BaseIdentifier.Value + "\"";
        string refName = "\"" + (match.Alias?.Value ?? match.SchemaObject.BaseIdentifier.Value) + "\"";
        string from = string.Join(", ", s.FromClause.TableReferences.Select(tx.Render));
        string where = s.WhereClause == null ? "" : " AND (" + tx.Render(s.WhereClause.SearchCondition) + ")";
        if (s is UpdateSpecification u)
            return $"UPDATE {table} AS __t SET {string.Join(", ", u.SetClauses.Select(tx.Render))} FROM {from} WHERE __t.rowid = {refName}.rowid{where}";
        return $"DELETE FROM {table} WHERE rowid IN (SELECT {refName}.rowid FROM {from} WHERE 1=1{where})";
    }

    public static IEnumerable<NamedTableReference> NamedTables(IEnumerable<TableReference> refs)
    {
        foreach (var r in refs)
            switch (r)
            {
                case NamedTableReference n: yield return n; break;
                case JoinTableReference j:
                    foreach (var x in NamedTables(new[] { j.FirstTableReference, j.SecondTableReference })) yield return x;
                    break;
                case JoinParenthesisTableReference p:
                    foreach (var x in NamedTables(new[] { p.Join })) yield return x;
                    break;
            }
    }
}

/// <summary>Result column names and SQL Server types read off the query.</summary>
public sealed class Typer
{
    readonly Session s;
    readonly Frame frame;
    /// <summary>Resolves bare column names where there is no FROM (a computed column's own table).</summary>
    public Func<string, TType> Columns;
    public Typer(Session s, Frame frame) { this.s = s; this.frame = frame; }

    public static QuerySpecification First(QueryExpression q) => q switch
    {
        QuerySpecification qs => qs,
        BinaryQueryExpression b => First(b.FirstQueryExpression),
        QueryParenthesisExpression p => First(p.QueryExpression),
        _ => null
    };

    public static string[] Names(QueryExpression q)
    {
        var qs = First(q);
        if (qs == null || qs.SelectElements.Any(e => e is SelectStarExpression)) return null;
        return qs.SelectElements.Select(e => e switch
        {
            SelectScalarExpression x when x.ColumnName != null => x.ColumnName.Value,
            SelectScalarExpression { Expression: ColumnReferenceExpression c } => c.MultiPartIdentifier.Identifiers[^1].Value,
            // A column in parentheses, as in DISTINCT(BolsaID), keeps the column's name.
            SelectScalarExpression { Expression: ParenthesisExpression { Expression: ColumnReferenceExpression pc } } => pc.MultiPartIdentifier.Identifiers[^1].Value,
            _ => ""
        }).ToArray();
    }

    public TType[] Types(QueryExpression q)
    {
        switch (q)
        {
            case QueryParenthesisExpression p: return Types(p.QueryExpression);
            case BinaryQueryExpression b:
                {
                    var a = Types(b.FirstQueryExpression);
                    var c = Types(b.SecondQueryExpression);
                    if (a == null || c == null || a.Length != c.Length) return null;
                    return a.Zip(c, TType.Combine).ToArray();
                }
            case QuerySpecification qs:
                var list = new List<TType>();
                foreach (var e in qs.SelectElements)
                    if (e is SelectScalarExpression se) list.Add(Infer(se.Expression, qs));
                    else if (e is SelectStarExpression star && qs.FromClause != null)
                    {
                        var qual = star.Qualifier?.Identifiers[^1].Value;
                        foreach (var (alias, source) in Sources(qs.FromClause.TableReferences))
                        {
                            if (qual != null && !alias.Equals(qual, StringComparison.OrdinalIgnoreCase)) continue;
                            if (source is string table) list.AddRange(s.TableColumns(table).Select(c => c.type));
                            else if (source is QueryExpression sub && Types(sub) is { } st) list.AddRange(st);
                            else return null;
                        }
                    }
                    else return null;
                return list.ToArray();
        }
        return null;
    }

    public TType Infer(ScalarExpression e, QuerySpecification qs)
    {
        switch (e)
        {
            case ParenthesisExpression p: return Infer(p.Expression, qs);
            case UnaryExpression u: return Infer(u.Expression, qs);
            case IntegerLiteral i: return long.TryParse(i.Value, out var l) && l is > int.MaxValue or < int.MinValue ? TType.BigInt : TType.Int;
            case NumericLiteral n:
                {
                    var v = n.Value.TrimStart('-', '+');
                    int dot = v.IndexOf('.');
                    int scale = dot < 0 ? 0 : v.Length - dot - 1;
                    return new TType(TK.Decimal, Math.Max(v.Replace(".", "").Length, scale + 1), scale);
                }
            case RealLiteral: return TType.Float;
            case MoneyLiteral: return TType.Money;
            case StringLiteral: return TType.NVarChar;
            case BinaryLiteral: return TType.VarBinary;
            case VariableReference v: return frame.Vars.TryGetValue(v.Name.ToLowerInvariant(), out var var) ? var.Type : null;
            case GlobalVariableExpression g: return g.Name.Equals("@@IDENTITY", StringComparison.OrdinalIgnoreCase) ? new TType(TK.Decimal, 38, 0) : TType.Int;
            case CastCall c: return TType.FromDecl(Raw(c.DataType));
            case ConvertCall c: return TType.FromDecl(Raw(c.DataType));
            case LeftFunctionCall or RightFunctionCall: return TType.NVarChar;
            case CoalesceExpression c: return c.Expressions.Select(x => Infer(x, qs)).Aggregate((TType)null, TType.Combine);
            case NullIfExpression n: return Infer(n.FirstExpression, qs);
            case IIfCall i: return TType.Combine(Infer(i.ThenExpression, qs), Infer(i.ElseExpression, qs));
            case SearchedCaseExpression c: return c.WhenClauses.Select(w => Infer(w.ThenExpression, qs)).Append(c.ElseExpression == null ? null : Infer(c.ElseExpression, qs)).Aggregate((TType)null, TType.Combine);
            case SimpleCaseExpression c: return c.WhenClauses.Select(w => Infer(w.ThenExpression, qs)).Append(c.ElseExpression == null ? null : Infer(c.ElseExpression, qs)).Aggregate((TType)null, TType.Combine);
            case ScalarSubquery sq: { var t = Types(sq.QueryExpression); return t?.Length > 0 ? t[0] : null; }
            case BinaryExpression b:
                {
                    var x = Infer(b.FirstExpression, qs); var y = Infer(b.SecondExpression, qs);
                    if (b.BinaryExpressionType == BinaryExpressionType.Add && (x?.IsText == true && y?.IsText != false || y?.IsText == true && x?.IsText != false)) return TType.NVarChar;
                    if (x == null || y == null) return null;
                    var r = TType.Combine(x, y);
                    return r.Kind == TK.Decimal ? new TType(TK.Decimal, 38, Math.Max(x.Scale, y.Scale)) : r;
                }
            case ColumnReferenceExpression c: return Column(c, qs);
            case FunctionCall f:
                {
                    var a = f.Parameters.Count > 0 ? Infer(f.Parameters[0], qs) : null;
                    switch (f.FunctionName.Value.ToLowerInvariant())
                    {
                        case "isnull": return a ?? (f.Parameters.Count > 1 ? Infer(f.Parameters[1], qs) : null);
                        case "count": case "year": case "month": case "day": case "datediff": case "datepart": case "len": case "charindex": case "isnumeric": case "isdate": case "ascii": return TType.Int;
                        case "count_big": return TType.BigInt;
                        case "sum": return a?.Kind == TK.Decimal ? new TType(TK.Decimal, 38, a.Scale) : a?.Kind is TK.Int or TK.Bit or TK.SmallInt or TK.TinyInt ? TType.Int : a;
                        case "avg": return a?.Kind == TK.Decimal ? new TType(TK.Decimal, 38, Math.Max(6, a.Scale)) : a?.Kind is TK.Bit or TK.SmallInt or TK.TinyInt ? TType.Int : a;
                        case "min": case "max": case "abs": case "round": case "ceiling": case "floor": return a;
                        case "getdate": case "getutcdate": case "sysdatetime": case "dateadd": return TType.DateTime;
                        case "scope_identity": case "ident_current": return new TType(TK.Decimal, 38, 0);
                        case "upper": case "lower": case "ltrim": case "rtrim": case "substring": case "replace": case "str": case "space":
                        case "replicate": case "reverse": case "datename": case "newid": case "db_name": case "char": case "nchar": case "stuff": return TType.NVarChar;
                        case "power": case "sqrt": case "square": case "rand": return TType.Float;
                        default: return s.FunctionReturnType(f.FunctionName.Value);
                    }
                }
        }
        return null;
    }

    static string Raw(TSqlFragment f)
    {
        var sb = new StringBuilder();
        for (int i = f.FirstTokenIndex; i <= f.LastTokenIndex; i++) sb.Append(f.ScriptTokenStream[i].Text);
        return sb.ToString();
    }

    TType Column(ColumnReferenceExpression c, QuerySpecification qs)
    {
        if (qs == null && Columns != null && c.MultiPartIdentifier != null) return Columns(c.MultiPartIdentifier.Identifiers[^1].Value);
        if (qs?.FromClause == null || c.MultiPartIdentifier == null) return null;
        var ids = c.MultiPartIdentifier.Identifiers;
        string col = ids[^1].Value, qual = ids.Count > 1 ? ids[^2].Value : null;
        foreach (var (alias, source) in Sources(qs.FromClause.TableReferences))
        {
            if (qual != null && !alias.Equals(qual, StringComparison.OrdinalIgnoreCase)) continue;
            TType t = null;
            if (source is string table) t = s.ColumnType(table, col);
            else if (source is QueryExpression sub)
            {
                var names = Names(sub); var types = Types(sub);
                int i = names == null ? -1 : Array.FindIndex(names, n => n.Equals(col, StringComparison.OrdinalIgnoreCase));
                if (i >= 0 && types != null) t = types[i];
            }
            if (t != null || qual != null) return t;
        }
        return null;
    }

    IEnumerable<(string alias, object source)> Sources(IEnumerable<TableReference> refs)
    {
        foreach (var r in refs)
            switch (r)
            {
                case NamedTableReference n:
                    yield return (n.Alias?.Value ?? n.SchemaObject.BaseIdentifier.Value, n.SchemaObject.BaseIdentifier.Value);
                    break;
                case VariableTableReference v:
                    yield return (v.Alias?.Value ?? v.Variable.Name, s.TableVariable(frame, v.Variable.Name));
                    break;
                case QueryDerivedTable d: yield return (d.Alias?.Value ?? "", d.QueryExpression); break;
                case JoinTableReference j:
                    foreach (var x in Sources(new[] { j.FirstTableReference, j.SecondTableReference })) yield return x;
                    break;
                case JoinParenthesisTableReference p:
                    foreach (var x in Sources(new[] { p.Join })) yield return x;
                    break;
            }
    }
}
