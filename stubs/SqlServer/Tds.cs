// SQL Server stand-in (stubs/SqlServer), TDS 7.4 wire protocol: packets, PRELOGIN/LOGIN7/RPC
// request parsing and the response tokens (LOGINACK, ENVCHANGE, COLMETADATA, ROW, DONE, ERROR).
using System.Numerics;
using System.Text;
using NpgsqlTypes;

namespace SqlServerStandIn;

sealed class TdsError(int number, string message) : Exception(message)
{
    public int Number { get; } = number;
}

sealed class RpcParam
{
    public string Name;
    public NpgsqlDbType Type;
    public object Value;   // null for NULL
}

// reads whole messages (packets up to EOM) and writes responses as packets
sealed class TdsConn(Stream s)
{
    byte packetId;

    public (byte Type, byte Status, byte[] Data)? Read()
    {
        var ms = new MemoryStream();
        var h = new byte[8];
        byte type = 0, status = 0;
        for (bool first = true; ; first = false)
        {
            if (!Fill(h)) return null;
            var body = new byte[(h[2] << 8 | h[3]) - 8];
            if (!Fill(body)) return null;
            if (first) { type = h[0]; status = h[1]; }
            ms.Write(body);
            if ((h[1] & 1) != 0) return (type, status, ms.ToArray());
        }
    }

    bool Fill(byte[] b)
    {
        for (int o = 0, n; o < b.Length; o += n)
            if ((n = s.Read(b, o, b.Length - o)) <= 0) return false;
        return true;
    }

    public void Send(byte type, byte[] data)
    {
        const int max = 4096 - 8;
        int off = 0;
        do
        {
            int n = Math.Min(max, data.Length - off);
            bool last = off + n >= data.Length;
            // Every header carries SPID 51 and packets are cut at 4096 bytes, whereas SQL Server
            // gives each session its own SPID and uses the negotiated packet size.
            s.Write([type, (byte)(last ? 1 : 0), (byte)((n + 8) >> 8), (byte)(n + 8), 0, 51, ++packetId, 0]);
            s.Write(data, off, n);
            off += n;
        } while (off < data.Length);
        s.Flush();
    }
}

static class Tds
{
    public static readonly byte[] Collation = [0x09, 0x04, 0xD0, 0x00, 0x34];   // SQL_Latin1_General_CP1_CI_AS
    public const ushort DoneMore = 0x01, DoneError = 0x02, DoneCount = 0x10, DoneAttn = 0x20;

    public static byte[] PreloginResponse()
    {
        // options: VERSION (6 bytes), ENCRYPTION = ENCRYPT_NOT_SUP, INSTOPT = 0, MARS = 0
        byte[] data = [15, 0, 0x07, 0xD0, 0, 0, 2, 0, 0];
        (byte Tok, int Len)[] opts = [(0, 6), (1, 1), (2, 1), (4, 1)];
        var r = new List<byte>();
        int off = opts.Length * 5 + 1;
        foreach (var (tok, len) in opts) { r.AddRange([tok, (byte)(off >> 8), (byte)off, 0, (byte)len]); off += len; }
        r.Add(0xFF);
        r.AddRange(data);
        return r.ToArray();
    }

    public static (string Db, int PacketSize) ParseLogin(byte[] d)
    {
        int off = BitConverter.ToUInt16(d, 68), len = BitConverter.ToUInt16(d, 70);
        return (Encoding.Unicode.GetString(d, off, len * 2), BitConverter.ToInt32(d, 8));
    }

    public static string ParseBatch(byte[] d)
    {
        int skip = d.Length >= 4 ? BitConverter.ToInt32(d, 0) : 0;   // ALL_HEADERS
        if (skip < 4 || skip > d.Length) skip = 0;
        return Encoding.Unicode.GetString(d, skip, d.Length - skip);
    }

    // RPC request: procedure name or id, then its parameters (only the first RPC of a message)
    public static (string Proc, List<RpcParam> Params) ParseRpc(byte[] d)
    {
        var r = new Reader(d) { Pos = BitConverter.ToInt32(d, 0) };
        int nameLen = r.U16();
        string proc = nameLen == 0xFFFF ? "#" + r.U16() : r.Str(nameLen);
        r.U16();   // option flags
        var ps = new List<RpcParam>();
        while (r.Pos < d.Length && d[r.Pos] is not (0x80 or 0xFE or 0xFF))
        {
            var p = new RpcParam { Name = r.Str(r.U8()).ToLowerInvariant() };
            r.U8();   // status flags
            (p.Type, p.Value) = ReadValue(r);
            ps.Add(p);
        }
        return (proc, ps);
    }

    public static readonly DateTime Base1900 = new(1900, 1, 1);

    static (NpgsqlDbType, object) ReadValue(Reader r)
    {
        byte t = r.U8();
        switch (t)
        {
            case 0x1F: return (NpgsqlDbType.Unknown, null);
            case 0x30: return (NpgsqlDbType.Smallint, (short)r.U8());
            case 0x32: return (NpgsqlDbType.Boolean, r.U8() != 0);
            case 0x34: return (NpgsqlDbType.Smallint, r.I16());
            case 0x38: return (NpgsqlDbType.Integer, r.I32());
            case 0x7F: return (NpgsqlDbType.Bigint, r.I64());
            case 0x3B: return (NpgsqlDbType.Real, r.F32());
            case 0x3E: return (NpgsqlDbType.Double, r.F64());
            case 0x3C: return (NpgsqlDbType.Numeric, Money(r, 8));
            case 0x7A: return (NpgsqlDbType.Numeric, Money(r, 4));
            case 0x3D: return (NpgsqlDbType.Timestamp, DateTime8(r));
            case 0x3A: return (NpgsqlDbType.Timestamp, Base1900.AddDays(r.U16()).AddMinutes(r.U16()));
            case 0x26 or 0x68 or 0x6D or 0x6E or 0x6F or 0x24:
            {
                int max = r.U8(), len = r.U8();
                NpgsqlDbType type = t switch
                {
                    0x26 => max switch { 1 or 2 => NpgsqlDbType.Smallint, 4 => NpgsqlDbType.Integer, _ => NpgsqlDbType.Bigint },
                    0x68 => NpgsqlDbType.Boolean,
                    0x6D => max == 4 ? NpgsqlDbType.Real : NpgsqlDbType.Double,
                    0x6E => NpgsqlDbType.Numeric,
                    0x6F => NpgsqlDbType.Timestamp,
                    _ => NpgsqlDbType.Unknown,
                };
                if (len == 0) return (type, null);
                object v = (t, len) switch
                {
                    (0x26, 1) => (short)r.U8(),
                    (0x26, 2) => r.I16(),
                    (0x26, 4) => r.I32(),
                    (0x26, _) => r.I64(),
                    (0x68, _) => r.U8() != 0,
                    (0x6D, 4) => r.F32(),
                    (0x6D, _) => r.F64(),
                    (0x6E, _) => Money(r, len),
                    (0x6F, 4) => Base1900.AddDays(r.U16()).AddMinutes(r.U16()),
                    (0x6F, _) => DateTime8(r),
                    _ => new Guid(r.Bytes(16)).ToString(),
                };
                return (type, v);
            }
            case 0x6A or 0x6C:
            {
                r.U8(); r.U8();
                int scale = r.U8(), len = r.U8();
                if (len == 0) return (NpgsqlDbType.Numeric, null);
                bool neg = r.U8() == 0;
                var m = new byte[16];
                Array.Copy(r.Bytes(len - 1), m, len - 1);
                return (NpgsqlDbType.Numeric, new decimal(BitConverter.ToInt32(m, 0), BitConverter.ToInt32(m, 4), BitConverter.ToInt32(m, 8), neg, (byte)scale));
            }
            case 0x28:
                return r.U8() == 0 ? (NpgsqlDbType.Date, null) : (NpgsqlDbType.Date, DateTime.MinValue.AddDays(r.UInt(3)));
            case 0x29 or 0x2A or 0x2B:
            {
                int scale = r.U8(), len = r.U8();
                var type = t switch { 0x29 => NpgsqlDbType.Time, 0x2A => NpgsqlDbType.Timestamp, _ => NpgsqlDbType.TimestampTz };
                if (len == 0) return (type, null);
                int tlen = len - (t == 0x29 ? 0 : 3) - (t == 0x2B ? 2 : 0);
                var time = TimeSpan.FromTicks(r.UInt(tlen) * (long)Math.Pow(10, 7 - scale));
                if (t == 0x29) return (type, time);
                var dt = DateTime.MinValue.AddDays(r.UInt(3)) + time;
                if (t == 0x2A) return (type, dt);
                r.I16();   // offset: the value itself is UTC
                return (type, DateTime.SpecifyKind(dt, DateTimeKind.Utc));
            }
            case 0xA5 or 0xAD or 0xA7 or 0xAF or 0xE7 or 0xEF:
            {
                int max = r.U16();
                if (t is 0xA7 or 0xAF or 0xE7 or 0xEF) r.Bytes(5);   // collation
                byte[] b = max == 0xFFFF ? r.Plp() : r.U16Bytes();
                return t is 0xA5 or 0xAD ? (NpgsqlDbType.Bytea, b) : (NpgsqlDbType.Unknown, Text(t, b));
            }
            case 0x22 or 0x23 or 0x63:
            {
                r.I32();
                if (t != 0x22) r.Bytes(5);
                int len = r.I32();
                byte[] b = len < 0 ? null : r.Bytes(len);
                return t == 0x22 ? (NpgsqlDbType.Bytea, b) : (NpgsqlDbType.Unknown, Text(t, b));
            }
            case 0xF1:
                if (r.U8() != 0) throw new TdsError(50000, "xml parameters with a schema are not supported");
                return (NpgsqlDbType.Unknown, Text(0xE7, r.Plp()));
            default:
                // Types not listed here, such as sql_variant, user-defined types and table-valued
                // parameters, raise this error, whereas SQL Server accepts them.
                throw new TdsError(50000, $"parameter type 0x{t:X2} is not supported by the stand-in");
        }
    }

    /// <summary>
    /// Non-Unicode text is always decoded as code page 1252, ignoring the collation sent with it,
    /// whereas SQL Server decodes by that collation.
    /// </summary>
    static string Text(byte t, byte[] b) =>
        b == null ? null : t is 0xE7 or 0xEF or 0x63 ? Encoding.Unicode.GetString(b) : Encoding.GetEncoding(1252).GetString(b);

    static decimal Money(Reader r, int len) =>
        len == 4 ? r.I32() / 10000m : (((long)r.I32() << 32) | r.U32()) / 10000m;

    static DateTime DateTime8(Reader r)
    {
        int days = r.I32();
        uint ticks = r.U32();
        return Base1900.AddDays(days).AddTicks((long)Math.Round(ticks * (TimeSpan.TicksPerSecond / 300.0)));
    }

    sealed class Reader(byte[] d)
    {
        public int Pos;
        public byte[] Bytes(int n) { var b = d.AsSpan(Pos, n).ToArray(); Pos += n; return b; }
        public byte U8() => d[Pos++];
        public int U16() { int v = BitConverter.ToUInt16(d, Pos); Pos += 2; return v; }
        public short I16() { var v = BitConverter.ToInt16(d, Pos); Pos += 2; return v; }
        public int I32() { var v = BitConverter.ToInt32(d, Pos); Pos += 4; return v; }
        public uint U32() { var v = BitConverter.ToUInt32(d, Pos); Pos += 4; return v; }
        public long I64() { var v = BitConverter.ToInt64(d, Pos); Pos += 8; return v; }
        public float F32() { var v = BitConverter.ToSingle(d, Pos); Pos += 4; return v; }
        public double F64() { var v = BitConverter.ToDouble(d, Pos); Pos += 8; return v; }
        public long UInt(int n) { long v = 0; for (int i = n - 1; i >= 0; i--) v = v << 8 | d[Pos + i]; Pos += n; return v; }
        public string Str(int chars) => Encoding.Unicode.GetString(Bytes(chars * 2));
        public byte[] U16Bytes() { int n = U16(); return n == 0xFFFF ? null : Bytes(n); }
        public byte[] Plp()
        {
            ulong total = (ulong)I64();
            if (total == ulong.MaxValue) return null;
            var ms = new MemoryStream();
            for (int n; (n = I32()) != 0;) ms.Write(Bytes(n));
            return ms.ToArray();
        }
    }
}

// builds a token stream for one response message
sealed class TokenWriter
{
    readonly MemoryStream ms = new();
    readonly BinaryWriter w;
    public TokenWriter() => w = new BinaryWriter(ms);
    public byte[] ToArray() => ms.ToArray();

    static void BVar(BinaryWriter b, string s) { b.Write((byte)s.Length); b.Write(Encoding.Unicode.GetBytes(s)); }

    void Token(byte tok, Action<BinaryWriter> body)
    {
        var sub = new MemoryStream();
        body(new BinaryWriter(sub));
        w.Write(tok);
        w.Write((ushort)sub.Length);
        w.Write(sub.ToArray());
    }

    public void EnvChange(byte type, string nv, string ov) => Token(0xE3, b => { b.Write(type); BVar(b, nv); BVar(b, ov); });
    // begin (8) gives the session's one transaction descriptor as the new value; commit (9) and rollback (10) as the old
    public void EnvTransaction(byte type) => Token(0xE3, b =>
    {
        b.Write(type);
        if (type != 8) b.Write((byte)0);
        b.Write((byte)8); b.Write(1L);
        if (type == 8) b.Write((byte)0);
    });
    public void EnvCollation() => Token(0xE3, b => { b.Write((byte)7); b.Write((byte)5); b.Write(Tds.Collation); b.Write((byte)0); });

    public void LoginAck() => Token(0xAD, b =>
    {
        b.Write((byte)1);
        // TDS 7.4 and version 15.0.2000 are reported whatever TDS version the client asked for.
        b.Write(new byte[] { 0x74, 0, 0, 4 });
        BVar(b, "Microsoft SQL Server");
        b.Write(new byte[] { 15, 0, 0x07, 0xD0 });
    });

    public void Error(int number, string msg, byte cls = 16) => Token(0xAA, b =>
    {
        b.Write(number); b.Write((byte)1); b.Write(cls);
        b.Write((ushort)msg.Length); b.Write(Encoding.Unicode.GetBytes(msg));
        BVar(b, "SQLSTANDIN"); BVar(b, ""); b.Write(1);
    });

    public void Done(byte tok, ushort status, ushort cmd, long count)
    {
        w.Write(tok); w.Write(status); w.Write(cmd); w.Write(count);
    }

    public void ReturnStatus(int v) { w.Write((byte)0x79); w.Write(v); }

    enum CK { I2, I4, I8, Bit, F4, F8, Dec, Dt, Dt2, Guid, Bin, BinMax, Str, StrMax }

    // one result set: COLMETADATA and ROWs; the column type follows the values' .NET type
    public void Result(string[] names, Type[] types, List<object[]> rows, int[] scales)
    {
        int n = names.Length;
        var kinds = new CK[n];
        for (int c = 0; c < n; c++)
        {
            var vals = rows.Select(r => r[c]).Where(v => v != null).ToList();
            var t = types[c];
            if (t == typeof(DateTime))
                foreach (var r in rows) if (r[c] is DateTime { Kind: DateTimeKind.Utc } u) r[c] = u.ToLocalTime();
            // Column types come from the .NET type of the values. Every integer column is
            // therefore intn, every string column nvarchar(4000) or nvarchar(max) and every
            // decimal column decimal(38), not the declared column types SQL Server reports.
            kinds[c] = t == typeof(short) || t == typeof(byte) ? CK.I2 : t == typeof(int) ? CK.I4 : t == typeof(long) ? CK.I8
                : t == typeof(bool) ? CK.Bit : t == typeof(float) ? CK.F4 : t == typeof(double) ? CK.F8
                : t == typeof(decimal) ? CK.Dec : t == typeof(Guid) ? CK.Guid
                : t == typeof(DateTime) ? (rows.All(r => r[c] is not DateTime d || d.Year >= 1753) ? CK.Dt : CK.Dt2)
                : t == typeof(byte[]) ? (vals.All(v => ((byte[])v).Length <= 8000) ? CK.Bin : CK.BinMax)
                : CK.Str;
            if (kinds[c] == CK.Str)
            {
                foreach (var r in rows)
                    if (r[c] != null && r[c] is not string) r[c] = Convert.ToString(r[c], System.Globalization.CultureInfo.InvariantCulture);
                if (rows.Any(r => r[c] is string s && s.Length > 4000)) kinds[c] = CK.StrMax;
            }
            if (kinds[c] == CK.Dec)
                scales[c] = Math.Min(38, Math.Max(scales[c], vals.Select(v => (int)((decimal.GetBits((decimal)v)[3] >> 16) & 0xFF)).DefaultIfEmpty(0).Max()));
        }
        w.Write((byte)0x81);
        w.Write((ushort)n);
        for (int c = 0; c < n; c++)
        {
            w.Write(0u);
            w.Write((ushort)0x0001);   // nullable
            switch (kinds[c])
            {
                case CK.I2: w.Write(new byte[] { 0x26, 2 }); break;
                case CK.I4: w.Write(new byte[] { 0x26, 4 }); break;
                case CK.I8: w.Write(new byte[] { 0x26, 8 }); break;
                case CK.Bit: w.Write(new byte[] { 0x68, 1 }); break;
                case CK.F4: w.Write(new byte[] { 0x6D, 4 }); break;
                case CK.F8: w.Write(new byte[] { 0x6D, 8 }); break;
                case CK.Dec: w.Write(new byte[] { 0x6C, 17, 38, (byte)scales[c] }); break;
                case CK.Dt: w.Write(new byte[] { 0x6F, 8 }); break;
                case CK.Dt2: w.Write(new byte[] { 0x2A, 7 }); break;
                case CK.Guid: w.Write(new byte[] { 0x24, 16 }); break;
                case CK.Bin or CK.BinMax: w.Write((byte)0xA5); w.Write((ushort)(kinds[c] == CK.Bin ? 8000 : 0xFFFF)); break;
                default: w.Write((byte)0xE7); w.Write((ushort)(kinds[c] == CK.Str ? 8000 : 0xFFFF)); w.Write(Tds.Collation); break;
            }
            BVar(w, names[c]);
        }
        foreach (var row in rows)
        {
            w.Write((byte)0xD1);
            for (int c = 0; c < n; c++) Value(kinds[c], row[c], scales[c]);
        }
    }

    void Value(CK k, object v, int scale)
    {
        if (v == null)
        {
            if (k is CK.Bin or CK.Str) w.Write((ushort)0xFFFF);
            else if (k is CK.BinMax or CK.StrMax) w.Write(ulong.MaxValue);
            else w.Write((byte)0);
            return;
        }
        switch (k)
        {
            case CK.I2: w.Write((byte)2); w.Write(Convert.ToInt16(v)); break;
            case CK.I4: w.Write((byte)4); w.Write((int)v); break;
            case CK.I8: w.Write((byte)8); w.Write((long)v); break;
            case CK.Bit: w.Write((byte)1); w.Write((byte)((bool)v ? 1 : 0)); break;
            case CK.F4: w.Write((byte)4); w.Write((float)v); break;
            case CK.F8: w.Write((byte)8); w.Write((double)v); break;
            case CK.Dec:
            {
                var d = (decimal)v;
                int[] bits = decimal.GetBits(d);
                int s = (bits[3] >> 16) & 0xFF;
                var m = new BigInteger((uint)bits[0]) | new BigInteger((uint)bits[1]) << 32 | new BigInteger((uint)bits[2]) << 64;
                m = scale >= s ? m * BigInteger.Pow(10, scale - s) : BigInteger.Divide(m + 5 * BigInteger.Pow(10, s - scale - 1), BigInteger.Pow(10, s - scale));
                var b = new byte[16];
                var mb = m.ToByteArray(isUnsigned: true);
                Array.Copy(mb, b, Math.Min(16, mb.Length));
                w.Write((byte)17); w.Write((byte)(d < 0 ? 0 : 1)); w.Write(b);
                break;
            }
            case CK.Dt:
            {
                var d = (DateTime)v;
                int days = (d.Date - Tds.Base1900).Days;
                long t = (long)Math.Round((d - d.Date).Ticks * 300.0 / TimeSpan.TicksPerSecond);
                if (t >= 300L * 86400) { days++; t = 0; }
                w.Write((byte)8); w.Write(days); w.Write((uint)t);
                break;
            }
            case CK.Dt2:
            {
                var d = (DateTime)v;
                long t = (d - d.Date).Ticks, days = (d.Date - DateTime.MinValue).Days;
                w.Write((byte)8);
                for (int i = 0; i < 5; i++) w.Write((byte)(t >> (8 * i)));
                for (int i = 0; i < 3; i++) w.Write((byte)(days >> (8 * i)));
                break;
            }
            case CK.Guid: w.Write((byte)16); w.Write(((Guid)v).ToByteArray()); break;
            case CK.Bin: w.Write((ushort)((byte[])v).Length); w.Write((byte[])v); break;
            case CK.Str: { var b = Encoding.Unicode.GetBytes((string)v); w.Write((ushort)b.Length); w.Write(b); break; }
            default:
            {
                var b = v as byte[] ?? Encoding.Unicode.GetBytes((string)v);
                w.Write((ulong)b.Length);
                if (b.Length > 0) { w.Write(b.Length); w.Write(b); }
                w.Write(0);
                break;
            }
        }
    }
}
