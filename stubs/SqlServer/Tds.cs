// Stand-in for Microsoft SQL Server: the TDS 7.4 wire format (packets, tokens, data types) that
// System.Data.SqlClient speaks, only the parts its calls need.
using System.Buffers.Binary;
using System.Data.SqlTypes;
using System.Net.Sockets;
using System.Text;

namespace SqlServerStandIn;

static class TdsType
{
    public const byte Guid = 0x24, IntN = 0x26, DateN = 0x28, TimeN = 0x29, DateTime2N = 0x2A, DateTimeOffsetN = 0x2B;
    public const byte Image = 0x22, Text = 0x23, NText = 0x63, Int1 = 0x30, Bit = 0x32, Int2 = 0x34, Int4 = 0x38,
        DateTim4 = 0x3A, Flt4 = 0x3B, Money = 0x3C, DateTime = 0x3D, Flt8 = 0x3E, Money4 = 0x7A, Int8 = 0x7F;
    public const byte BitN = 0x68, DecimalN = 0x6A, NumericN = 0x6C, FltN = 0x6D, MoneyN = 0x6E, DateTimN = 0x6F;
    public const byte BigVarBinary = 0xA5, BigVarChar = 0xA7, BigBinary = 0xAD, BigChar = 0xAF, NVarChar = 0xE7,
        NChar = 0xEF, Xml = 0xF1;
}

/// <summary>Reads whole TDS messages (one or more packets up to end-of-message) from the client.</summary>
sealed class TdsStream
{
    readonly NetworkStream net;
    public int PacketSize = 4096;
    public TdsStream(NetworkStream net) { this.net = net; }

    /// <summary>Returns (type, resetConnection, payload) or null at end of stream.</summary>
    public (byte Type, bool Reset, byte[] Data)? ReadMessage()
    {
        var data = new MemoryStream();
        byte type = 0; bool reset = false, first = true;
        var header = new byte[8];
        while (true)
        {
            if (!ReadExactly(header, 8)) return null;
            int length = BinaryPrimitives.ReadUInt16BigEndian(header.AsSpan(2));
            var body = new byte[length - 8];
            if (!ReadExactly(body, body.Length)) return null;
            if (first) { type = header[0]; reset = (header[1] & 0x08) != 0; first = false; }
            data.Write(body);
            if ((header[1] & 0x01) != 0) return (type, reset, data.ToArray());
        }
    }

    bool ReadExactly(byte[] buffer, int count)
    {
        int done = 0;
        while (done < count)
        {
            int n = net.Read(buffer, done, count - done);
            if (n <= 0) return false;
            done += n;
        }
        return true;
    }

    public void WriteMessage(byte type, byte[] payload)
    {
        int max = PacketSize - 8, offset = 0; byte id = 1;
        var packet = new byte[PacketSize];
        do
        {
            int n = Math.Min(max, payload.Length - offset);
            packet[0] = type;
            packet[1] = (byte)(offset + n >= payload.Length ? 1 : 0);
            BinaryPrimitives.WriteUInt16BigEndian(packet.AsSpan(2), (ushort)(n + 8));
            // Bytes 4 and 5 (the SPID) are always 0 here, unlike SQL Server, which puts the
            // session's process id in them.
            packet[4] = 0; packet[5] = 0; packet[6] = id++; packet[7] = 0;
            Buffer.BlockCopy(payload, offset, packet, 8, n);
            net.Write(packet, 0, n + 8);
            offset += n;
        } while (offset < payload.Length);
        net.Flush();
    }
}

/// <summary>Little-endian reader over a request payload.</summary>
sealed class TdsReader
{
    // varchar values travel in the collation's code page (1252, Latin1).
    static readonly Encoding Ansi = CodePagesEncodingProvider.Instance.GetEncoding(1252);
    readonly byte[] b; public int Pos;
    public TdsReader(byte[] data, int pos = 0) { b = data; Pos = pos; }
    public bool AtEnd => Pos >= b.Length;
    public byte Byte() => b[Pos++];
    public ushort UShort() { var v = BinaryPrimitives.ReadUInt16LittleEndian(b.AsSpan(Pos)); Pos += 2; return v; }
    public int Int() { var v = BinaryPrimitives.ReadInt32LittleEndian(b.AsSpan(Pos)); Pos += 4; return v; }
    public uint UInt() { var v = BinaryPrimitives.ReadUInt32LittleEndian(b.AsSpan(Pos)); Pos += 4; return v; }
    public ulong ULong() { var v = BinaryPrimitives.ReadUInt64LittleEndian(b.AsSpan(Pos)); Pos += 8; return v; }
    public byte[] Bytes(int n) { var v = b.AsSpan(Pos, n).ToArray(); Pos += n; return v; }
    public string Unicode(int chars) { var s = Encoding.Unicode.GetString(b, Pos, chars * 2); Pos += chars * 2; return s; }
    public string BVarChar() => Unicode(Byte());

    /// <summary>Skips ALL_HEADERS (transaction descriptor, notifications) at the start of a request.</summary>
    public void SkipAllHeaders()
    {
        if (b.Length - Pos < 4) return;
        uint total = BinaryPrimitives.ReadUInt32LittleEndian(b.AsSpan(Pos));
        if (total >= 4 && total <= b.Length - Pos) Pos += (int)total;
    }

    /// <summary>Reads a PLP value (varchar(max), varbinary(max)): null when PLP_NULL.</summary>
    public byte[] Plp()
    {
        ulong total = ULong();
        if (total == ulong.MaxValue) return null;
        var ms = new MemoryStream();
        while (true)
        {
            int chunk = (int)UInt();
            if (chunk == 0) break;
            ms.Write(b, Pos, chunk); Pos += chunk;
        }
        return ms.ToArray();
    }

    /// <summary>Reads one RPC parameter's TYPE_INFO and value, as a .NET value (DBNull for NULL).</summary>
    public object TypedValue()
    {
        byte type = Byte();
        switch (type)
        {
            case TdsType.IntN: { Byte(); int len = Byte(); return len switch { 0 => DBNull.Value, 1 => (object)(int)Byte(), 2 => (short)UShort(), 4 => Int(), _ => (long)ULong() }; }
            case TdsType.Int1: return (int)Byte();
            case TdsType.Int2: return (short)UShort();
            case TdsType.Int4: return Int();
            case TdsType.Int8: return (long)ULong();
            case TdsType.Bit: return Byte() != 0;
            case TdsType.BitN: { Byte(); int len = Byte(); return len == 0 ? DBNull.Value : Byte() != 0; }
            case TdsType.Flt8: return BitConverter.Int64BitsToDouble((long)ULong());
            case TdsType.FltN:
                {
                    Byte(); int len = Byte();
                    if (len == 0) return DBNull.Value;
                    return len == 4 ? (double)BitConverter.Int32BitsToSingle(Int()) : BitConverter.Int64BitsToDouble((long)ULong());
                }
            case TdsType.MoneyN:
                {
                    Byte(); int len = Byte();
                    if (len == 0) return DBNull.Value;
                    long v = len == 4 ? Int() : ((long)(uint)Int() << 32 | UInt());
                    return v / 10000m;
                }
            case TdsType.DecimalN:
            case TdsType.NumericN:
                {
                    Byte(); byte prec = Byte(), scale = Byte(); int len = Byte();
                    if (len == 0) return DBNull.Value;
                    bool positive = Byte() == 1;
                    var parts = new int[4];
                    for (int i = 0; i < (len - 1) / 4; i++) parts[i] = Int();
                    return new SqlDecimal(prec, scale, positive, parts).Value;
                }
            case TdsType.DateTimN:
                {
                    Byte(); int len = Byte();
                    if (len == 0) return DBNull.Value;
                    if (len == 4) { int days = UShort(); int mins = UShort(); return new DateTime(1900, 1, 1).AddDays(days).AddMinutes(mins); }
                    int d = Int(); uint ticks = UInt();
                    return new DateTime(1900, 1, 1).AddDays(d).AddTicks((long)Math.Round(ticks * 10000000m / 300m));
                }
            case TdsType.DateN: { int len = Byte(); return len == 0 ? DBNull.Value : Date3(); }
            case TdsType.TimeN: { byte scale = Byte(); int len = Byte(); return len == 0 ? DBNull.Value : (object)new TimeSpan(Time(scale, len)); }
            case TdsType.DateTime2N:
                {
                    byte scale = Byte(); int len = Byte();
                    if (len == 0) return DBNull.Value;
                    long t = Time(scale, len - 3);
                    return Date3().AddTicks(t);
                }
            case TdsType.DateTimeOffsetN:
                {
                    byte scale = Byte(); int len = Byte();
                    if (len == 0) return DBNull.Value;
                    // The date and time come as UTC, and adding the offset gives local time as a
                    // plain DateTime, so the offset itself is dropped; SQL Server keeps such a
                    // value as a datetimeoffset.
                    long t = Time(scale, len - 5); var date = Date3(); short offset = (short)UShort();
                    return date.AddTicks(t).AddMinutes(offset);
                }
            case TdsType.Guid: { Byte(); int len = Byte(); return len == 0 ? DBNull.Value : new Guid(Bytes(16)); }
            case TdsType.BigVarChar:
            case TdsType.BigChar:
            case TdsType.NVarChar:
            case TdsType.NChar:
                {
                    // The five collation bytes are skipped, and every varchar value is decoded
                    // with code page 1252, whereas SQL Server uses the collation that comes with
                    // the parameter.
                    int max = UShort(); Bytes(5);
                    byte[] raw;
                    if (max == 0xFFFF) raw = Plp();
                    else { int len = UShort(); raw = len == 0xFFFF ? null : Bytes(len); }
                    if (raw == null) return DBNull.Value;
                    return type == TdsType.NVarChar || type == TdsType.NChar ? Encoding.Unicode.GetString(raw) : Ansi.GetString(raw);
                }
            case TdsType.BigVarBinary:
            case TdsType.BigBinary:
                {
                    int max = UShort();
                    byte[] raw;
                    if (max == 0xFFFF) raw = Plp();
                    else { int len = UShort(); raw = len == 0xFFFF ? null : Bytes(len); }
                    return raw == null ? DBNull.Value : raw;
                }
            case TdsType.Xml:
                {
                    if (Byte() != 0) { BVarChar(); BVarChar(); Unicode(UShort()); }
                    var raw = Plp();
                    return raw == null ? DBNull.Value : Encoding.Unicode.GetString(raw);
                }
            case TdsType.Text:
            case TdsType.NText:
            case TdsType.Image:
                {
                    Int(); if (type != TdsType.Image) Bytes(5);
                    int len = Int();
                    if (len == -1) return DBNull.Value;
                    var raw = Bytes(len);
                    return type == TdsType.Image ? raw : type == TdsType.NText ? Encoding.Unicode.GetString(raw) : Ansi.GetString(raw);
                }
            case 0x62: // sql_variant (DbType.Object)
                {
                    Int(); int len = Int();
                    if (len == 0) return DBNull.Value;
                    int end = Pos + len;
                    byte bt = Byte(); int props = Byte(); int propStart = Pos; Pos += props;
                    int size = end - Pos;
                    object v = bt switch
                    {
                        TdsType.Int1 => (int)b[Pos], TdsType.Int2 => (short)BinaryPrimitives.ReadInt16LittleEndian(b.AsSpan(Pos)),
                        TdsType.Int4 => BinaryPrimitives.ReadInt32LittleEndian(b.AsSpan(Pos)), TdsType.Int8 => BinaryPrimitives.ReadInt64LittleEndian(b.AsSpan(Pos)),
                        TdsType.Bit => b[Pos] != 0, TdsType.Flt8 => BitConverter.ToDouble(b, Pos), TdsType.Flt4 => (double)BitConverter.ToSingle(b, Pos),
                        TdsType.NVarChar or TdsType.NChar => Encoding.Unicode.GetString(b, Pos, size),
                        TdsType.BigVarChar or TdsType.BigChar => Ansi.GetString(b, Pos, size),
                        TdsType.BigVarBinary or TdsType.BigBinary => b.AsSpan(Pos, size).ToArray(),
                        TdsType.Guid => new Guid(b.AsSpan(Pos, 16)),
                        TdsType.DateTime => new DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(b, Pos)).AddTicks((long)Math.Round(BitConverter.ToUInt32(b, Pos + 4) * 10000000m / 300m)),
                        TdsType.DecimalN or TdsType.NumericN => new SqlDecimal(b[propStart], b[propStart + 1], b[Pos] == 1,
                            Enumerable.Range(0, 4).Select(i => 1 + i * 4 < size ? BitConverter.ToInt32(b, Pos + 1 + i * 4) : 0).ToArray()).Value,
                        _ => throw new NotSupportedException($"sql_variant of TDS type 0x{bt:X2} is not supported by the stand-in.")
                    };
                    Pos = end;
                    return v;
                }
            // The fixed-length Flt4, Money, Money4, DateTime and DateTim4 types end up here and
            // throw, although SQL Server accepts them.
            default: throw new NotSupportedException($"TDS type 0x{type:X2} is not supported by the stand-in.");
        }
    }

    DateTime Date3() { int days = b[Pos] | b[Pos + 1] << 8 | b[Pos + 2] << 16; Pos += 3; return DateTime.MinValue.AddDays(days); }

    long Time(byte scale, int len)
    {
        long v = 0;
        for (int i = 0; i < len; i++) v |= (long)b[Pos + i] << (8 * i);
        Pos += len;
        for (int i = scale; i < 7; i++) v *= 10;
        return v;
    }
}

/// <summary>Builds a response message token by token.</summary>
sealed class TdsWriter
{
    public static readonly byte[] Collation = { 0x09, 0x04, 0xD0, 0x00, 0x34 };
    readonly MemoryStream ms = new();
    public byte[] ToArray() => ms.ToArray();
    public int Length => (int)ms.Length;

    public void Byte(byte v) => ms.WriteByte(v);
    public void Bytes(ReadOnlySpan<byte> v) => ms.Write(v);
    public void UShort(int v) { Span<byte> s = stackalloc byte[2]; BinaryPrimitives.WriteUInt16LittleEndian(s, (ushort)v); ms.Write(s); }
    public void Int(int v) { Span<byte> s = stackalloc byte[4]; BinaryPrimitives.WriteInt32LittleEndian(s, v); ms.Write(s); }
    public void UInt(uint v) { Span<byte> s = stackalloc byte[4]; BinaryPrimitives.WriteUInt32LittleEndian(s, v); ms.Write(s); }
    public void Long(long v) { Span<byte> s = stackalloc byte[8]; BinaryPrimitives.WriteInt64LittleEndian(s, v); ms.Write(s); }
    public void BVarChar(string s) { s ??= ""; Byte((byte)s.Length); Bytes(Encoding.Unicode.GetBytes(s)); }
    public void USVarChar(string s) { s ??= ""; UShort(s.Length); Bytes(Encoding.Unicode.GetBytes(s)); }

    /// <summary>Writes a token with a USHORT length prefix filled in from its body.</summary>
    public void Token(byte token, Action<TdsWriter> body)
    {
        var inner = new TdsWriter(); body(inner);
        Byte(token); UShort(inner.Length); Bytes(inner.ToArray());
    }

    public void EnvChange(byte type, string newValue, string oldValue) =>
        Token(0xE3, w => { w.Byte(type); w.BVarChar(newValue); w.BVarChar(oldValue); });

    public void EnvChangeBytes(byte type, byte[] newValue, byte[] oldValue) =>
        Token(0xE3, w => { w.Byte(type); w.Byte((byte)newValue.Length); w.Bytes(newValue); w.Byte((byte)oldValue.Length); w.Bytes(oldValue); });

    public void Done(byte token, int status, int curCmd, long rows)
    {
        Byte(token); UShort(status); UShort(curCmd); Long(rows);
    }

    public void Message(bool error, int number, byte state, byte cls, string text, int line = 1) =>
        Token(error ? (byte)0xAA : (byte)0xAB, w =>
        {
            w.Int(number); w.Byte(state); w.Byte(cls); w.USVarChar(text);
            // The server name is a fixed value and the procedure name is empty, whereas SQL Server
            // sends its own instance name and the procedure's name.
            w.BVarChar("SQLSTANDIN"); w.BVarChar(""); w.Int(line);
        });

    public void Plp(byte[] data)
    {
        Long(data.Length);
        if (data.Length > 0) { Int(data.Length); Bytes(data); }
        Int(0);
    }
}
