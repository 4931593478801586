// SQL Server stand-in: the TDS 7.4 wire protocol (PRELOGIN, LOGIN7, SQL batch, RPC, transaction
// manager requests, attention) and the token stream written back to the client.
using System.Net.Sockets;
using System.Numerics;
using System.Text;

namespace SqlServerStandIn;

public sealed class TdsConnection
{
    const int PacketSize = 4096;
    readonly Server server;
    readonly TcpClient client;
    readonly NetworkStream net;
    Session session;
    string loginCatalog;

    public TdsConnection(Server server, TcpClient client) { this.server = server; this.client = client; net = client.GetStream(); }

    public void Run()
    {
        try
        {
            while (true)
            {
                var (type, status, payload) = ReadMessage();
                if (type < 0) break;
                var w = new TokenWriter();
                lock (server.Lock)
                {
                    if ((status & 0x08) != 0 && session != null) session.Reset(loginCatalog);
                    switch (type)
                    {
                        case 0x12: Send(0x04, PreLoginReply()); continue;
                        case 0x10: Login(payload, w); break;
                        case 0x01: { SkipHeaders(payload, out var text); session.Batch(text, w); break; }
                        case 0x03: Rpc(payload, w); break;
                        case 0x0E: TransactionRequest(payload, w); break;
                        case 0x06: w.Done(0xFD, 0x20, 0, 0); break;
                        default: w.Error(new SqlError(0, "Unsupported TDS request " + type)); w.Done(0xFD, 2, 0, 0); break;
                    }
                }
                Send(0x04, w.ToArray());
            }
        }
        catch (IOException) { }
        catch (Exception e) { Console.Error.WriteLine(e); }
        finally
        {
            lock (server.Lock) session?.Close();
            client.Close();
        }
    }

    (int type, int status, byte[] payload) ReadMessage()
    {
        var ms = new MemoryStream();
        int type = -1, status, flags = 0;
        var h = new byte[8];
        do
        {
            if (!ReadExact(h, 8)) return (-1, 0, null);
            type = h[0]; status = h[1];
            flags |= status;
            int len = (h[2] << 8) | h[3];
            var body = new byte[len - 8];
            if (!ReadExact(body, body.Length)) return (-1, 0, null);
            ms.Write(body);
        } while ((status & 0x01) == 0);
        return (type, flags, ms.ToArray());
    }

    bool ReadExact(byte[] b, int n)
    {
        int got = 0;
        while (got < n) { int r = net.Read(b, got, n - got); if (r <= 0) return false; got += r; }
        return true;
    }

    void Send(byte type, byte[] data)
    {
        int off = 0; byte id = 1;
        do
        {
            int n = Math.Min(PacketSize - 8, data.Length - off);
            var p = new byte[n + 8];
            p[0] = type; p[1] = (byte)(off + n >= data.Length ? 1 : 0);
            p[2] = (byte)((n + 8) >> 8); p[3] = (byte)(n + 8); p[6] = id++;
            Buffer.BlockCopy(data, off, p, 8, n);
            net.Write(p);
            off += n;
        } while (off < data.Length);
    }

    static byte[] PreLoginReply()
    {
        // VERSION, ENCRYPTION (NOT_SUP), INSTOPT, MARS; terminator.
        byte[][] vals = { new byte[] { 15, 0, 0x07, 0xD0, 0, 0 }, new byte[] { 2 }, new byte[] { 0 }, new byte[] { 0 } };
        byte[] ids = { 0, 1, 2, 4 };
        var ms = new MemoryStream();
        int off = ids.Length * 5 + 1;
        foreach (var (id, v) in ids.Zip(vals))
        {
            ms.WriteByte(id); ms.WriteByte((byte)(off >> 8)); ms.WriteByte((byte)off);
            ms.WriteByte(0); ms.WriteByte((byte)v.Length); off += v.Length;
        }
        ms.WriteByte(0xFF);
        foreach (var v in vals) ms.Write(v);
        return ms.ToArray();
    }

    void Login(byte[] p, TokenWriter w)
    {
        string Field(int at) { int o = BitConverter.ToUInt16(p, at), n = BitConverter.ToUInt16(p, at + 2); return Encoding.Unicode.GetString(p, o, n * 2); }
        string db = Field(68);
        loginCatalog = db.Length == 0 ? "master" : db;
        try { session = new Session(server, loginCatalog); }
        catch (SqlError e)
        {
            w.Error(new SqlError(4060, $"Cannot open database \"{loginCatalog}\" requested by the login. {e.Message}", 11));
            w.Done(0xFD, 2, 0, 0);
            return;
        }
        w.EnvChange(1, loginCatalog, "master");
        w.EnvChangeBytes(7, Tds.Collation, []);
        w.EnvChange(2, "us_english", "");
        w.LoginAck();
        w.EnvChange(4, PacketSize.ToString(), PacketSize.ToString());
        w.Done(0xFD, 0, 0, 0);
    }

    /// <summary>Skips ALL_HEADERS; for a batch returns its text.</summary>
    static int SkipHeaders(byte[] p, out string text)
    {
        int total = BitConverter.ToInt32(p, 0);
        text = Encoding.Unicode.GetString(p, total, p.Length - total);
        return total;
    }

    void TransactionRequest(byte[] p, TokenWriter w)
    {
        int at = SkipHeaders(p, out _);
        int req = BitConverter.ToUInt16(p, at);
        try
        {
            switch (req)
            {
                case 5: w.EnvChangeBytes(8, session.BeginClientTransaction(), []); break;
                case 7: { var d = session.Descriptor; session.EndClientTransaction(true); w.EnvChangeBytes(9, [], d); break; }
                case 8: { var d = session.Descriptor; session.EndClientTransaction(false); w.EnvChangeBytes(10, [], d); break; }
            }
            w.Done(0xFD, 0, 0, 0);
        }
        catch (SqlError e) { w.Error(e); w.Done(0xFD, 2, 0, 0); }
    }

    void Rpc(byte[] p, TokenWriter w)
    {
        var r = new BinaryReader(new MemoryStream(p), Encoding.Unicode);
        r.BaseStream.Position = SkipHeaders(p, out _);
        int nameLen = r.ReadUInt16();
        string name = nameLen == 0xFFFF ? ProcIdName(r.ReadUInt16()) : new string(r.ReadChars(nameLen));
        r.ReadUInt16(); // option flags
        var args = new List<RpcParam>();
        while (r.BaseStream.Position < p.Length)
        {
            int pb = p[r.BaseStream.Position];
            if (pb == 0x80 || pb == 0xFF) break;
            var prm = new RpcParam { Name = new string(r.ReadChars(r.ReadByte())) };
            prm.Output = (r.ReadByte() & 1) != 0;
            prm.Type = Tds.ReadTypeInfo(r);
            prm.Value = Tds.ReadValue(r, prm.Type);
            args.Add(prm);
        }
        session.Rpc(name, args, w);
    }

    static string ProcIdName(int id) => id switch
    {
        10 => "sp_executesql", 13 => "sp_prepexec", 12 => "sp_execute", 11 => "sp_prepare", 15 => "sp_unprepare", _ => "sp_" + id
    };
}

public sealed class RpcParam
{
    public string Name;
    public bool Output;
    public TdsType Type;
    public object Value;
}

/// <summary>A parameter's TYPE_INFO as the client sent it.</summary>
public sealed class TdsType
{
    public byte Code;
    public int Length;
    public byte Precision, Scale;
    public TType ToTType() => Code switch
    {
        0x26 or 0x38 or 0x30 or 0x34 => Length == 8 ? TType.BigInt : Length == 2 ? new TType(TK.SmallInt) : Length == 1 ? new TType(TK.TinyInt) : TType.Int,
        0x7F => TType.BigInt,
        0x68 or 0x32 => TType.Bit,
        0x6D or 0x3B or 0x3E => TType.Float,
        0x6E or 0x3C or 0x7A => TType.Money,
        0x6A or 0x6C => new TType(TK.Decimal, Precision, Scale),
        0x6F or 0x3D or 0x3A or 0x28 or 0x2A or 0x2B or 0x29 => TType.DateTime,
        0xA5 or 0xAD or 0x22 => TType.VarBinary,
        _ => TType.NVarChar
    };
}

public static class Tds
{
    public static readonly byte[] Collation = { 0x09, 0x04, 0xD0, 0x00, 0x34 }; // SQL_Latin1_General_CP1_CI_AS
    static readonly DateTime Base1900 = new(1900, 1, 1);

    public static TdsType ReadTypeInfo(BinaryReader r)
    {
        var t = new TdsType { Code = r.ReadByte() };
        switch (t.Code)
        {
            case 0x26: case 0x68: case 0x6D: case 0x6E: case 0x6F: case 0x24: t.Length = r.ReadByte(); break;
            case 0x6A: case 0x6C: t.Length = r.ReadByte(); t.Precision = r.ReadByte(); t.Scale = r.ReadByte(); break;
            case 0xE7: case 0xA7: case 0xEF: case 0xAF: t.Length = r.ReadUInt16(); r.ReadBytes(5); break;
            case 0xA5: case 0xAD: t.Length = r.ReadUInt16(); break;
            case 0x22: t.Length = r.ReadInt32(); break;
            case 0x23: case 0x63: t.Length = r.ReadInt32(); r.ReadBytes(5); break;
            case 0x29: case 0x2A: case 0x2B: t.Scale = r.ReadByte(); break;
            case 0x28: break;
            case 0x30: t.Length = 1; break;
            case 0x34: t.Length = 2; break;
            case 0x38: case 0x3B: case 0x7A: case 0x3A: t.Length = 4; break;
            case 0x7F: case 0x3E: case 0x3C: case 0x3D: t.Length = 8; break;
            case 0x32: t.Length = 1; break;
            default: throw new SqlError(0, $"Unsupported parameter type 0x{t.Code:X2}");
        }
        return t;
    }

    public static object ReadValue(BinaryReader r, TdsType t)
    {
        switch (t.Code)
        {
            case 0x30: case 0x34: case 0x38: case 0x7F: case 0x32: case 0x3B: case 0x3E: case 0x3C: case 0x3D: case 0x7A: case 0x3A:
                return Fixed(r, t.Code, t.Length);
            case 0x26: case 0x68: case 0x6D: case 0x6E: case 0x6F:
                {
                    int n = r.ReadByte();
                    if (n == 0) return null;
                    byte code = t.Code switch { 0x26 => n switch { 1 => 0x30, 2 => 0x34, 4 => 0x38, _ => 0x7F }, 0x68 => 0x32, 0x6D => n == 4 ? (byte)0x3B : (byte)0x3E, 0x6E => n == 4 ? (byte)0x7A : (byte)0x3C, _ => n == 4 ? (byte)0x3A : (byte)0x3D };
                    return Fixed(r, code, n);
                }
            case 0x6A: case 0x6C:
                {
                    int n = r.ReadByte();
                    if (n == 0) return null;
                    bool pos = r.ReadByte() == 1;
                    var mag = new BigInteger(r.ReadBytes(n - 1), isUnsigned: true, isBigEndian: false);
                    decimal d = (decimal)mag / (decimal)BigInteger.Pow(10, t.Scale);
                    return pos ? d : -d;
                }
            case 0x24: { int n = r.ReadByte(); return n == 0 ? null : new Guid(r.ReadBytes(16)).ToString(); }
            case 0xE7: case 0xEF: case 0xA7: case 0xAF: case 0xA5: case 0xAD:
                {
                    byte[] b;
                    if (t.Length == 0xFFFF) b = ReadPlp(r);
                    else { int n = r.ReadUInt16(); b = n == 0xFFFF ? null : r.ReadBytes(n); }
                    if (b == null) return null;
                    if (t.Code == 0xE7 || t.Code == 0xEF) return Encoding.Unicode.GetString(b);
                    if (t.Code == 0xA7 || t.Code == 0xAF) return Encoding.Latin1.GetString(b);
                    return b;
                }
            case 0x22: case 0x23: case 0x63:
                {
                    int n = r.ReadInt32();
                    if (n < 0) return null;
                    var b = r.ReadBytes(n);
                    return t.Code == 0x22 ? b : t.Code == 0x63 ? Encoding.Unicode.GetString(b) : Encoding.Latin1.GetString(b);
                }
            case 0x28:
                {
                    int n = r.ReadByte();
                    if (n == 0) return null;
                    var b = r.ReadBytes(3);
                    return DateTime.MinValue.AddDays(b[0] | b[1] << 8 | b[2] << 16);
                }
            case 0x29: case 0x2A: case 0x2B:
                {
                    int n = r.ReadByte();
                    if (n == 0) return null;
                    var b = r.ReadBytes(n);
                    int tl = t.Scale <= 2 ? 3 : t.Scale <= 4 ? 4 : 5;
                    ulong ticks = 0;
                    for (int i = tl - 1; i >= 0; i--) ticks = ticks << 8 | b[i];
                    var time = TimeSpan.FromTicks((long)(ticks * (ulong)Math.Pow(10, 7 - t.Scale)));
                    if (t.Code == 0x29) return DateTime.MinValue.Add(time).AddYears(1899);
                    var date = DateTime.MinValue.AddDays(b[tl] | b[tl + 1] << 8 | b[tl + 2] << 16);
                    return date.Add(time);
                }
        }
        throw new SqlError(0, $"Unsupported parameter type 0x{t.Code:X2}");
    }

    static object Fixed(BinaryReader r, byte code, int n) => code switch
    {
        0x30 => (long)r.ReadByte(),
        0x34 => (long)r.ReadInt16(),
        0x38 => (long)r.ReadInt32(),
        0x7F => r.ReadInt64(),
        0x32 => (long)r.ReadByte(),
        0x3B => (double)r.ReadSingle(),
        0x3E => r.ReadDouble(),
        0x3C => (decimal)(((long)r.ReadInt32() << 32) | r.ReadUInt32()) / 10000m,
        0x7A => r.ReadInt32() / 10000m,
        0x3D => Base1900.AddDays(r.ReadInt32()).AddMilliseconds(Math.Round(r.ReadUInt32() / 0.3)),
        0x3A => Base1900.AddDays(r.ReadUInt16()).AddMinutes(r.ReadUInt16()),
        _ => throw new SqlError(0, "bad fixed type")
    };

    static byte[] ReadPlp(BinaryReader r)
    {
        ulong total = r.ReadUInt64();
        if (total == ulong.MaxValue) return null;
        var ms = new MemoryStream();
        for (uint n; (n = r.ReadUInt32()) != 0;) ms.Write(r.ReadBytes((int)n));
        return ms.ToArray();
    }
}

/// <summary>The tokens of one reply.</summary>
public sealed class TokenWriter
{
    readonly MemoryStream ms = new();
    readonly BinaryWriter w;
    public bool Quiet;
    public TokenWriter() { w = new BinaryWriter(ms, Encoding.Unicode); }
    public byte[] ToArray() => ms.ToArray();

    void BVar(string s) { w.Write((byte)s.Length); w.Write(Encoding.Unicode.GetBytes(s)); }
    void UsVar(string s) { w.Write((ushort)s.Length); w.Write(Encoding.Unicode.GetBytes(s)); }

    public void Done(byte token, ushort status, ushort curCmd, long count)
    {
        if (Quiet) return;
        w.Write(token); w.Write(status); w.Write(curCmd); w.Write(count);
    }

    public void EnvChange(byte type, string nv, string ov)
    {
        var b = new MemoryStream(); var bw = new BinaryWriter(b);
        bw.Write(type);
        bw.Write((byte)nv.Length); bw.Write(Encoding.Unicode.GetBytes(nv));
        bw.Write((byte)ov.Length); bw.Write(Encoding.Unicode.GetBytes(ov));
        w.Write((byte)0xE3); w.Write((ushort)b.Length); w.Write(b.ToArray());
    }

    public void EnvChangeBytes(byte type, byte[] nv, byte[] ov)
    {
        w.Write((byte)0xE3); w.Write((ushort)(3 + nv.Length + ov.Length)); w.Write(type);
        w.Write((byte)nv.Length); w.Write(nv); w.Write((byte)ov.Length); w.Write(ov);
    }

    public void LoginAck()
    {
        const string prog = "Microsoft SQL Server";
        w.Write((byte)0xAD); w.Write((ushort)(1 + 4 + 1 + prog.Length * 2 + 4));
        w.Write((byte)1); w.Write(new byte[] { 0x74, 0, 0, 4 });
        BVar(prog); w.Write(new byte[] { 15, 0, 0x07, 0xD0 });
    }

    public void Error(SqlError e) => Message(0xAA, e.Number, e.Class, e.Message, e.Proc);
    public void Info(string msg) { if (!Quiet) Message(0xAB, 0, 0, msg, ""); }

    void Message(byte token, int number, byte cls, string msg, string proc)
    {
        proc ??= "";
        const string srv = "SQLSTANDIN";
        w.Write(token);
        w.Write((ushort)(4 + 1 + 1 + 2 + msg.Length * 2 + 1 + srv.Length * 2 + 1 + proc.Length * 2 + 4));
        w.Write(number); w.Write((byte)1); w.Write(cls);
        UsVar(msg); BVar(srv); BVar(proc); w.Write(1);
    }

    public void ReturnStatus(int v) { w.Write((byte)0x79); w.Write(v); }

    public void ReturnValue(int ordinal, string name, TType t, object v)
    {
        w.Write((byte)0xAC); w.Write((ushort)ordinal); BVar(name); w.Write((byte)1);
        w.Write(0); w.Write((ushort)1);
        TypeInfo(t, false);
        Value(t, v, false);
    }

    public void Result(string[] names, TType[] types, List<object[]> rows)
    {
        if (Quiet) return;
        // Converted before anything is written, so a failed conversion leaves no half row.
        rows = rows.Select(r => r.Select((v, i) => Values.ToClr(v, types[i])).ToArray()).ToList();
        var plp = new bool[types.Length];
        for (int i = 0; i < types.Length; i++)
            plp[i] = types[i].Kind == TK.VarBinary || types[i].Kind == TK.NVarChar && rows.Any(r => r[i] is string s && s.Length > 4000);
        w.Write((byte)0x81); w.Write((ushort)names.Length);
        for (int i = 0; i < names.Length; i++)
        {
            w.Write(0); w.Write((ushort)1);
            TypeInfo(types[i], plp[i]);
            BVar(names[i]);
        }
        foreach (var row in rows)
        {
            w.Write((byte)0xD1);
            for (int i = 0; i < row.Length; i++) Value(types[i], row[i], plp[i]);
        }
    }

    static int DecLen(int p) => p <= 9 ? 5 : p <= 19 ? 9 : p <= 28 ? 13 : 17;

    void TypeInfo(TType t, bool plp)
    {
        switch (t.Kind)
        {
            case TK.Int: w.Write((byte)0x26); w.Write((byte)4); break;
            case TK.SmallInt: w.Write((byte)0x26); w.Write((byte)2); break;
            case TK.TinyInt: w.Write((byte)0x26); w.Write((byte)1); break;
            case TK.BigInt: w.Write((byte)0x26); w.Write((byte)8); break;
            case TK.Bit: w.Write((byte)0x68); w.Write((byte)1); break;
            case TK.Float: w.Write((byte)0x6D); w.Write((byte)8); break;
            case TK.Money: w.Write((byte)0x6E); w.Write((byte)8); break;
            case TK.DateTime: w.Write((byte)0x6F); w.Write((byte)8); break;
            case TK.Decimal: w.Write((byte)0x6A); w.Write((byte)DecLen(t.Prec)); w.Write((byte)t.Prec); w.Write((byte)t.Scale); break;
            case TK.NVarChar: w.Write((byte)0xE7); w.Write((ushort)(plp ? 0xFFFF : 8000)); w.Write(Tds.Collation); break;
            case TK.VarBinary: w.Write((byte)0xA5); w.Write((ushort)0xFFFF); break;
        }
    }

    void Value(TType t, object v, bool plp)
    {
        v = Values.ToClr(v, t);  // a no-op on values already converted
        if (v == null)
        {
            if (plp) w.Write(ulong.MaxValue);
            else if (t.Kind == TK.NVarChar) w.Write((ushort)0xFFFF);
            else w.Write((byte)0);
            return;
        }
        switch (t.Kind)
        {
            case TK.Int: w.Write((byte)4); w.Write((int)v); break;
            case TK.SmallInt: w.Write((byte)2); w.Write((short)v); break;
            case TK.TinyInt: w.Write((byte)1); w.Write((byte)v); break;
            case TK.BigInt: w.Write((byte)8); w.Write((long)v); break;
            case TK.Bit: w.Write((byte)1); w.Write((bool)v ? (byte)1 : (byte)0); break;
            case TK.Float: w.Write((byte)8); w.Write((double)v); break;
            case TK.Money:
                {
                    long m = (long)Math.Round((decimal)v * 10000m, MidpointRounding.AwayFromZero);
                    w.Write((byte)8); w.Write((int)(m >> 32)); w.Write((uint)m); break;
                }
            case TK.DateTime:
                {
                    var d = (DateTime)v;
                    if (d < new DateTime(1753, 1, 1)) d = new DateTime(1753, 1, 1);
                    int days = (d.Date - new DateTime(1900, 1, 1)).Days;
                    uint ticks = (uint)Math.Min(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3), 25919999);
                    w.Write((byte)8); w.Write(days); w.Write(ticks); break;
                }
            case TK.Decimal:
                {
                    var d = Math.Round((decimal)v, t.Scale, MidpointRounding.AwayFromZero);
                    var mag = BigInteger.Abs(new BigInteger(d * (decimal)Math.Pow(10, t.Scale)));
                    int len = DecLen(t.Prec);
                    var b = new byte[len - 1];
                    var mb = mag.ToByteArray(isUnsigned: true, isBigEndian: false);
                    Array.Copy(mb, b, Math.Min(mb.Length, b.Length));
                    w.Write((byte)len); w.Write(d < 0 ? (byte)0 : (byte)1); w.Write(b); break;
                }
            case TK.NVarChar:
                {
                    var b = Encoding.Unicode.GetBytes((string)v);
                    if (plp) Plp(b); else { w.Write((ushort)b.Length); w.Write(b); }
                    break;
                }
            case TK.VarBinary: Plp((byte[])v); break;
        }
    }

    void Plp(byte[] b)
    {
        w.Write((ulong)b.Length);
        if (b.Length > 0) { w.Write(b.Length); w.Write(b); }
        w.Write(0);
    }
}

public sealed class SqlError : Exception
{
    public readonly int Number;
    public readonly byte Class;
    public string Proc;
    public SqlError(int number, string message, byte cls = 16) : base(message) { Number = number; Class = cls; }
}
