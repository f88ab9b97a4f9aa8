// Part of the SQL Server stand-in (see Program.cs): the TDS messages and tokens, written from the
// public MS-TDS specification (TDS 7.4, as System.Data.SqlClient speaks it).
using System.Buffers.Binary;
using System.Globalization;
using System.Numerics;
using System.Text;

namespace SqlServerStandIn;

/// <summary>How a value travels in a result column or output parameter.</summary>
enum Ty { Bit, Int, Dec, Flt, Date, Time, NStr, Bin }

class Col
{
    public string Name = "";
    public Ty Ty;
    public int Size;          // Int/Flt: bytes; NStr: characters; Bin: bytes; -1 = max (PLP)
    public byte Prec, Scale;  // Dec
}

/// <summary>Builds a response (a list of tokens) in memory.</summary>
class TdsWriter
{
    // SQL_Latin1_General_CP1_CI_AS: LCID 0x0409, case-insensitive, sort id 52 (code page 1252).
    public static readonly byte[] Collation = { 0x09, 0x04, 0xD0, 0x00, 0x34 };
    public const int More = 0x01, Error = 0x02, Count = 0x10, Attn = 0x20;
    public const int Done = 0xFD, DoneProc = 0xFE, DoneInProc = 0xFF;

    readonly MemoryStream ms = new();
    public byte[] ToArray() => ms.ToArray();
    public void Byte(int b) => ms.WriteByte((byte)b);
    public void Bytes(byte[] b) => ms.Write(b);
    public void U16(int v) { Byte(v); Byte(v >> 8); }
    public void U32(long v) { Span<byte> b = stackalloc byte[4]; BinaryPrimitives.WriteUInt32LittleEndian(b, (uint)v); ms.Write(b); }
    public void U64(ulong v) { Span<byte> b = stackalloc byte[8]; BinaryPrimitives.WriteUInt64LittleEndian(b, v); ms.Write(b); }
    public void BVarChar(string s) { s = s.Length > 255 ? s[..255] : s; Byte(s.Length); Bytes(Encoding.Unicode.GetBytes(s)); }
    public void UsVarChar(string s) { U16(s.Length); Bytes(Encoding.Unicode.GetBytes(s)); }

    /// <summary>A token whose body follows a 2-byte length.</summary>
    void Sized(int token, Action<TdsWriter> body)
    {
        var inner = new TdsWriter();
        body(inner);
        var b = inner.ToArray();
        Byte(token); U16(b.Length); Bytes(b);
    }

    public void EnvChange(int type, string newValue, string oldValue) =>
        Sized(0xE3, w => { w.Byte(type); w.BVarChar(newValue); w.BVarChar(oldValue); });

    public void EnvCollation() =>
        Sized(0xE3, w => { w.Byte(7); w.Byte(Collation.Length); w.Bytes(Collation); w.Byte(0); });

    public void LoginAck() => Sized(0xAD, w =>
    {
        w.Byte(1);
        w.Bytes(new byte[] { 0x74, 0x00, 0x00, 0x04 });  // TDS 7.4
        w.BVarChar("Microsoft SQL Server");
        w.Bytes(new byte[] { 16, 0, 0x03, 0xE8 });        // 16.0.1000
    });

    public void Err(int number, string message, int cls = 16) => Sized(0xAA, w =>
    {
        w.U32(number); w.Byte(1); w.Byte(cls);
        w.UsVarChar(message.Length > 4000 ? message[..4000] : message);
        w.BVarChar("VELLETEC-STANDIN"); w.BVarChar(""); w.U32(1);
    });

    public void DoneToken(int token, int status, int curCmd, long count)
    {
        Byte(token); U16(status); U16(curCmd); U64((ulong)Math.Max(count, 0));
    }

    public void ReturnStatus(int value) { Byte(0x79); U32(value); }

    public void ColMetadata(List<Col> cols)
    {
        Byte(0x81); U16(cols.Count);
        // Every column is sent with user type 0 and flags 0x0001, marking it nullable and nothing
        // else, whereas SQL Server sets each column's real nullable, identity and updatable flags.
        foreach (var c in cols) { U32(0); U16(0x0001); TypeInfo(c); BVarChar(c.Name); }
    }

    public void Row(List<Col> cols, Func<int, object> value)
    {
        Byte(0xD1);
        for (int i = 0; i < cols.Count; i++) Value(cols[i], value(i));
    }

    public void ReturnValue(int ordinal, string name, Col c, object v)
    {
        Byte(0xAC); U16(ordinal); BVarChar(name); Byte(0x01); U32(0); U16(0x0001); TypeInfo(c); Value(c, v);
    }

    static int DecLen(int prec) => prec <= 9 ? 5 : prec <= 19 ? 9 : prec <= 28 ? 13 : 17;

    void TypeInfo(Col c)
    {
        switch (c.Ty)
        {
            case Ty.Bit: Byte(0x68); Byte(1); break;
            case Ty.Int: Byte(0x26); Byte(c.Size); break;
            case Ty.Dec: Byte(0x6A); Byte(DecLen(c.Prec)); Byte(c.Prec); Byte(c.Scale); break;
            case Ty.Flt: Byte(0x6D); Byte(c.Size); break;
            case Ty.Date: Byte(0x6F); Byte(8); break;
            case Ty.Time: Byte(0x29); Byte(7); break;  // time(7): TDS 7.3 and later
            case Ty.NStr: Byte(0xE7); U16(c.Size < 0 ? 0xFFFF : c.Size * 2); Bytes(Collation); break;
            case Ty.Bin: Byte(0xA5); U16(c.Size < 0 ? 0xFFFF : c.Size); break;
        }
    }

    void Value(Col c, object v)
    {
        if (v == null || v is DBNull || (c.Ty == Ty.Date && Convert.ToDateTime(v) < new DateTime(1753, 1, 1)))
        {
            if (c.Ty is Ty.NStr or Ty.Bin) { if (c.Size < 0) U64(ulong.MaxValue); else U16(0xFFFF); }
            else Byte(0);
            return;
        }
        switch (c.Ty)
        {
            case Ty.Bit: Byte(1); Byte(Convert.ToBoolean(v) ? 1 : 0); break;
            case Ty.Int:
                Byte(c.Size);
                long n = Convert.ToInt64(v);
                for (int i = 0; i < c.Size; i++) Byte((int)(n >> (8 * i)));
                break;
            case Ty.Dec:
                var d = Math.Round(Convert.ToDecimal(v, CultureInfo.InvariantCulture), c.Scale);
                int[] bits = decimal.GetBits(d);
                var m = new BigInteger((uint)bits[0]) | new BigInteger((uint)bits[1]) << 32 | new BigInteger((uint)bits[2]) << 64;
                m *= BigInteger.Pow(10, c.Scale - ((bits[3] >> 16) & 0xFF));
                int len = DecLen(c.Prec);
                var mag = m.ToByteArray(isUnsigned: true, isBigEndian: false);
                Byte(len); Byte(bits[3] < 0 ? 0 : 1);
                for (int i = 0; i < len - 1; i++) Byte(i < mag.Length ? mag[i] : 0);
                break;
            case Ty.Flt:
                Byte(c.Size);
                if (c.Size == 4) U32(BitConverter.SingleToInt32Bits(Convert.ToSingle(v)));
                else U64((ulong)BitConverter.DoubleToInt64Bits(Convert.ToDouble(v)));
                break;
            case Ty.Date:
                var t = Convert.ToDateTime(v);
                long ticks = (long)Math.Round(t.TimeOfDay.TotalMilliseconds * 0.3);
                int days = (t.Date - new DateTime(1900, 1, 1)).Days;
                if (ticks >= 25920000) { days++; ticks = 0; }
                Byte(8); U32(days); U32(ticks);
                break;
            case Ty.Time:
                long units = ((TimeSpan)v).Ticks;  // scale 7: 100 ns units, as TimeSpan ticks
                Byte(5);
                for (int i = 0; i < 5; i++) Byte((int)(units >> (8 * i)));
                break;
            case Ty.NStr:
            case Ty.Bin:
                byte[] b = c.Ty == Ty.Bin ? (v as byte[] ?? Encoding.UTF8.GetBytes(Text(v))) : Encoding.Unicode.GetBytes(Text(v));
                if (c.Size >= 0) { U16(b.Length); Bytes(b); }
                else { U64((ulong)b.Length); if (b.Length > 0) { U32(b.Length); Bytes(b); } U32(0); }
                break;
        }
    }

    static string Text(object v) => v switch
    {
        string s => s,
        byte[] b => Encoding.UTF8.GetString(b),
        TimeSpan ts => ts.ToString(@"hh\:mm\:ss", CultureInfo.InvariantCulture),
        IFormattable f => f.ToString(null, CultureInfo.InvariantCulture),
        _ => v.ToString()
    };

    /// <summary>The column type that carries a value read from a MariaDB session variable.</summary>
    public static Col ColFor(object v) => v switch
    {
        long or ulong => new Col { Ty = Ty.Int, Size = 8 },
        int or short or sbyte or byte or ushort or uint => new Col { Ty = Ty.Int, Size = 4 },
        bool => new Col { Ty = Ty.Bit },
        decimal => new Col { Ty = Ty.Dec, Prec = 38, Scale = (byte)((decimal.GetBits((decimal)v)[3] >> 16) & 0xFF) },
        double or float => new Col { Ty = Ty.Flt, Size = 8 },
        DateTime => new Col { Ty = Ty.Date },
        byte[] => new Col { Ty = Ty.Bin, Size = -1 },
        _ => new Col { Ty = Ty.NStr, Size = -1 }
    };
}

/// <summary>Reads the fields of a request.</summary>
class TdsReader
{
    readonly byte[] d;
    public int Pos;
    public TdsReader(byte[] data, int pos = 0) { d = data; Pos = pos; }
    public bool AtEnd => Pos >= d.Length;
    public int U8() => d[Pos++];
    public int U16() { int v = BinaryPrimitives.ReadUInt16LittleEndian(d.AsSpan(Pos)); Pos += 2; return v; }
    public uint U32() { uint v = BinaryPrimitives.ReadUInt32LittleEndian(d.AsSpan(Pos)); Pos += 4; return v; }
    public ulong U64() { ulong v = BinaryPrimitives.ReadUInt64LittleEndian(d.AsSpan(Pos)); Pos += 8; return v; }
    public byte[] Bytes(int n) { var b = d.AsSpan(Pos, n).ToArray(); Pos += n; return b; }
    public string Unicode(int chars) => Encoding.Unicode.GetString(Bytes(chars * 2));
    public void SkipAllHeaders() { int start = Pos; Pos = start + (int)U32(); }

    /// <summary>One RPC parameter: name, status (1 = output) and value as a .NET object.</summary>
    public (string Name, bool Output, object Value) Param()
    {
        string name = Unicode(U8());
        bool output = (U8() & 1) != 0;
        int type = U8();
        return (name, output, TypedValue(type));
    }

    object TypedValue(int type)
    {
        switch (type)
        {
            case 0x1F: return DBNull.Value;
            case 0x30: return (byte)U8();
            case 0x32: return U8() != 0;
            case 0x34: return (short)U16();
            case 0x38: return (int)U32();
            case 0x7F: return (long)U64();
            case 0x3B: return BitConverter.Int32BitsToSingle((int)U32());
            case 0x3E: return BitConverter.Int64BitsToDouble((long)U64());
            case 0x3D: return DateTimeValue(8);
            case 0x3A: return DateTimeValue(4);
            case 0x3C: return Money(8);
            case 0x7A: return Money(4);
            case 0x26: case 0x68: case 0x6D: case 0x6F: case 0x6E: case 0x24:
            {
                U8();  // max length
                int len = U8();
                if (len == 0) return DBNull.Value;
                return type switch
                {
                    0x26 => len switch { 1 => (byte)U8(), 2 => (short)U16(), 4 => (int)U32(), _ => (long)U64() },
                    0x68 => U8() != 0,
                    0x6D => len == 4 ? BitConverter.Int32BitsToSingle((int)U32()) : BitConverter.Int64BitsToDouble((long)U64()),
                    0x6F => DateTimeValue(len),
                    0x6E => Money(len),
                    _ => new Guid(Bytes(16))
                };
            }
            case 0x6A: case 0x6C:
            {
                U8(); U8();
                int scale = U8(), len = U8();
                if (len == 0) return DBNull.Value;
                bool positive = U8() == 1;
                var m = new BigInteger(Bytes(len - 1), isUnsigned: true);
                var v = (decimal)m / (decimal)BigInteger.Pow(10, scale);
                return positive ? v : -v;
            }
            case 0x28:
            {
                int len = U8();
                if (len == 0) return DBNull.Value;
                var b = Bytes(3);
                return new DateTime(1, 1, 1).AddDays(b[0] | b[1] << 8 | b[2] << 16);
            }
            case 0x29: case 0x2A: case 0x2B:
            {
                int scale = U8(), len = U8();
                if (len == 0) return DBNull.Value;
                int timeLen = scale <= 2 ? 3 : scale <= 4 ? 4 : 5;
                var tb = Bytes(timeLen);
                long units = 0;
                for (int i = timeLen - 1; i >= 0; i--) units = units << 8 | tb[i];
                var time = TimeSpan.FromTicks(units * (long)Math.Pow(10, 7 - scale));
                if (type == 0x29) return time;
                var b = Bytes(3);
                if (type == 0x2B) Bytes(2);
                return new DateTime(1, 1, 1).AddDays(b[0] | b[1] << 8 | b[2] << 16) + time;
            }
            case 0xA5: case 0xAD: case 0xA7: case 0xAF: case 0xE7: case 0xEF:
            {
                int max = U16();
                bool text = type is 0xA7 or 0xAF or 0xE7 or 0xEF;
                if (text) Bytes(5);
                byte[] b;
                if (max == 0xFFFF) b = Plp();
                else { int len = U16(); b = len == 0xFFFF ? null : Bytes(len); }
                if (b == null) return DBNull.Value;
                if (!text) return b;
                return type is 0xE7 or 0xEF ? Encoding.Unicode.GetString(b) : Encoding.GetEncoding(1252).GetString(b);
            }
            case 0x22: case 0x23: case 0x63:
            {
                U32();
                if (type != 0x22) Bytes(5);
                uint len = U32();
                if (len == 0xFFFFFFFF) return DBNull.Value;
                var b = Bytes((int)len);
                return type == 0x22 ? b : type == 0x63 ? Encoding.Unicode.GetString(b) : Encoding.GetEncoding(1252).GetString(b);
            }
            default:
                // Parameter types not listed here, such as xml or table-valued parameters, are
                // refused with error 8016, although SQL Server accepts them.
                throw new SqlError(8016, $"The incoming tabular data stream (TDS) remote procedure call (RPC) protocol stream is incorrect: type 0x{type:X2} is not supported by this stand-in.");
        }
    }

    byte[] Plp()
    {
        ulong total = U64();
        if (total == ulong.MaxValue) return null;
        var ms = new MemoryStream();
        for (uint chunk = U32(); chunk != 0; chunk = U32()) ms.Write(Bytes((int)chunk));
        return ms.ToArray();
    }

    DateTime DateTimeValue(int len)
    {
        if (len == 4) { int days = U16(), minutes = U16(); return new DateTime(1900, 1, 1).AddDays(days).AddMinutes(minutes); }
        int d = (int)U32(); uint t = U32();
        return new DateTime(1900, 1, 1).AddDays(d).AddMilliseconds(Math.Round(t / 0.3));
    }

    decimal Money(int len)
    {
        long v = len == 4 ? (int)U32() : (long)((ulong)U32() << 32 | U32());
        return v / 10000m;
    }
}
