// Stand-in for Microsoft SQL Server: the TDS 7.x wire protocol (packets, login, requests, result tokens).
using System.Buffers.Binary;
using System.Net.Sockets;
using System.Text;

namespace SqlServer;

class Param { public string Name, Type; public object Value; }

/// <summary>Builds one response as TDS tokens and sends it in packets.</summary>
class Tds
{
    public const byte DONE = 0xFD, DONEPROC = 0xFE, DONEINPROC = 0xFF;
    static readonly byte[] Collation = { 0x09, 0x04, 0xD0, 0x00, 0x34 }; // SQL_Latin1_General_CP1_CI_AS
    readonly MemoryStream m = new();
    readonly Stream net;
    public int PacketSize = 4096;
    byte packetId = 1;

    public Tds(Stream net) { this.net = net; }

    void B(int v) => m.WriteByte((byte)v);
    void U16(int v) { B(v); B(v >> 8); }
    void U32(long v) { U16((int)v); U16((int)(v >> 16)); }
    void U64(long v) { U32(v); U32(v >> 32); }
    void Bytes(byte[] b) => m.Write(b);
    void BStr(string s) { s ??= ""; B(s.Length); Bytes(Encoding.Unicode.GetBytes(s)); }
    void UsStr(string s) { s ??= ""; U16(s.Length); Bytes(Encoding.Unicode.GetBytes(s)); }

    /// <summary>Writes a token whose body is prefixed by its 16-bit length.</summary>
    void Sized(byte token, Action body)
    {
        B(token); long at = m.Position; U16(0); body();
        long end = m.Position; m.Position = at; U16((int)(end - at - 2)); m.Position = end;
    }

    public void Flush(byte type = 4)
    {
        var data = m.ToArray(); m.SetLength(0);
        int off = 0;
        do
        {
            int n = Math.Min(PacketSize - 8, data.Length - off);
            var h = new byte[8] { type, (byte)(off + n == data.Length ? 1 : 0), (byte)((n + 8) >> 8), (byte)(n + 8), 0, 51, packetId++, 0 };
            net.Write(h); net.Write(data, off, n);
            off += n;
        } while (off < data.Length);
        net.Flush();
    }

    /// <summary>
    /// Encryption is always refused, so the login and all data travel unencrypted, where a real SQL
    /// Server can negotiate TLS here.
    /// </summary>
    public void PreLoginReply()
    {
        // VERSION, ENCRYPTION (NOT_SUP), INSTOPT, THREADID, MARS, terminator
        byte[][] opts = { new byte[] { 11, 0, 0x0C, 0x38, 0, 0 }, new byte[] { 2 }, new byte[] { 0 }, Array.Empty<byte>(), new byte[] { 0 } };
        int off = opts.Length * 5 + 1;
        for (int i = 0; i < opts.Length; i++) { B(i); B(off >> 8); B(off); B(opts[i].Length >> 8); B(opts[i].Length); off += opts[i].Length; }
        B(0xFF);
        foreach (var o in opts) Bytes(o);
    }

    public void LoginAck(string db, int packetSize)
    {
        EnvChange(1, db, "master");
        Sized(0xE3, () => { B(7); B(5); Bytes(Collation); B(0); });
        EnvChange(2, "us_english", "");
        Sized(0xAD, () => { B(1); B(0x74); B(0); B(0); B(4); BStr("Microsoft SQL Server"); B(11); B(0); B(0x0C); B(0x38); });
        EnvChange(4, packetSize.ToString(), "4096");
        Done(DONE, 0, 0, 0);
    }

    void EnvChange(int type, string nv, string ov) => Sized(0xE3, () => { B(type); BStr(nv); BStr(ov); });

    public void Done(byte token, ushort status, ushort curCmd, long count) { B(token); U16(status); U16(curCmd); U64(count); }

    public void Error(int number, string msg, int cls)
    {
        // The state and the line number are always 1 and the procedure name is always empty,
        // whereas SQL Server reports the actual state, procedure and line.
        Sized(0xAA, () => { U32(number); B(1); B(cls); UsStr(msg); BStr("SqlServer"); BStr(""); U32(1); });
    }

    public void Result(List<Col> cols, List<object[]> rows, bool browse)
    {
        B(0x81); U16(cols.Count);
        foreach (var c in cols)
        {
            U32(0);
            U16((c.Nullable ? 1 : 0) | (c.Updatable ? 0x08 : 0) | (c.Identity ? 0x10 : 0) | (c.BaseTable == null ? 0x20 : 0));
            TypeInfo(c);
            BStr(c.Name);
        }
        if (browse)
        {
            var tables = cols.Where(c => c.BaseTable != null).Select(c => c.BaseTable).Distinct(StringComparer.OrdinalIgnoreCase).ToList();
            Sized(0xA4, () => { foreach (var t in tables) { B(1); UsStr(t); } });
            Sized(0xA5, () =>
            {
                for (int i = 0; i < cols.Count; i++)
                {
                    var c = cols[i];
                    bool diff = c.BaseColumn != null && c.BaseColumn != c.Name;
                    B(i + 1); B(c.BaseTable == null ? 0 : tables.FindIndex(t => string.Equals(t, c.BaseTable, StringComparison.OrdinalIgnoreCase)) + 1);
                    B((c.BaseTable == null ? 0x04 : 0) | (c.Key ? 0x08 : 0) | (diff ? 0x20 : 0));
                    if (diff) BStr(c.BaseColumn);
                }
            });
        }
        foreach (var r in rows)
        {
            B(0xD1);
            for (int i = 0; i < cols.Count; i++) Value(cols[i], r[i]);
        }
    }

    void TypeInfo(Col c)
    {
        if (!c.Nullable && Fixed(c) > 0) { B(c.Ty switch { "int" => 0x38, "bigint" => 0x7F, "bit" => 0x32, "float" => 0x3E, _ => 0x3D }); return; }
        switch (c.Ty)
        {
            case "int": B(0x26); B(4); break;
            case "bigint": B(0x26); B(8); break;
            case "bit": B(0x68); B(1); break;
            case "float": B(0x6D); B(8); break;
            case "datetime": B(0x6F); B(8); break;
            case "decimal": B(0x6A); B(17); B(c.Prec); B(c.Scale); break;
            case "varbinary": B(0xA5); U16(c.Len < 0 || c.Len > 8000 ? 0xFFFF : c.Len); break;
            // Every type not named above, such as date, datetime2, money or uniqueidentifier, is
            // described as nvarchar. Such values therefore reach the client as text rather than as
            // the native types SQL Server would send.
            default: B(0xE7); U16(c.Len < 0 || c.Len > 4000 ? 0xFFFF : c.Len * 2); Bytes(Collation); break;
        }
    }

    static int Fixed(Col c) => c.Ty switch { "int" => 4, "bigint" => 8, "bit" => 1, "float" => 8, "datetime" => 8, _ => 0 };

    void Value(Col c, object v)
    {
        if (v is DBNull) v = null;
        bool fix = !c.Nullable && Fixed(c) > 0; // NOT NULL columns go as fixed-length types, without a length byte
        void Len(int n) { if (!fix) B(n); }
        void Null() { if (fix) for (int i = 0; i < Fixed(c); i++) B(0); else B(0); }
        try
        {
            switch (c.Ty)
            {
                case "int" or "bigint":
                    if (v == null) { Null(); return; }
                    long l = v is string s ? (long)decimal.Parse(s, System.Globalization.CultureInfo.InvariantCulture) : Convert.ToInt64(v);
                    if (c.Ty == "int") { Len(4); U32(l); } else { Len(8); U64(l); }
                    return;
                case "bit":
                    if (v == null) { Null(); return; }
                    int bv = v is string sb ? (sb is "1" or "true" or "True" ? 1 : 0) : Convert.ToDouble(v) != 0 ? 1 : 0;
                    Len(1); B(bv); return;
                case "float":
                    if (v == null) { Null(); return; }
                    double fv = Convert.ToDouble(v, System.Globalization.CultureInfo.InvariantCulture);
                    Len(8); U64(BitConverter.DoubleToInt64Bits(fv)); return;
                case "datetime":
                    var d = v == null ? null : Col.Date(v);
                    if (d == null) { Null(); return; }
                    var base1900 = new DateTime(1900, 1, 1);
                    Len(8); U32((long)(d.Value.Date - base1900).TotalDays); U32((long)Math.Round(d.Value.TimeOfDay.TotalMilliseconds * 0.3)); return;
                case "decimal":
                    if (v == null) { B(0); return; }
                    decimal x = Math.Round(Convert.ToDecimal(v, System.Globalization.CultureInfo.InvariantCulture), c.Scale);
                    for (int i = 0; i < c.Scale; i++) x *= 10;
                    var bits = decimal.GetBits(decimal.Truncate(Math.Abs(x)));
                    B(17); B(x < 0 ? 0 : 1); U32(bits[0]); U32(bits[1]); U32(bits[2]); U32(0); return;
            }
        }
        catch (Exception e) when (e is FormatException or InvalidCastException or OverflowException) { v = null; if (c.Ty != "nvarchar" && c.Ty != "varbinary") { if (c.Ty == "decimal") B(0); else Null(); return; } }
        byte[] data = v == null ? null : v as byte[] ?? Encoding.Unicode.GetBytes(v is double db ? db.ToString(System.Globalization.CultureInfo.InvariantCulture) : Convert.ToString(v, System.Globalization.CultureInfo.InvariantCulture));
        bool plp = c.Len < 0 || c.Len > (c.Ty == "varbinary" ? 8000 : 4000);
        if (!plp) { if (data == null) U16(0xFFFF); else { U16(data.Length); Bytes(data); } return; }
        if (data == null) { U64(-1); return; }
        U64(data.Length);
        if (data.Length > 0) { U32(data.Length); Bytes(data); }
        U32(0);
    }
}

/// <summary>One client connection: reads requests, hands them to its Session, writes the replies.</summary>
class Conn
{
    readonly NetworkStream net;
    readonly Session s = new();
    Tds o;

    public Conn(TcpClient c) { net = c.GetStream(); o = new Tds(net); s.O = o; }

    (byte type, byte status, byte[] data) Read()
    {
        var all = new MemoryStream(); byte type = 0, status = 0;
        var h = new byte[8];
        do
        {
            if (!Fill(h)) return (0, 0, null);
            type = h[0]; status |= h[1];
            var body = new byte[((h[2] << 8) | h[3]) - 8];
            if (!Fill(body)) return (0, 0, null);
            all.Write(body);
        } while ((h[1] & 1) == 0);
        return (type, status, all.ToArray());
    }

    bool Fill(byte[] b)
    {
        int off = 0;
        while (off < b.Length) { int n = net.Read(b, off, b.Length - off); if (n <= 0) return false; off += n; }
        return true;
    }

    public void Run()
    {
        try
        {
            while (true)
            {
                var (type, status, d) = Read();
                if (d == null) return;
                if ((status & 0x18) != 0) s.Reset(); // pooled connection reset
                // Any failure other than a broken connection is reported as error 50000 at
                // severity 16 with the exception's message, whereas SQL Server sends each error's
                // own number and severity.
                try { Handle(type, d); }
                catch (Exception e) when (e is not IOException) { o.Error(50000, e.Message, 16); o.Done(Tds.DONE, 2, 0, 0); }
                o.Flush();
                if (type == 0x10) o.PacketSize = BitConverter.ToInt32(d, 8);
            }
        }
        catch (IOException) { }
        finally { s.Db?.Dispose(); net.Dispose(); }
    }

    void Handle(byte type, byte[] d)
    {
        int p = type is 0x01 or 0x03 ? BitConverter.ToInt32(d, 0) : 0; // skip ALL_HEADERS
        switch (type)
        {
            case 0x12: o.PreLoginReply(); break;
            case 0x10:
                s.Open(Encoding.Unicode.GetString(d, BitConverter.ToUInt16(d, 68), BitConverter.ToUInt16(d, 70) * 2));
                o.LoginAck(s.Name, BitConverter.ToInt32(d, 8));
                break;
            case 0x01: s.Batch(Encoding.Unicode.GetString(d, p, d.Length - p)); break;
            case 0x03:
                while (p < d.Length)
                {
                    var (name, ps) = Rpc(d, ref p);
                    s.Rpc(name, ps);
                    while (p < d.Length && (d[p] == 0x80 || d[p] == 0xFF)) p++;
                }
                break;
            // An attention is acknowledged at once and cancels nothing, because each request here
            // has already run to completion before the next packet is read.
            case 0x06: o.Done(Tds.DONE, 0x20, 0, 0); break;
            default: o.Error(4002, $"Unsupported TDS packet type {type}.", 16); o.Done(Tds.DONE, 2, 0, 0); break;
        }
    }

    static (string, List<Param>) Rpc(byte[] d, ref int p)
    {
        int nl = BitConverter.ToUInt16(d, p); p += 2;
        string name;
        // Only procedure id 10 is given its name. Other procedure ids, which SQL Server maps to
        // further system procedures, get only a placeholder name here.
        if (nl == 0xFFFF) { int id = BitConverter.ToUInt16(d, p); p += 2; name = id == 10 ? "sp_executesql" : "proc#" + id; }
        else { name = Encoding.Unicode.GetString(d, p, nl * 2); p += nl * 2; }
        p += 2; // option flags
        var ps = new List<Param>();
        while (p < d.Length && d[p] != 0x80 && d[p] != 0xFF)
        {
            var x = new Param();
            int l = d[p++]; x.Name = Encoding.Unicode.GetString(d, p, l * 2); p += l * 2;
            p++; // status flags
            x.Value = ReadValue(d, ref p, out x.Type);
            ps.Add(x);
        }
        return (name, ps);
    }

    /// <summary>Reads one TYPE_INFO and value of an RPC parameter as a plain CLR value.</summary>
    static object ReadValue(byte[] d, ref int p, out string ty)
    {
        // Parameter types not handled below, for example xml, sql_variant or table-valued
        // parameters, raise SqlError, where SQL Server accepts them.
        byte t = d[p++];
        int fixedLen = t switch { 0x30 => 1, 0x32 => 1, 0x34 => 2, 0x38 => 4, 0x7F => 8, 0x3B => 4, 0x3E => 8, 0x3D => 8, 0x3A => 4, 0x3C => 8, 0x7A => 4, _ => -1 };
        int len;
        if (fixedLen >= 0) len = fixedLen;
        else if (t is 0x26 or 0x68 or 0x6D or 0x6F or 0x6E or 0x24)
        { p++; len = d[p++]; }
        else if (t is 0x6A or 0x6C)
        {
            p++; byte prec = d[p++], scale = d[p++]; len = d[p++];
            ty = $"decimal({prec},{scale})";
            if (len == 0) return null;
            bool pos = d[p] == 1;
            var mag = new System.Numerics.BigInteger(d.AsSpan(p + 1, len - 1), isUnsigned: true);
            p += len;
            decimal v = (decimal)mag; for (int i = 0; i < scale; i++) v /= 10;
            return pos ? v : -v;
        }
        else if (t is 0x28) { len = d[p++]; ty = "date"; if (len == 0) return null; int days = d[p] | d[p + 1] << 8 | d[p + 2] << 16; p += 3; return new DateTime(1, 1, 1).AddDays(days); }
        else if (t is 0x29 or 0x2A or 0x2B)
        {
            int scale = d[p++]; len = d[p++]; ty = t == 0x29 ? "time" : "datetime2";
            if (len == 0) return null;
            int tl = len - (t == 0x29 ? 0 : 3) - (t == 0x2B ? 2 : 0);
            long ticks = 0; for (int i = tl - 1; i >= 0; i--) ticks = ticks << 8 | d[p + i];
            for (int i = scale; i < 7; i++) ticks *= 10;
            var r = new DateTime(1, 1, 1).AddTicks(ticks);
            if (t != 0x29) { int days = d[p + tl] | d[p + tl + 1] << 8 | d[p + tl + 2] << 16; r = r.AddDays(days); }
            p += len;
            return t == 0x29 ? r.TimeOfDay.ToString() : r;
        }
        else if (t is 0xE7 or 0xEF or 0xA7 or 0xAF or 0xA5 or 0xAD)
        {
            int max = BitConverter.ToUInt16(d, p); p += 2;
            bool text = t is 0xE7 or 0xEF or 0xA7 or 0xAF, uni = t is 0xE7 or 0xEF;
            if (text) p += 5;
            ty = uni ? "nvarchar(max)" : text ? "varchar(max)" : "varbinary(max)";
            byte[] raw;
            if (max == 0xFFFF)
            {
                long total = BitConverter.ToInt64(d, p); p += 8;
                if (total == -1) return null;
                var ms = new MemoryStream();
                while (true) { int cl = BitConverter.ToInt32(d, p); p += 4; if (cl == 0) break; ms.Write(d, p, cl); p += cl; }
                raw = ms.ToArray();
            }
            else
            {
                int l = BitConverter.ToUInt16(d, p); p += 2;
                if (l == 0xFFFF) return null;
                raw = d.AsSpan(p, l).ToArray(); p += l;
            }
            return uni ? Encoding.Unicode.GetString(raw) : text ? Encoding.Latin1.GetString(raw) : raw;
        }
        else if (t is 0x63 or 0x23 or 0x22)
        {
            p += 4; if (t != 0x22) p += 5;
            int l = BitConverter.ToInt32(d, p); p += 4;
            ty = t == 0x22 ? "image" : "ntext";
            if (l == -1) return null;
            var raw = d.AsSpan(p, l).ToArray(); p += l;
            return t == 0x63 ? Encoding.Unicode.GetString(raw) : t == 0x23 ? Encoding.Latin1.GetString(raw) : raw;
        }
        else throw new SqlError($"Unsupported parameter type 0x{t:X2}.");
        ty = t switch { 0x68 or 0x32 => "bit", 0x6D or 0x3B or 0x3E => "float", 0x6F or 0x3D or 0x3A => "datetime", 0x6E or 0x3C or 0x7A => "money", 0x24 => "uniqueidentifier", _ => len == 8 ? "bigint" : "int" };
        if (len == 0) return null;
        var s = d.AsSpan(p, len); p += len;
        switch (t)
        {
            case 0x68 or 0x32: return s[0] != 0;
            case 0x6D or 0x3B or 0x3E: return len == 4 ? BitConverter.ToSingle(s) : BitConverter.ToDouble(s);
            case 0x6F or 0x3D or 0x3A:
                if (len == 4) return new DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(s)).AddMinutes(BitConverter.ToUInt16(s[2..]));
                return new DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(s)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(s[4..]) / 0.3));
            case 0x6E or 0x3C or 0x7A:
                long mv = len == 4 ? BitConverter.ToInt32(s) : ((long)BitConverter.ToInt32(s) << 32) | BitConverter.ToUInt32(s[4..]);
                return mv / 10000m;
            case 0x24: return new Guid(s);
        }
        return len switch { 1 => (long)s[0], 2 => (long)BitConverter.ToInt16(s), 4 => (long)BitConverter.ToInt32(s), _ => BitConverter.ToInt64(s) };
    }
}
