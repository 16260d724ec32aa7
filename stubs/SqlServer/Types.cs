// Stands in for SQL Server: TDS data types (TYPE_INFO and values) as read from RPC parameters
// and written in COLMETADATA/ROW/RETURNVALUE tokens.
using System;
using System.Globalization;
using System.IO;
using System.Text;

namespace SqlServerStandin
{
    class Reader
    {
        public byte[] D; public int P;
        public Reader(byte[] d, int p = 0) { D = d; P = p; }
        public bool More => P < D.Length;
        public byte U8() => D[P++];
        public ushort U16() { P += 2; return BitConverter.ToUInt16(D, P - 2); }
        public int I32() { P += 4; return BitConverter.ToInt32(D, P - 4); }
        public long I64() { P += 8; return BitConverter.ToInt64(D, P - 8); }
        public byte[] Bytes(int n) { var b = new byte[n]; Buffer.BlockCopy(D, P, b, 0, n); P += n; return b; }
        public string Ucs(int chars) { P += chars * 2; return Encoding.Unicode.GetString(D, P - chars * 2, chars * 2); }
        public string BVarChar() => Ucs(U8());
        public string UsVarChar() => Ucs(U16());
        public byte[] Plp()
        {
            ulong total = (ulong)I64();
            if (total == ulong.MaxValue) return null;
            var ms = new MemoryStream();
            for (int n = I32(); n != 0; n = I32()) ms.Write(Bytes(n), 0, n);
            return ms.ToArray();
        }
    }

    // TYPE_INFO of one column or parameter (T = TDS type code).
    class TypeInfo
    {
        public byte T; public int Len; public byte Prec, Scale;
        /// <summary>
        /// Every character column and output value is tagged with this one fixed collation, while
        /// SQL Server sends the collation each column actually has.
        /// </summary>
        public static readonly byte[] Collation = { 0x09, 0x04, 0xD0, 0x00, 0x34 }; // SQL_Latin1_General_CP1_CI_AS
        static Encoding ansi;
        public static Encoding Ansi
        {
            get
            {
                // All char, varchar and text bytes are decoded and encoded with code page 1252, or
                // ISO-8859-1 where the runtime lacks 1252, whatever collation came with them; SQL
                // Server converts each value by the code page of its own collation.
                if (ansi == null) { try { ansi = Encoding.GetEncoding(1252); } catch { ansi = Encoding.GetEncoding(28591); } }
                return ansi;
            }
        }
        public TypeInfo(byte t, int len, byte prec = 0, byte scale = 0) { T = t; Len = len; Prec = prec; Scale = scale; }

        public bool IsPlp => (Len == 0xFFFF && (T == 0xE7 || T == 0xA7 || T == 0xA5 || T == 0xEF || T == 0xAF || T == 0xAD)) || T == 0xF1;

        public static TypeInfo Read(Reader r)
        {
            byte t = r.U8();
            switch (t)
            {
                case 0x30: return new TypeInfo(t, 1); case 0x32: return new TypeInfo(t, 1);
                case 0x34: return new TypeInfo(t, 2); case 0x38: return new TypeInfo(t, 4);
                case 0x7F: return new TypeInfo(t, 8); case 0x3E: return new TypeInfo(t, 8);
                case 0x3B: return new TypeInfo(t, 4); case 0x3D: return new TypeInfo(t, 8);
                case 0x3A: return new TypeInfo(t, 4); case 0x3C: return new TypeInfo(t, 8);
                case 0x7A: return new TypeInfo(t, 4); case 0x1F: return new TypeInfo(t, 0);
                case 0x26: case 0x68: case 0x6D: case 0x6E: case 0x6F: case 0x24:
                case 0x25: case 0x27: case 0x2D: case 0x2F: // old-style byte-length binary/char
                    return new TypeInfo(t, r.U8());
                case 0x6A: case 0x6C: case 0x37: case 0x3F:
                    return new TypeInfo(t, r.U8(), r.U8(), r.U8());
                case 0x28: return new TypeInfo(t, 3);
                case 0x29: case 0x2A: case 0x2B: return new TypeInfo(t, 0, 0, r.U8());
                case 0xE7: case 0xA7: case 0xEF: case 0xAF:
                    { var ti = new TypeInfo(t, r.U16()); r.P += 5; return ti; }
                case 0xA5: case 0xAD: return new TypeInfo(t, r.U16());
                case 0x23: case 0x63: { var ti = new TypeInfo(t, r.I32()); r.P += 5; return ti; }
                case 0x22: return new TypeInfo(t, r.I32());
                case 0xF1:
                    // An xml schema collection named by a parameter is read past and dropped, and
                    // Write always sends xml with the no-schema flag, while SQL Server validates
                    // typed xml against its collection.
                    if ((r.U8() & 1) != 0) { r.BVarChar(); r.BVarChar(); r.UsVarChar(); }
                    return new TypeInfo(t, 0xFFFF);
                // Types not listed here, such as sql_variant or table-valued parameters, throw
                // NotSupportedException, while SQL Server accepts them.
                default: throw new NotSupportedException("TDS type 0x" + t.ToString("X2") + " is not supported");
            }
        }

        // The nullable form used when sending a value back.
        public TypeInfo Nullable()
        {
            switch (T)
            {
                case 0x30: case 0x34: case 0x38: case 0x7F: return new TypeInfo(0x26, Len);
                case 0x32: return new TypeInfo(0x68, 1);
                case 0x3E: case 0x3B: return new TypeInfo(0x6D, Len);
                case 0x3D: case 0x3A: return new TypeInfo(0x6F, Len);
                case 0x3C: case 0x7A: return new TypeInfo(0x6E, Len);
                case 0x37: return Dec(0x6A, Prec, Scale);
                case 0x3F: return Dec(0x6C, Prec, Scale);
                case 0x6A: case 0x6C: return Dec(T, Prec, Scale);
                case 0x27: case 0x2F: return new TypeInfo(0xA7, 8000);
                case 0x25: case 0x2D: return new TypeInfo(0xA5, 8000);
                case 0x63: case 0x1F: return new TypeInfo(0xE7, 0xFFFF);
                case 0x23: return new TypeInfo(0xA7, 0xFFFF);
                case 0x22: return new TypeInfo(0xA5, 0xFFFF);
                default: return this;
            }
        }

        public static TypeInfo Dec(byte t, byte prec, byte scale)
        {
            if (prec == 0) prec = 38;
            return new TypeInfo(t, prec <= 9 ? 5 : prec <= 19 ? 9 : prec <= 28 ? 13 : 17, prec, scale);
        }

        public void Write(BinaryWriter w)
        {
            w.Write(T);
            switch (T)
            {
                case 0x26: case 0x68: case 0x6D: case 0x6E: case 0x6F: case 0x24: w.Write((byte)Len); break;
                case 0x6A: case 0x6C: w.Write((byte)Len); w.Write(Prec); w.Write(Scale); break;
                case 0x29: case 0x2A: case 0x2B: w.Write(Scale); break;
                case 0xE7: case 0xA7: case 0xEF: case 0xAF: w.Write((ushort)Len); w.Write(Collation); break;
                case 0xA5: case 0xAD: w.Write((ushort)Len); break;
                case 0xF1: w.Write((byte)0); break;
            }
        }

        static readonly DateTime Epoch1900 = new DateTime(1900, 1, 1);

        public object ReadValue(Reader r)
        {
            int n;
            switch (T)
            {
                case 0x1F: return DBNull.Value;
                case 0x30: case 0x32: case 0x34: case 0x38: case 0x7F: case 0x3E: case 0x3B: case 0x3D: case 0x3A: case 0x3C: case 0x7A:
                    return Fixed(T, r, Len);
                case 0x26: case 0x68: case 0x6D: case 0x6E: case 0x6F:
                    n = r.U8(); if (n == 0) return DBNull.Value;
                    return Fixed(T, r, n);
                case 0x24: n = r.U8(); return n == 0 ? (object)DBNull.Value : new Guid(r.Bytes(16));
                case 0x6A: case 0x6C: case 0x37: case 0x3F:
                    {
                        n = r.U8(); if (n == 0) return DBNull.Value;
                        bool pos = r.U8() == 1;
                        var m = new byte[16]; Buffer.BlockCopy(r.Bytes(n - 1), 0, m, 0, n - 1);
                        return new decimal(BitConverter.ToInt32(m, 0), BitConverter.ToInt32(m, 4), BitConverter.ToInt32(m, 8), !pos, Scale);
                    }
                case 0x28: n = r.U8(); return n == 0 ? (object)DBNull.Value : DateTime.MinValue.AddDays(Int3(r));
                case 0x29: case 0x2A: case 0x2B:
                    {
                        n = r.U8(); if (n == 0) return DBNull.Value;
                        int tl = Scale <= 2 ? 3 : Scale <= 4 ? 4 : 5;
                        var tb = new byte[8]; Buffer.BlockCopy(r.Bytes(tl), 0, tb, 0, tl);
                        long ticks = BitConverter.ToInt64(tb, 0) * (long)Math.Pow(10, 7 - Scale);
                        if (T == 0x29) return new TimeSpan(ticks);
                        DateTime dt = DateTime.MinValue.AddDays(Int3(r)).AddTicks(ticks);
                        if (T == 0x2A) return dt;
                        short off = (short)r.U16();
                        return new DateTimeOffset(dt.AddMinutes(off), TimeSpan.FromMinutes(off));
                    }
                case 0xE7: case 0xEF: case 0xA7: case 0xAF: case 0xA5: case 0xAD: case 0xF1:
                    {
                        byte[] b;
                        if (IsPlp) b = r.Plp();
                        else { n = r.U16(); b = n == 0xFFFF ? null : r.Bytes(n); }
                        return Decode(b);
                    }
                case 0x23: case 0x63: case 0x22:
                    { n = r.I32(); return Decode(n == -1 ? null : r.Bytes(n)); }
                case 0x25: case 0x27: case 0x2D: case 0x2F:
                    { n = r.U8(); return Decode(n == 0 ? null : r.Bytes(n)); }
            }
            throw new NotSupportedException("TDS type 0x" + T.ToString("X2"));
        }

        object Decode(byte[] b)
        {
            if (b == null) return DBNull.Value;
            switch (T)
            {
                case 0xE7: case 0xEF: case 0x63: return Encoding.Unicode.GetString(b);
                case 0xF1: return Encoding.Unicode.GetString(b).TrimStart('\uFEFF');
                case 0xA7: case 0xAF: case 0x23: case 0x27: case 0x2F: return Ansi.GetString(b);
                default: return b;
            }
        }

        static int Int3(Reader r) { var b = r.Bytes(3); return b[0] | b[1] << 8 | b[2] << 16; }

        static object Fixed(byte t, Reader r, int n)
        {
            switch (t)
            {
                case 0x30: case 0x34: case 0x38: case 0x7F: case 0x26:
                    return n == 1 ? r.U8() : n == 2 ? (short)r.U16() : n == 4 ? r.I32() : (object)r.I64();
                case 0x32: case 0x68: return r.U8() != 0;
                case 0x3E: case 0x3B: case 0x6D:
                    return n == 4 ? (double)BitConverter.ToSingle(r.Bytes(4), 0) : BitConverter.ToDouble(r.Bytes(8), 0);
                case 0x3C: case 0x7A: case 0x6E:
                    if (n == 4) return r.I32() / 10000m;
                    { long hi = r.I32(); long lo = (uint)r.I32(); return (hi << 32 | lo) / 10000m; }
                default: // datetime
                    if (n == 4) { int days = r.U16(); return Epoch1900.AddDays(days).AddMinutes(r.U16()); }
                    { int days = r.I32(); long t300 = (uint)r.I32(); return Epoch1900.AddDays(days).AddMilliseconds(Math.Round(t300 * 10 / 3.0)); }
            }
        }

        // Writes one value (ROW or RETURNVALUE); v is any CLR value, converted to this type.
        public void WriteValue(BinaryWriter w, object v)
        {
            bool nul = v == null || v is DBNull;
            var inv = CultureInfo.InvariantCulture;
            switch (T)
            {
                case 0x26:
                    if (nul) { w.Write((byte)0); return; }
                    w.Write((byte)Len);
                    long l = v is string s0 ? long.Parse(s0, inv) : Convert.ToInt64(v, inv);
                    if (Len == 1) w.Write((byte)l); else if (Len == 2) w.Write((short)l); else if (Len == 4) w.Write(checked((int)l)); else w.Write(l);
                    return;
                case 0x68:
                    if (nul) { w.Write((byte)0); return; }
                    w.Write((byte)1); w.Write((byte)(ToBool(v) ? 1 : 0)); return;
                case 0x6D:
                    if (nul) { w.Write((byte)0); return; }
                    w.Write((byte)Len);
                    if (Len == 4) w.Write(Convert.ToSingle(v, inv)); else w.Write(Convert.ToDouble(v, inv));
                    return;
                case 0x6E:
                    {
                        if (nul) { w.Write((byte)0); return; }
                        w.Write((byte)Len);
                        long m = (long)decimal.Round(Convert.ToDecimal(v, inv) * 10000m);
                        if (Len == 4) w.Write((int)m); else { w.Write((int)(m >> 32)); w.Write((uint)m); }
                        return;
                    }
                case 0x6A: case 0x6C:
                    {
                        if (nul) { w.Write((byte)0); return; }
                        decimal d = decimal.Round(Convert.ToDecimal(v, inv), Scale);
                        decimal mant = decimal.Truncate(Math.Abs(d) * (decimal)Math.Pow(10, Scale));
                        int[] bits = decimal.GetBits(mant);
                        w.Write((byte)Len); w.Write((byte)(d < 0 ? 0 : 1));
                        var mb = new byte[16];
                        for (int i = 0; i < 3; i++) Buffer.BlockCopy(BitConverter.GetBytes(bits[i]), 0, mb, i * 4, 4);
                        w.Write(mb, 0, Len - 1);
                        return;
                    }
                case 0x6F:
                    {
                        if (nul) { w.Write((byte)0); return; }
                        DateTime dt = ToDate(v);
                        w.Write((byte)Len);
                        if (Len == 4) { w.Write((ushort)(dt.Date - Epoch1900).Days); w.Write((ushort)dt.TimeOfDay.TotalMinutes); return; }
                        w.Write((dt.Date - Epoch1900).Days);
                        w.Write((uint)Math.Round(dt.TimeOfDay.Ticks * 300.0 / TimeSpan.TicksPerSecond));
                        return;
                    }
                case 0x28:
                    if (nul) { w.Write((byte)0); return; }
                    w.Write((byte)3); Int3(w, (ToDate(v) - DateTime.MinValue).Days); return;
                case 0x29: case 0x2A: case 0x2B:
                    {
                        if (nul) { w.Write((byte)0); return; }
                        int tl = Scale <= 2 ? 3 : Scale <= 4 ? 4 : 5;
                        DateTime dt; TimeSpan off = TimeSpan.Zero;
                        if (v is TimeSpan ts) dt = DateTime.MinValue.Add(ts);
                        else if (v is DateTimeOffset dto) { dt = dto.UtcDateTime; off = dto.Offset; }
                        else dt = ToDate(v);
                        w.Write((byte)(tl + (T == 0x29 ? 0 : 3) + (T == 0x2B ? 2 : 0)));
                        long units = dt.TimeOfDay.Ticks / (long)Math.Pow(10, 7 - Scale);
                        w.Write(BitConverter.GetBytes(units), 0, tl);
                        if (T != 0x29) Int3(w, (dt.Date - DateTime.MinValue).Days);
                        if (T == 0x2B) w.Write((short)off.TotalMinutes);
                        return;
                    }
                case 0x24:
                    if (nul) { w.Write((byte)0); return; }
                    w.Write((byte)16);
                    w.Write(v is Guid g ? g.ToByteArray() : v is byte[] gb ? gb : new Guid(Convert.ToString(v, inv)).ToByteArray());
                    return;
                default: // character and binary types
                    {
                        byte[] b = null;
                        if (!nul)
                        {
                            if (T == 0xA5 || T == 0xAD) b = v as byte[] ?? Encoding.UTF8.GetBytes(Convert.ToString(v, inv));
                            else
                            {
                                string s = v is byte[] bs ? Encoding.UTF8.GetString(bs) : v is DateTime dv ? dv.ToString("yyyy-MM-dd HH:mm:ss.FFF", inv)
                                    : v is bool bv ? (bv ? "1" : "0") : Convert.ToString(v, inv);
                                b = (T == 0xA7 || T == 0xAF ? Ansi : Encoding.Unicode).GetBytes(s);
                            }
                        }
                        if (IsPlp)
                        {
                            if (b == null) { w.Write(ulong.MaxValue); return; }
                            w.Write((ulong)b.Length);
                            if (b.Length > 0) { w.Write(b.Length); w.Write(b); }
                            w.Write(0);
                            return;
                        }
                        if (b == null) { w.Write(ushort.MaxValue); return; }
                        int len = Math.Min(b.Length, Len);
                        w.Write((ushort)len); w.Write(b, 0, len);
                        return;
                    }
            }
        }

        static void Int3(BinaryWriter w, int x) { w.Write((byte)x); w.Write((byte)(x >> 8)); w.Write((byte)(x >> 16)); }

        public static bool ToBool(object v)
        {
            if (v is string s) return long.TryParse(s, out long n) ? n != 0 : bool.Parse(s);
            return Convert.ToBoolean(v, CultureInfo.InvariantCulture);
        }

        public static DateTime ToDate(object v)
        {
            if (v is DateTime d) return d;
            if (v is DateTimeOffset o) return o.DateTime;
            return DateTime.Parse(Convert.ToString(v, CultureInfo.InvariantCulture), CultureInfo.InvariantCulture, DateTimeStyles.AllowWhiteSpaces);
        }
    }
}
