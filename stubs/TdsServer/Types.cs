// Part of the SQL Server stand-in (see Program.cs): SQL Server data types on the wire (TDS 7.4) and as stored in SQLite.
// Stored forms: datetime/date as 'yyyy-MM-dd HH:mm:ss.fff' (SQL Server's 1/300 s), time as 'HH:mm:ss.fffffff',
// bit/int as integers, money/float/decimal as numbers, text as text, binary as blobs.
using System.Globalization;
using System.Text;

namespace TdsServer;

/// <summary>
/// Describes columns, declared or inferred, as TDS type information, writes row values in TDS form,
/// and decodes RPC parameters into the text, number or blob form kept in SQLite.
/// </summary>
enum K { Int, BigInt, Bit, Float, Money, Decimal, DateTime, Date, Time, NVarChar, VarChar, VarBinary }

record ColType(K Kind, int Len = 0, byte Prec = 18, byte Scale = 0)
{
    public bool Max => Kind switch { K.NVarChar => Len > 4000, K.VarChar or K.VarBinary => Len > 8000, _ => false };

    // From a declared column type, e.g. "NVARCHAR(50)", "DECIMAL(5,2)", "INTEGER". Null when unknown.
    public static ColType FromDecl(string decl)
    {
        var d = decl.ToUpperInvariant();
        int p = d.IndexOf('(');
        string name = (p < 0 ? d : d[..p]).Trim();
        var args = p < 0 ? Array.Empty<int>() : d[(p + 1)..d.IndexOf(')')].Split(',').Select(x => int.TryParse(x.Trim(), out var v) ? v : int.MaxValue).ToArray();
        int len = args.Length > 0 ? args[0] : 0;
        return name switch
        {
            "INT" or "INTEGER" or "SMALLINT" or "TINYINT" => new(K.Int),
            "BIGINT" => new(K.BigInt),
            "BIT" => new(K.Bit),
            "FLOAT" or "REAL" or "DOUBLE" => new(K.Float),
            "MONEY" or "SMALLMONEY" => new(K.Money),
            "DECIMAL" or "NUMERIC" => new(K.Decimal, 0, (byte)(args.Length > 0 ? args[0] : 18), (byte)(args.Length > 1 ? args[1] : 0)),
            "DATETIME" or "SMALLDATETIME" or "DATETIME2" => new(K.DateTime),
            "DATE" => new(K.Date),
            "TIME" => new(K.Time),
            "NVARCHAR" or "NCHAR" => new(K.NVarChar, len == 0 ? 1 : len),
            "NTEXT" => new(K.NVarChar, int.MaxValue),
            "VARCHAR" or "CHAR" => new(K.VarChar, len == 0 ? 1 : len),
            "TEXT" => new(K.VarChar, int.MaxValue),
            "VARBINARY" or "BINARY" or "IMAGE" => new(K.VarBinary, name == "IMAGE" ? int.MaxValue : len),
            _ => null,
        };
    }

    // For a result column without a declared type: from the values SQLite returned.
    public static ColType Infer(IEnumerable<object> values)
    {
        var v = values.Where(x => x is not DBNull).ToList();
        if (v.Count == 0) return new(K.NVarChar, 4000);
        if (v.Any(x => x is string)) return new(K.NVarChar, v.Any(x => x is string s && s.Length > 4000) ? int.MaxValue : 4000);
        if (v.Any(x => x is byte[])) return new(K.VarBinary, int.MaxValue);
        if (v.Any(x => x is double)) return new(K.Float);
        return v.All(x => x is long l && l >= int.MinValue && l <= int.MaxValue) ? new(K.Int) : new(K.BigInt);
    }
}

static class Types
{
    /// <summary>
    /// Every text column is given this one collation, whatever collation the column was declared
    /// with, whereas SQL Server reports each column's own collation.
    /// </summary>
    public static readonly byte[] Collation = { 0x09, 0x04, 0xD0, 0x00, 0x34 }; // SQL_Latin1_General_CP1_CI_AS
    public static readonly Encoding Ansi;
    static readonly DateTime Base1900 = new(1900, 1, 1);

    static Types()
    {
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance);
        Ansi = Encoding.GetEncoding(1252);
    }

    public static string DateText(DateTime d) => d.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture);
    public static string TimeText(TimeSpan t) => t.ToString(@"hh\:mm\:ss\.fffffff", CultureInfo.InvariantCulture);

    // SQL Server datetime: days since 1900 and 1/300 s ticks.
    static DateTime FromSqlDateTime(int days, uint ticks) => Base1900.AddDays(days).AddMilliseconds(Math.Round(ticks * 10 / 3.0));
    static (int, uint) ToSqlDateTime(DateTime d)
    {
        int days = (d.Date - Base1900).Days;
        uint ticks = (uint)Math.Round(d.TimeOfDay.Ticks * 300.0 / TimeSpan.TicksPerSecond);
        if (ticks >= 25920000) { days++; ticks = 0; }
        return (days, ticks);
    }

    static DateTime ParseDate(object v) => v is string s
        ? DateTime.Parse(s, CultureInfo.InvariantCulture, DateTimeStyles.AllowWhiteSpaces)
        : new DateTime(System.Convert.ToInt64(v));

    // TYPE_INFO of a column (COLMETADATA).
    public static void WriteTypeInfo(BinaryWriter w, ColType c)
    {
        switch (c.Kind)
        {
            // Every column is described with a nullable type (INTN, FLTN, MONEYN, DATETIMEN,
            // BITN), whereas SQL Server uses the fixed-length types for NOT NULL columns.
            case K.Int: w.Write((byte)0x26); w.Write((byte)4); break;
            case K.BigInt: w.Write((byte)0x26); w.Write((byte)8); break;
            case K.Bit: w.Write((byte)0x68); w.Write((byte)1); break;
            case K.Float: w.Write((byte)0x6D); w.Write((byte)8); break;
            case K.Money: w.Write((byte)0x6E); w.Write((byte)8); break;
            case K.Decimal: w.Write((byte)0x6A); w.Write(DecLen(c.Prec)); w.Write(c.Prec); w.Write(c.Scale); break;
            case K.DateTime: w.Write((byte)0x6F); w.Write((byte)8); break;
            case K.Date: w.Write((byte)0x28); break;
            case K.Time: w.Write((byte)0x29); w.Write((byte)7); break;
            case K.NVarChar: w.Write((byte)0xE7); w.Write((ushort)(c.Max ? 0xFFFF : c.Len * 2)); w.Write(Collation); break;
            case K.VarChar: w.Write((byte)0xA7); w.Write((ushort)(c.Max ? 0xFFFF : c.Len)); w.Write(Collation); break;
            case K.VarBinary: w.Write((byte)0xA5); w.Write((ushort)(c.Max ? 0xFFFF : c.Len)); break;
        }
    }

    static byte DecLen(byte prec) => (byte)(prec <= 9 ? 5 : prec <= 19 ? 9 : prec <= 28 ? 13 : 17);

    // A value of a ROW token, from what SQLite returned.
    public static void WriteValue(BinaryWriter w, ColType c, object v)
    {
        bool nul = v is null or DBNull;
        switch (c.Kind)
        {
            case K.Int: case K.BigInt: case K.Bit: case K.Float: case K.Money: case K.Decimal: case K.DateTime: case K.Date: case K.Time:
                if (nul) { w.Write((byte)0); return; }
                break;
        }
        var inv = CultureInfo.InvariantCulture;
        switch (c.Kind)
        {
            case K.Int: w.Write((byte)4); w.Write(System.Convert.ToInt32(v, inv)); break;
            case K.BigInt: w.Write((byte)8); w.Write(System.Convert.ToInt64(v, inv)); break;
            case K.Bit: w.Write((byte)1); w.Write((byte)(v is string sb ? (sb == "1" || sb.Equals("true", StringComparison.OrdinalIgnoreCase) ? 1 : 0) : System.Convert.ToDouble(v, inv) != 0 ? 1 : 0)); break;
            case K.Float: w.Write((byte)8); w.Write(System.Convert.ToDouble(v, inv)); break;
            case K.Money:
                {
                    long m = (long)(Math.Round(System.Convert.ToDecimal(v, inv), 4) * 10000);
                    w.Write((byte)8); w.Write((int)(m >> 32)); w.Write((uint)m); break;
                }
            case K.Decimal:
                {
                    decimal d = Math.Round(System.Convert.ToDecimal(v, inv), c.Scale);
                    decimal mant = Math.Abs(d) * (decimal)Math.Pow(10, c.Scale);
                    mant = decimal.Truncate(mant);
                    var bits = decimal.GetBits(mant);
                    byte len = DecLen(c.Prec);
                    var bytes = new byte[16];
                    Buffer.BlockCopy(bits, 0, bytes, 0, 12);
                    w.Write(len); w.Write((byte)(d < 0 ? 0 : 1)); w.Write(bytes, 0, len - 1); break;
                }
            case K.DateTime:
                {
                    var (days, ticks) = ToSqlDateTime(ParseDate(v));
                    w.Write((byte)8); w.Write(days); w.Write(ticks); break;
                }
            case K.Date:
                {
                    int days = (ParseDate(v).Date - DateTime.MinValue).Days;
                    w.Write((byte)3); w.Write((byte)days); w.Write((byte)(days >> 8)); w.Write((byte)(days >> 16)); break;
                }
            case K.Time:
                {
                    long t = (v is string st ? TimeSpan.Parse(st, inv) : TimeSpan.FromTicks(System.Convert.ToInt64(v))).Ticks;
                    w.Write((byte)5); for (int i = 0; i < 5; i++) w.Write((byte)(t >> (8 * i))); break;
                }
            case K.NVarChar: WriteBytes(w, c.Max, nul ? null : Encoding.Unicode.GetBytes(Text(v))); break;
            case K.VarChar: WriteBytes(w, c.Max, nul ? null : Ansi.GetBytes(Text(v))); break;
            case K.VarBinary: WriteBytes(w, c.Max, nul ? null : v as byte[] ?? Encoding.UTF8.GetBytes(Text(v))); break;
        }
    }

    static string Text(object v) => v is byte[] b ? Encoding.UTF8.GetString(b) : System.Convert.ToString(v, CultureInfo.InvariantCulture);

    static void WriteBytes(BinaryWriter w, bool plp, byte[] b)
    {
        if (!plp) { w.Write((ushort)(b == null ? 0xFFFF : b.Length)); if (b != null) w.Write(b); return; }
        if (b == null) { w.Write(ulong.MaxValue); return; }
        w.Write((ulong)b.Length);
        if (b.Length > 0) { w.Write((uint)b.Length); w.Write(b); }
        w.Write(0u);
    }

    // One RPC parameter value (TYPE_INFO + value), returned in its stored SQLite form.
    public static object ReadParam(BinaryReader r)
    {
        byte type = r.ReadByte();
        var inv = CultureInfo.InvariantCulture;
        switch (type)
        {
            // fixed-length types
            case 0x30: return (long)r.ReadByte();
            case 0x34: return (long)r.ReadInt16();
            case 0x38: return (long)r.ReadInt32();
            case 0x7F: return r.ReadInt64();
            case 0x32: return (long)r.ReadByte();
            case 0x3B: return (double)r.ReadSingle();
            case 0x3E: return r.ReadDouble();
            case 0x3C: return Money(r, 8);
            case 0x7A: return Money(r, 4);
            case 0x3D: return DateText(FromSqlDateTime(r.ReadInt32(), r.ReadUInt32()));
            case 0x3A: return DateText(Base1900.AddDays(r.ReadUInt16()).AddMinutes(r.ReadUInt16()));
            // BYTELEN types
            case 0x26: case 0x68: case 0x6D: case 0x6E: case 0x6F:
                {
                    r.ReadByte();
                    int len = r.ReadByte();
                    if (len == 0) return DBNull.Value;
                    return (type, len) switch
                    {
                        (0x26, 1) => (long)r.ReadByte(),
                        (0x26, 2) => (long)r.ReadInt16(),
                        (0x26, 4) => (long)r.ReadInt32(),
                        (0x26, _) => r.ReadInt64(),
                        (0x68, _) => (long)(r.ReadByte() != 0 ? 1 : 0),
                        (0x6D, 4) => (double)r.ReadSingle(),
                        (0x6D, _) => r.ReadDouble(),
                        (0x6E, _) => Money(r, len),
                        (0x6F, 4) => DateText(Base1900.AddDays(r.ReadUInt16()).AddMinutes(r.ReadUInt16())),
                        _ => DateText(FromSqlDateTime(r.ReadInt32(), r.ReadUInt32())),
                    };
                }
            case 0x6A: case 0x6C:
                {
                    r.ReadByte(); r.ReadByte(); byte scale = r.ReadByte();
                    int len = r.ReadByte();
                    if (len == 0) return DBNull.Value;
                    bool pos = r.ReadByte() == 1;
                    var mant = new System.Numerics.BigInteger(r.ReadBytes(len - 1), isUnsigned: true);
                    // Decimal parameters become doubles, so values with more than about 15
                    // significant digits lose precision, unlike SQL Server, which keeps them
                    // exact.
                    double d = (double)mant / Math.Pow(10, scale);
                    return pos ? d : -d;
                }
            case 0x28:
                {
                    int len = r.ReadByte();
                    if (len == 0) return DBNull.Value;
                    var b = r.ReadBytes(3);
                    return DateText(DateTime.MinValue.AddDays(b[0] | b[1] << 8 | b[2] << 16));
                }
            case 0x29: case 0x2A: case 0x2B:
                {
                    byte scale = r.ReadByte();
                    int len = r.ReadByte();
                    if (len == 0) return DBNull.Value;
                    int tl = scale <= 2 ? 3 : scale <= 4 ? 4 : 5;
                    var b = r.ReadBytes(len);
                    long t = 0;
                    for (int i = tl - 1; i >= 0; i--) t = t << 8 | b[i];
                    for (int i = scale; i < 7; i++) t *= 10;
                    if (type == 0x29) return TimeText(TimeSpan.FromTicks(t));
                    // For datetimeoffset (0x2B) the two offset bytes at the end are read but
                    // ignored, so the stored text has no offset, whereas SQL Server keeps the
                    // offset with the value.
                    int days = b[tl] | b[tl + 1] << 8 | b[tl + 2] << 16;
                    return DateText(DateTime.MinValue.AddDays(days).AddTicks(t));
                }
            case 0xA7: case 0xAF: case 0xE7: case 0xEF: case 0xA5: case 0xAD:
                {
                    int max = r.ReadUInt16();
                    if (type != 0xA5 && type != 0xAD) r.ReadBytes(5);
                    byte[] b;
                    if (max == 0xFFFF) b = ReadPlp(r);
                    else { int len = r.ReadUInt16(); b = len == 0xFFFF ? null : r.ReadBytes(len); }
                    if (b == null) return DBNull.Value;
                    return type switch { 0xE7 or 0xEF => Encoding.Unicode.GetString(b), 0xA7 or 0xAF => Ansi.GetString(b), _ => b };
                }
            case 0x22: case 0x23: case 0x63:
                {
                    r.ReadInt32();
                    if (type != 0x22) r.ReadBytes(5);
                    int len = r.ReadInt32();
                    if (len == -1) return DBNull.Value;
                    var b = r.ReadBytes(len);
                    return type switch { 0x63 => Encoding.Unicode.GetString(b), 0x23 => Ansi.GetString(b), _ => b };
                }
            default: throw new NotSupportedException($"parameter type 0x{type:X2}");
        }
    }

    static double Money(BinaryReader r, int len)
    {
        long m = len == 4 ? r.ReadInt32() : ((long)r.ReadInt32() << 32) | r.ReadUInt32();
        // Money parameters also become doubles, so their exact four-place decimal value can be
        // lost, which SQL Server's money type does not do.
        return (double)(m / 10000m);
    }

    static byte[] ReadPlp(BinaryReader r)
    {
        ulong total = r.ReadUInt64();
        if (total == ulong.MaxValue) return null;
        var ms = new MemoryStream();
        for (uint n; (n = r.ReadUInt32()) != 0;) ms.Write(r.ReadBytes((int)n));
        return ms.ToArray();
    }
}
