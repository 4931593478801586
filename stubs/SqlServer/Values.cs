// SQL Server stand-in: SQL Server types and the conversions between SQLite values and them.
using System.Globalization;
using System.Text.RegularExpressions;

namespace SqlServerStandIn;

public enum TK { VarBinary, NVarChar, Bit, TinyInt, SmallInt, Int, BigInt, Money, Decimal, Float, DateTime }

public sealed record TType(TK Kind, int Prec = 0, int Scale = 0)
{
    public static readonly TType Int = new(TK.Int), BigInt = new(TK.BigInt), Bit = new(TK.Bit), Float = new(TK.Float),
        Money = new(TK.Money), DateTime = new(TK.DateTime), NVarChar = new(TK.NVarChar), VarBinary = new(TK.VarBinary);

    public bool IsText => Kind == TK.NVarChar;

    public string Name => Kind == TK.Decimal ? $"decimal({Prec},{Scale})" : Kind.ToString().ToLowerInvariant();

    /// <summary>SQL Server's data type precedence: the higher kind wins.</summary>
    public static TType Combine(TType a, TType b)
    {
        if (a == null) return b;
        if (b == null) return a;
        if (a.Kind == TK.Decimal && b.Kind == TK.Decimal)
        {
            int s = Math.Max(a.Scale, b.Scale);
            return new TType(TK.Decimal, Math.Min(38, Math.Max(a.Prec - a.Scale, b.Prec - b.Scale) + s), s);
        }
        return a.Kind >= b.Kind ? a : b;
    }

    /// <summary>Maps a declared type ("decimal(18,2)", "varchar(50)", "datetime text") to a type.</summary>
    public static TType FromDecl(string decl)
    {
        if (string.IsNullOrEmpty(decl)) return null;
        var d = decl.ToLowerInvariant();
        if (d.StartsWith("bigint")) return BigInt;
        if (d.StartsWith("bit")) return Bit;
        if (d.Contains("money")) return Money;
        if (d.StartsWith("decimal") || d.StartsWith("numeric") || d.StartsWith("dec"))
        {
            var m = Regex.Match(d, @"\((\d+)\s*(?:,\s*(\d+))?\)");
            return m.Success ? new TType(TK.Decimal, int.Parse(m.Groups[1].Value), m.Groups[2].Success ? int.Parse(m.Groups[2].Value) : 0) : new TType(TK.Decimal, 18, 0);
        }
        if (d.StartsWith("smallint")) return new TType(TK.SmallInt);
        if (d.StartsWith("tinyint")) return new TType(TK.TinyInt);
        if (d.Contains("int")) return Int;
        if (d.StartsWith("float") || d.StartsWith("real") || d.StartsWith("double")) return Float;
        if (d.Contains("date") || d.StartsWith("time")) return DateTime;
        if (d.Contains("binary") || d.StartsWith("image") || d.StartsWith("blob") || d.StartsWith("rowversion") || d.StartsWith("timestamp")) return VarBinary;
        return NVarChar;
    }

    /// <summary>The column type written into SQLite: its affinity fits the value, its name keeps the type.</summary>
    public static string SqliteDecl(string tsqlType)
    {
        var t = Regex.Replace(tsqlType.Trim(), @"\s+", " ").Replace("[", "").Replace("]", "");
        t = Regex.Replace(t, @"\(\s*max\s*\)", "", RegexOptions.IgnoreCase);
        var k = FromDecl(t).Kind;
        if (k == TK.DateTime || t.StartsWith("uniqueidentifier", StringComparison.OrdinalIgnoreCase) || t.StartsWith("xml", StringComparison.OrdinalIgnoreCase))
            return t + " text";
        // REAL affinity keeps 8 as 8.0, so that 8 / 100 divides as decimal, as SQL Server does.
        if (k is TK.Decimal or TK.Money) return Regex.Replace(t, @"^\w+", "$0 real");
        return t;
    }
}

public static class Values
{
    static readonly string[] DateFormats =
    {
        "yyyyMMdd", "yyyyMMdd HH:mm", "yyyyMMdd HH:mm:ss", "yyyyMMdd HH:mm:ss.fff", "yyyyMMdd H:mm:ss",
        "yyyy-MM-dd HH:mm:ss.fff", "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm", "yyyy-MM-dd", "yyyy-MM-ddTHH:mm:ss", "yyyy-MM-ddTHH:mm:ss.fff",
        "dd/MM/yyyy", "dd/MM/yyyy HH:mm:ss", "dd/MM/yyyy HH:mm", "MM/dd/yyyy HH:mm:ss", "HH:mm", "HH:mm:ss", "yyyyMMddHHmmss"
    };

    public static bool IsNull(object v) => v == null || v is DBNull;

    public static string FormatDate(DateTime d) => d.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture);

    public static bool TryDate(object v, out DateTime d)
    {
        d = default;
        switch (v)
        {
            case DateTime dt: d = dt; return true;
            case string s:
                s = s.Trim();
                if (s.Length == 0) { d = new DateTime(1900, 1, 1); return true; }
                if (DateTime.TryParseExact(s, DateFormats, CultureInfo.InvariantCulture, DateTimeStyles.AllowWhiteSpaces, out d))
                {
                    if (s.Length <= 8 && s.Contains(':')) d = new DateTime(1900, 1, 1).Add(d.TimeOfDay);
                    return true;
                }
                return DateTime.TryParse(s, CultureInfo.InvariantCulture, DateTimeStyles.None, out d);
            case long l: d = new DateTime(1900, 1, 1).AddDays(l); return true;
            case double x: d = new DateTime(1900, 1, 1).AddDays(x); return true;
        }
        return false;
    }

    public static bool TryNumber(object v, out double x)
    {
        x = 0;
        switch (v)
        {
            case long l: x = l; return true;
            case double d: x = d; return true;
            case decimal m: x = (double)m; return true;
            case bool b: x = b ? 1 : 0; return true;
            case string s:
                s = s.Trim();
                if (s.Length == 0) return true; // '' reads as 0
                return double.TryParse(s, NumberStyles.Float, CultureInfo.InvariantCulture, out x);
        }
        return false;
    }

    /// <summary>A client or CLR value as SQLite stores it.</summary>
    public static object ToSqlite(object v) => v switch
    {
        null or DBNull => null,
        int i => (long)i,
        short s => (long)s,
        byte b => (long)b,
        bool b => b ? 1L : 0L,
        decimal m => (double)m,
        float f => (double)f,
        DateTime d => FormatDate(d),
        _ => v
    };

    /// <summary>A SQLite value converted to a declared type (variables, parameters, CONVERT).</summary>
    public static object Coerce(object v, TType t)
    {
        if (IsNull(v) || t == null) return IsNull(v) ? null : ToSqlite(v);
        v = ToSqlite(v);
        switch (t.Kind)
        {
            case TK.Int: case TK.BigInt: case TK.Bit: case TK.SmallInt: case TK.TinyInt:
                if (v is long) return t.Kind == TK.Bit ? ((long)v != 0 ? 1L : 0L) : v;
                if (v is string bs && (bs.Equals("true", StringComparison.OrdinalIgnoreCase) || bs.Equals("false", StringComparison.OrdinalIgnoreCase)))
                    return bs.Length == 4 ? 1L : 0L;
                if (TryNumber(v, out var x)) return t.Kind == TK.Bit ? (x != 0 ? 1L : 0L) : (long)x;
                throw Conversion(v, t);
            case TK.Decimal: case TK.Money: case TK.Float:
                if (t.Kind == TK.Money && v is string ms) v = ms.Trim().TrimStart('$').Replace(",", ""); // money takes '$1,234.50'
                if (TryNumber(v, out var y))
                    return t.Kind == TK.Float || Math.Abs(y) > 7.9e27 ? y : (double)Math.Round((decimal)y, t.Kind == TK.Money ? 4 : t.Scale, MidpointRounding.AwayFromZero);
                throw Conversion(v, t);
            case TK.DateTime:
                if (TryDate(v, out var d)) return FormatDate(d);
                throw new SqlError(241, "Conversion failed when converting date and/or time from character string.");
            case TK.NVarChar:
                return v switch
                {
                    long l => l.ToString(CultureInfo.InvariantCulture),
                    double dd => dd.ToString("0.############", CultureInfo.InvariantCulture),
                    byte[] b => System.Text.Encoding.Latin1.GetString(b),
                    _ => v
                };
            default: return v;
        }
    }

    static SqlError Conversion(object v, TType t) =>
        new(245, $"Conversion failed when converting the varchar value '{v}' to data type {t.Kind.ToString().ToLowerInvariant()}.");

    /// <summary>A SQLite value as the CLR value that the TDS writer sends for the type.</summary>
    public static object ToClr(object v, TType t)
    {
        if (IsNull(v)) return null;
        switch (t.Kind)
        {
            case TK.Int: return (int)(long)Coerce(v, TType.BigInt);
            case TK.SmallInt: return (short)(long)Coerce(v, TType.BigInt);
            case TK.TinyInt: return (byte)(long)Coerce(v, TType.BigInt);
            case TK.BigInt: return (long)Coerce(v, TType.BigInt);
            case TK.Bit: return (long)Coerce(v, TType.Bit) != 0;
            case TK.Float: return (double)Coerce(v, TType.Float);
            case TK.Money: case TK.Decimal:
                if (v is decimal m) return m;
                if (!TryNumber(ToSqlite(v), out var x)) throw Conversion(v, t);
                return (decimal)x;
            case TK.DateTime:
                if (TryDate(ToSqlite(v) is string s ? s : v, out var d)) return d;
                throw Conversion(v, t);
            case TK.NVarChar: return (string)Coerce(v, TType.NVarChar);
            case TK.VarBinary: return v is byte[] b ? b : System.Text.Encoding.Latin1.GetBytes(Convert.ToString(v, CultureInfo.InvariantCulture));
        }
        return v;
    }

    /// <summary>The type a SQLite value has when nothing else tells.</summary>
    public static TType TypeOfValue(object v) => v switch
    {
        long l => l is >= int.MinValue and <= int.MaxValue ? TType.Int : TType.BigInt,
        double => TType.Float,
        byte[] => TType.VarBinary,
        string => TType.NVarChar,
        _ => null
    };

    /// <summary>A value written as a SQLite literal.</summary>
    public static string Literal(object v) => ToSqlite(v) switch
    {
        null => "NULL",
        long l => l.ToString(CultureInfo.InvariantCulture),
        double d => d.ToString("R", CultureInfo.InvariantCulture),
        byte[] b => "x'" + Convert.ToHexString(b) + "'",
        var o => "'" + Convert.ToString(o, CultureInfo.InvariantCulture).Replace("'", "''") + "'"
    };
}
