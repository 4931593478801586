// SQL Server stand-in: the T-SQL functions and comparisons that SQLite lacks, registered on each
// connection (text compared without case or trailing blanks, dates compared as dates).
using System.Globalization;
using System.Text.RegularExpressions;
using Microsoft.Data.Sqlite;

namespace SqlServerStandIn;

public static class Builtins
{
    static bool N(object v) => Values.IsNull(v);
    static string S(object v) => N(v) ? null : Convert.ToString(Values.Coerce(v, TType.NVarChar), CultureInfo.InvariantCulture);
    static long L(object v) => (long)Values.Coerce(v, TType.BigInt);
    static double D(object v) => (double)Values.Coerce(v, TType.Float);
    static DateTime? Dt(object v) => N(v) ? null : Values.TryDate(v, out var d) ? d : throw new SqlError(241, $"Conversion failed when converting date and/or time from character string '{v}'.");

    public static void Register(SqliteConnection c, Func<Session> s)
    {
        c.CreateCollation("SQLSRV", (a, b) => string.Compare(a.TrimEnd(' '), b.TrimEnd(' '), StringComparison.OrdinalIgnoreCase));
        c.CreateCollation("SQLDATE", (a, b) =>
            Values.TryDate(a, out var x) && Values.TryDate(b, out var y) ? x.CompareTo(y) : string.CompareOrdinal(a, b));

        // An error raised inside a function reaches the caller as itself, not as SQLite's text.
        void F(string name, Func<object[], object> f, bool det = true) => c.CreateFunction<object>(name, a =>
        {
            try { return f(a); }
            catch (SqlError e) { s().Pending = e; throw; }
        }, det);

        F("t_getdate", a => Values.FormatDate(DateTime.Now), false);
        F("t_len", a => N(a[0]) ? null : (object)(long)S(a[0]).TrimEnd(' ').Length);
        F("t_charindex", a =>
        {
            if (N(a[0]) || N(a[1])) return null;
            int start = a.Length > 2 && !N(a[2]) ? Math.Max(0, (int)L(a[2]) - 1) : 0;
            var hay = S(a[1]);
            return start > hay.Length ? 0L : (long)(hay.IndexOf(S(a[0]), start, StringComparison.OrdinalIgnoreCase) + 1);
        });
        F("t_year", a => Dt(a[0])?.Year is int y ? (long)y : null);
        F("t_month", a => Dt(a[0])?.Month is int m ? (long)m : null);
        F("t_day", a => Dt(a[0])?.Day is int d ? (long)d : null);
        F("t_datediff", a => Dt(a[1]) is DateTime x && Dt(a[2]) is DateTime y ? DateDiff(S(a[0]), x, y) : null);
        F("t_dateadd", a => N(a[1]) || Dt(a[2]) is not DateTime d ? null : Values.FormatDate(DateAdd(S(a[0]), D(a[1]), d)));
        F("t_datepart", a => Dt(a[1]) is DateTime d ? DatePart(S(a[0]), d) : null);
        F("t_datename", a => Dt(a[1]) is DateTime d
            ? S(a[0]) is "month" or "mm" or "m" ? d.ToString("MMMM", CultureInfo.InvariantCulture)
            : S(a[0]) is "weekday" or "dw" ? d.DayOfWeek.ToString() : Convert.ToString(DatePart(S(a[0]), d), CultureInfo.InvariantCulture) : null);
        F("t_identity", a => s().LastIdentity == 0 ? null : (object)s().LastIdentity, false);
        F("t_rowcount", a => s().RowCount, false);
        F("t_trancount", a => (long)s().TranCount, false);
        F("t_error", a => s().LastError, false);
        F("t_errmsg", a => s().LastErrorMessage, false);
        F("t_fetchstatus", a => s().FetchStatus, false);
        F("t_dbname", a => s().Catalog, false);
        F("t_user", a => "dbo");
        F("t_objectid", a => N(a[0]) ? null : ObjectId(c, S(a[0])), false);
        F("t_ceiling", a => N(a[0]) ? null : Math.Ceiling(D(a[0])));
        F("t_floor", a => N(a[0]) ? null : Math.Floor(D(a[0])));
        F("t_power", a => N(a[0]) || N(a[1]) ? null : Math.Pow(D(a[0]), D(a[1])));
        F("t_square", a => N(a[0]) ? null : D(a[0]) * D(a[0]));
        F("t_str", a => N(a[0]) ? null : D(a[0]).ToString("F" + (a.Length > 2 ? L(a[2]) : 0), CultureInfo.InvariantCulture).PadLeft(a.Length > 1 ? (int)L(a[1]) : 10));
        F("t_space", a => N(a[0]) ? null : new string(' ', (int)Math.Max(0, L(a[0]))));
        F("t_replicate", a => N(a[0]) || N(a[1]) ? null : string.Concat(Enumerable.Repeat(S(a[0]), (int)Math.Max(0, L(a[1])))));
        F("t_reverse", a => N(a[0]) ? null : new string(S(a[0]).Reverse().ToArray()));
        F("t_newid", a => Guid.NewGuid().ToString().ToUpperInvariant(), false);
        F("t_isnumeric", a => !N(a[0]) && (a[0] is long or double || double.TryParse(S(a[0]), NumberStyles.Float, CultureInfo.InvariantCulture, out _)) ? 1L : 0L);
        F("t_isdate", a => !N(a[0]) && a[0] is string && Values.TryDate(a[0], out _) ? 1L : 0L);
        F("t_left", a => N(a[0]) || N(a[1]) ? null : S(a[0])[..(int)Math.Clamp(L(a[1]), 0, S(a[0]).Length)]);
        F("t_right", a => N(a[0]) || N(a[1]) ? null : S(a[0])[(S(a[0]).Length - (int)Math.Clamp(L(a[1]), 0, S(a[0]).Length))..]);
        F("t_add", a => Add(a[0], a[1]));
        F("t_concat", a => string.Concat(a.Select(x => N(x) ? "" : S(x))));
        F("round", a =>
        {
            if (N(a[0])) return null;
            int n = a.Length > 1 && !N(a[1]) ? (int)L(a[1]) : 0;
            bool truncate = a.Length > 2 && !N(a[2]) && L(a[2]) != 0;
            if (a[0] is long l && n >= 0) return l;
            double x = D(a[0]);
            if (Math.Abs(x) > 7.9e27) return x;
            decimal p = (decimal)Math.Pow(10, n), m = (decimal)x * p;
            m = truncate ? Math.Truncate(m) : Math.Round(m, MidpointRounding.AwayFromZero);
            return (double)(m / p);
        });
        F("upper", a => N(a[0]) ? null : S(a[0]).ToUpperInvariant());
        F("lower", a => N(a[0]) ? null : S(a[0]).ToLowerInvariant());
        F("like", a => N(a[0]) || N(a[1]) ? null : Like(S(a[1]), S(a[0]), a.Length > 2 ? S(a[2]) : null) ? 1L : 0L);
        F("encryptbypassphrase", a => N(a[0]) || N(a[1]) ? null : Passphrase(S(a[0]), a[1] as byte[] ?? System.Text.Encoding.Latin1.GetBytes(S(a[1])), true), false);
        F("decryptbypassphrase", a => N(a[0]) || a[1] is not byte[] b ? null : Passphrase(S(a[0]), b, false));
        F("t_text", a => a[0] is double d ? Values.Coerce(d, TType.NVarChar) : a[0]); // a float stored in a text column reads "2", not "2.0"
        F("t_convert", a => ConvertTo(S(a[0]), a[1], a.Length > 2 && !N(a[2]) ? (int)L(a[2]) : -1, a.Length > 3 ? (int)L(a[3]) : -1));
    }

    static readonly System.Collections.Concurrent.ConcurrentDictionary<string, Regex> Patterns = new();

    /// <summary>T-SQL LIKE: % _ [set] [^set], without case, trailing blanks of the value ignored.</summary>
    static bool Like(string value, string pattern, string escape)
    {
        var re = Patterns.GetOrAdd(pattern + "\0" + escape, _ =>
        {
            var sb = new System.Text.StringBuilder("^");
            for (int i = 0; i < pattern.Length; i++)
            {
                char c = pattern[i];
                if (escape != null && escape.Length > 0 && c == escape[0] && i + 1 < pattern.Length) { sb.Append(Regex.Escape(pattern[++i].ToString())); continue; }
                switch (c)
                {
                    case '%': sb.Append("[\\s\\S]*"); break;
                    case '_': sb.Append("[\\s\\S]"); break;
                    case '[':
                        int end = pattern.IndexOf(']', i + 1);
                        if (end < 0) { sb.Append("\\["); break; }
                        var set = pattern.Substring(i + 1, end - i - 1);
                        sb.Append('[').Append(set.StartsWith('^') ? "^" + set[1..].Replace("\\", "\\\\") : set.Replace("\\", "\\\\")).Append(']');
                        i = end; break;
                    default: sb.Append(Regex.Escape(c.ToString())); break;
                }
            }
            return new Regex(sb.Append(" *$").ToString(), RegexOptions.IgnoreCase | RegexOptions.CultureInvariant);
        });
        return re.IsMatch(value);
    }

    /// <summary>AES with a key derived from the passphrase; a wrong passphrase decrypts to NULL.</summary>
    static byte[] Passphrase(string pass, byte[] data, bool encrypt)
    {
        using var aes = System.Security.Cryptography.Aes.Create();
        aes.Key = System.Security.Cryptography.SHA256.HashData(System.Text.Encoding.UTF8.GetBytes(pass));
        byte[] mark = "TSQL"u8.ToArray();
        if (encrypt)
        {
            var iv = System.Security.Cryptography.RandomNumberGenerator.GetBytes(16);
            return iv.Concat(aes.EncryptCbc(mark.Concat(data).ToArray(), iv)).ToArray();
        }
        try
        {
            var plain = data.Length < 32 ? null : aes.DecryptCbc(data[16..], data[..16]);
            return plain?.Length >= 4 && plain.AsSpan(0, 4).SequenceEqual(mark) ? plain[4..] : null;
        }
        catch (System.Security.Cryptography.CryptographicException) { return null; }
    }

    static object ObjectId(SqliteConnection c, string name)
    {
        name = name.Split('.')[^1].Trim('[', ']');
        using var cmd = c.CreateCommand();
        cmd.CommandText = "SELECT 1 FROM sqlite_master WHERE name = @n COLLATE NOCASE UNION ALL SELECT 1 FROM __routines WHERE name = @n";
        cmd.Parameters.AddWithValue("@n", name);
        return cmd.ExecuteScalar() == null ? null : (object)1L;
    }

    /// <summary>T-SQL +: numbers add, text joins.</summary>
    public static object Add(object a, object b)
    {
        if (N(a) || N(b)) return null;
        if (a is string sa && b is string sb) return sa + sb;
        if (a is string || b is string)
        {
            if (Values.TryNumber(a, out var x) && Values.TryNumber(b, out var y))
                return a is double || b is double || (a is string s1 && s1.Contains('.')) || (b is string s2 && s2.Contains('.')) ? x + y : (object)(long)(x + y);
            return S(a) + S(b);
        }
        if (a is long la && b is long lb) return la + lb;
        return D(a) + D(b);
    }

    static object ConvertTo(string type, object v, int style, int scale = -1)
    {
        if (N(v)) return null;
        var t = TType.FromDecl(type);
        if (t.Kind == TK.NVarChar)
        {
            string r;
            if (style >= 0 && v is string && Values.TryDate(v, out var d))
                r = d.ToString(style switch
                {
                    101 => "MM/dd/yyyy", 103 => "dd/MM/yyyy", 104 => "dd.MM.yyyy", 105 => "dd-MM-yyyy", 111 => "yyyy/MM/dd", 112 => "yyyyMMdd",
                    108 => "HH:mm:ss", 120 => "yyyy-MM-dd HH:mm:ss", 121 => "yyyy-MM-dd HH:mm:ss.fff", 23 => "yyyy-MM-dd", 126 => "yyyy-MM-ddTHH:mm:ss.fff",
                    _ => "yyyy-MM-dd HH:mm:ss"
                }, CultureInfo.InvariantCulture);
            else if (scale >= 0 && Values.TryNumber(v, out var num) && v is not string)
                r = Math.Round((decimal)num, scale, MidpointRounding.AwayFromZero).ToString("F" + scale, CultureInfo.InvariantCulture);
            else r = S(v);
            var m = Regex.Match(type, @"\(\s*(\d+)\s*\)");
            int len = m.Success ? int.Parse(m.Groups[1].Value) : 30;
            return r.Length > len ? r[..len] : r;
        }
        if (t.Kind == TK.DateTime && type.TrimStart().StartsWith("date", StringComparison.OrdinalIgnoreCase) && !type.TrimStart().StartsWith("datetime", StringComparison.OrdinalIgnoreCase) && Values.TryDate(v, out var day))
            return Values.FormatDate(day.Date);
        if (t.Kind is TK.Float or TK.Int or TK.BigInt or TK.SmallInt or TK.TinyInt or TK.Decimal or TK.Money && v is string ds && !Values.TryNumber(ds, out _) && Values.TryDate(ds, out var asDate))
            return Values.Coerce((asDate - new DateTime(1900, 1, 1)).TotalDays, t);
        if (t.Kind == TK.DateTime && v is string s && style is 103 or 105 or 104 &&
            DateTime.TryParseExact(s.Trim(), new[] { "dd/MM/yyyy", "dd-MM-yyyy", "dd.MM.yyyy", "dd/MM/yyyy HH:mm:ss" }, CultureInfo.InvariantCulture, DateTimeStyles.None, out var dd))
            return Values.FormatDate(dd);
        return Values.Coerce(v, t);
    }

    static string Part(string p) => p.ToLowerInvariant() switch
    {
        "yy" or "yyyy" or "year" => "year", "mm" or "m" or "month" => "month", "dd" or "d" or "day" or "dy" or "y" or "dayofyear" => "day",
        "hh" or "hour" => "hour", "mi" or "n" or "minute" => "minute", "ss" or "s" or "second" => "second", "wk" or "ww" or "week" => "week",
        "qq" or "q" or "quarter" => "quarter", "dw" or "weekday" => "weekday", "ms" or "millisecond" => "millisecond", var x => x
    };

    static object DateDiff(string part, DateTime a, DateTime b) => Part(part) switch
    {
        "year" => (long)(b.Year - a.Year),
        "quarter" => (long)((b.Year - a.Year) * 4 + (b.Month - 1) / 3 - (a.Month - 1) / 3),
        "month" => (long)((b.Year - a.Year) * 12 + b.Month - a.Month),
        "week" => (long)Math.Floor(((b.Date.AddDays(-(int)b.DayOfWeek)) - a.Date.AddDays(-(int)a.DayOfWeek)).TotalDays / 7),
        "day" => (long)(b.Date - a.Date).TotalDays,
        "hour" => (long)((b.Date.AddHours(b.Hour) - a.Date.AddHours(a.Hour)).TotalHours),
        "minute" => (long)Math.Floor((Trunc(b, TimeSpan.TicksPerMinute) - Trunc(a, TimeSpan.TicksPerMinute)).TotalMinutes),
        "second" => (long)Math.Floor((Trunc(b, TimeSpan.TicksPerSecond) - Trunc(a, TimeSpan.TicksPerSecond)).TotalSeconds),
        _ => (long)(b - a).TotalMilliseconds
    };

    static DateTime Trunc(DateTime d, long ticks) => new(d.Ticks - d.Ticks % ticks);

    static DateTime DateAdd(string part, double n, DateTime d) => Part(part) switch
    {
        "year" => d.AddYears((int)n), "quarter" => d.AddMonths(3 * (int)n), "month" => d.AddMonths((int)n), "week" => d.AddDays(7 * (int)n),
        "day" or "weekday" => d.AddDays((int)n), "hour" => d.AddHours((int)n), "minute" => d.AddMinutes((int)n), "second" => d.AddSeconds((int)n),
        _ => d.AddMilliseconds(n)
    };

    static object DatePart(string part, DateTime d) => Part(part) switch
    {
        "year" => (long)d.Year, "quarter" => (long)((d.Month - 1) / 3 + 1), "month" => (long)d.Month, "day" => (long)d.Day,
        "hour" => (long)d.Hour, "minute" => (long)d.Minute, "second" => (long)d.Second, "weekday" => (long)d.DayOfWeek + 1,
        "week" => (long)CultureInfo.InvariantCulture.Calendar.GetWeekOfYear(d, CalendarWeekRule.FirstDay, DayOfWeek.Sunday),
        _ => (long)d.Millisecond
    };
}
