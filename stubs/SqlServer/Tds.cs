// Stands in for SQL Server's wire format (TDS 7.x): the message framing, the tokens the stand-in
// answers with, and the parameter types SqlClient sends in RPC calls.
using System;
using System.IO;
using System.Numerics;
using System.Text;

namespace SqlServerStandIn
{
    // The column and parameter types the stand-in writes back.
    enum Kind { Int, Bit, Dec, Flt, DateTime, NVarChar, NVarCharMax, VarBin, VarBinMax, Guid }

    class OutType
    {
        public Kind Kind;
        public int Len;          // bytes for Int/Flt, characters for NVarChar, bytes for VarBin
        public byte Prec, Scale;

        /// <summary>
        /// The kind comes from the .NET type alone, not from the source column. Text columns go out
        /// as NVarChar of 4000 characters, or as NVarCharMax when size exceeds 4000; binary ones go
        /// out as VarBin of 8000 or VarBinMax. SQL Server reports each column's declared type and
        /// length.
        /// </summary>
        public static OutType For(Type t, int size, int prec, int scale)
        {
            if (t == typeof(bool)) return new OutType { Kind = Kind.Bit, Len = 1 };
            if (t == typeof(byte)) return new OutType { Kind = Kind.Int, Len = 1 };
            if (t == typeof(sbyte) || t == typeof(short)) return new OutType { Kind = Kind.Int, Len = 2 };
            if (t == typeof(ushort) || t == typeof(int)) return new OutType { Kind = Kind.Int, Len = 4 };
            if (t == typeof(uint) || t == typeof(long) || t == typeof(ulong)) return new OutType { Kind = Kind.Int, Len = 8 };
            if (t == typeof(decimal))
                return new OutType { Kind = Kind.Dec, Prec = (byte)Math.Min(Math.Max(prec, 1), 38), Scale = (byte)Math.Min(Math.Max(scale, 0), 28) };
            if (t == typeof(double)) return new OutType { Kind = Kind.Flt, Len = 8 };
            if (t == typeof(float)) return new OutType { Kind = Kind.Flt, Len = 4 };
            if (t == typeof(DateTime)) return new OutType { Kind = Kind.DateTime, Len = 8 };
            if (t == typeof(Guid)) return new OutType { Kind = Kind.Guid, Len = 16 };
            if (t == typeof(byte[])) return size > 0 && size <= 8000 ? new OutType { Kind = Kind.VarBin, Len = 8000 } : new OutType { Kind = Kind.VarBinMax };
            return size <= 4000 ? new OutType { Kind = Kind.NVarChar, Len = 4000 } : new OutType { Kind = Kind.NVarCharMax };
        }
    }

    // A parameter type as SqlClient declares it in an RPC call.
    class TypeInfo
    {
        public byte Type;
        public int MaxLen;
        public byte Prec, Scale;
        public bool IsChar => Type == 0xAF || Type == 0xEF;              // char / nchar: padded
        public bool IsText => Type == 0xA7 || Type == 0xAF || Type == 0xE7 || Type == 0xEF || Type == 0x23 || Type == 0x63;
        public bool IsPlp => MaxLen == 0xFFFF && (IsText || Type == 0xA5 || Type == 0xAD) || Type == 0xF1;

        // The type a value of this declaration is written back as (output parameters).
        public OutType Out()
        {
            // Output parameters come back in the kind chosen here, which can differ from their
            // declaration. The types ReadValue reads in 1/10000 units return as Dec(19,4), and the
            // date types listed return as DateTime. Text that is not max-length returns as
            // NVarChar of 4000 characters, so longer text is cut.
            switch (Type)
            {
                case 0x26: case 0x30: case 0x34: case 0x38: case 0x7F:
                    return new OutType { Kind = Kind.Int, Len = MaxLen };
                case 0x68: case 0x32: return new OutType { Kind = Kind.Bit, Len = 1 };
                case 0x6A: case 0x6C: case 0x37: case 0x3F: return new OutType { Kind = Kind.Dec, Prec = Prec, Scale = Scale };
                case 0x6E: case 0x3C: case 0x7A: return new OutType { Kind = Kind.Dec, Prec = 19, Scale = 4 };
                case 0x6D: case 0x3B: case 0x3E: return new OutType { Kind = Kind.Flt, Len = MaxLen };
                case 0x24: return new OutType { Kind = Kind.Guid, Len = 16 };
                case 0x6F: case 0x3A: case 0x3D: case 0x28: case 0x2A: return new OutType { Kind = Kind.DateTime, Len = 8 };
                case 0xA5: case 0xAD: case 0x22: return IsPlp || Type == 0x22 ? new OutType { Kind = Kind.VarBinMax } : new OutType { Kind = Kind.VarBin, Len = 8000 };
                default: return IsPlp || Type == 0x23 || Type == 0x63 ? new OutType { Kind = Kind.NVarCharMax } : new OutType { Kind = Kind.NVarChar, Len = 4000 };
            }
        }

        // Declared length in characters of a char/nchar parameter.
        public int Chars => Type == 0xEF ? MaxLen / 2 : MaxLen;
    }

    class TdsReader
    {
        readonly byte[] b;
        public int Pos;
        public TdsReader(byte[] data, int pos = 0) { b = data; Pos = pos; }
        public bool More => Pos < b.Length;
        public byte Peek => b[Pos];
        public byte Byte() => b[Pos++];
        public ushort UShort() { Pos += 2; return BitConverter.ToUInt16(b, Pos - 2); }
        public int Int() { Pos += 4; return BitConverter.ToInt32(b, Pos - 4); }
        public uint UInt() { Pos += 4; return BitConverter.ToUInt32(b, Pos - 4); }
        public ulong ULong() { Pos += 8; return BitConverter.ToUInt64(b, Pos - 8); }
        public byte[] Bytes(int n) { var r = new byte[n]; Buffer.BlockCopy(b, Pos, r, 0, n); Pos += n; return r; }
        public string Unicode(int chars) { Pos += chars * 2; return Encoding.Unicode.GetString(b, Pos - chars * 2, chars * 2); }
        public string BVarChar() => Unicode(Byte());
        public string USVarChar() => Unicode(UShort());

        // Skips the ALL_HEADERS block that opens batches and RPC requests.
        public void SkipAllHeaders() { int n = BitConverter.ToInt32(b, Pos); if (n >= 4 && n <= b.Length - Pos) Pos += n; }

        public TypeInfo ReadTypeInfo()
        {
            var t = new TypeInfo { Type = Byte() };
            switch (t.Type)
            {
                case 0x30: t.MaxLen = 1; break;
                case 0x32: t.MaxLen = 1; break;
                case 0x34: t.MaxLen = 2; break;
                case 0x38: case 0x3B: case 0x3A: case 0x7A: t.MaxLen = 4; break;
                case 0x7F: case 0x3E: case 0x3D: case 0x3C: t.MaxLen = 8; break;
                case 0x26: case 0x68: case 0x6D: case 0x6E: case 0x6F: case 0x24: t.MaxLen = Byte(); break;
                case 0x6A: case 0x6C: case 0x37: case 0x3F: t.MaxLen = Byte(); t.Prec = Byte(); t.Scale = Byte(); break;
                case 0x28: break;
                case 0x29: case 0x2A: case 0x2B: t.Scale = Byte(); break;
                case 0xA5: case 0xAD: t.MaxLen = UShort(); break;
                // The five collation bytes are skipped. Text is then decoded with the fixed Ansi
                // encoding whatever collation the client declared, whereas SQL Server honours the
                // parameter's collation.
                case 0xA7: case 0xAF: case 0xE7: case 0xEF: t.MaxLen = UShort(); Pos += 5; break;
                case 0x23: case 0x63: t.MaxLen = Int(); Pos += 5; break;
                case 0x22: t.MaxLen = Int(); break;
                case 0xF1: if (Byte() == 1) { BVarChar(); BVarChar(); USVarChar(); } break;
                // Types not listed here, table-valued parameters for example, make the call fail,
                // whereas SQL Server accepts them.
                default: throw new NotSupportedException("parameter type 0x" + t.Type.ToString("X2"));
            }
            return t;
        }

        byte[] Plp()
        {
            ulong total = ULong();
            if (total == ulong.MaxValue) return null;
            var ms = new MemoryStream();
            for (uint n; (n = UInt()) != 0;) ms.Write(Bytes((int)n), 0, (int)n);
            return ms.ToArray();
        }

        public object ReadValue(TypeInfo t)
        {
            byte[] raw;
            int len;
            switch (t.Type)
            {
                case 0x28: len = Byte(); return len == 0 ? null : (object)new DateTime(1, 1, 1).AddDays(Days3());
                case 0x29: case 0x2A: case 0x2B:
                    len = Byte();
                    if (len == 0) return null;
                    int tl = t.Scale <= 2 ? 3 : t.Scale <= 4 ? 4 : 5;
                    ulong units = 0;
                    for (int i = 0; i < tl; i++) units |= (ulong)Byte() << (8 * i);
                    var time = TimeSpan.FromTicks((long)(units * (ulong)Math.Pow(10, 7 - t.Scale)));
                    // A time value is passed on as text in TimeSpan's format, not as a time.
                    if (t.Type == 0x29) return time.ToString();
                    var dt = new DateTime(1, 1, 1).AddDays(Days3()).Add(time);
                    // For the type with an offset, the stored time is UTC; adding the offset in
                    // minutes gives local time, and the offset itself is dropped.
                    if (t.Type == 0x2B) dt = dt.AddMinutes((short)UShort());
                    return dt;
                case 0x22: case 0x23: case 0x63:
                    len = Int();
                    if (len < 0) return null;
                    raw = Bytes(len);
                    break;
                default:
                    if (t.IsPlp) raw = Plp();
                    else if (t.Type == 0xA5 || t.Type == 0xAD || t.IsText)
                    {
                        len = UShort();
                        raw = len == 0xFFFF ? null : Bytes(len);
                    }
                    else
                    {
                        bool fixedLen = t.Type == 0x30 || t.Type == 0x32 || t.Type == 0x34 || t.Type == 0x38 || t.Type == 0x7F
                            || t.Type == 0x3B || t.Type == 0x3E || t.Type == 0x3A || t.Type == 0x3D || t.Type == 0x3C || t.Type == 0x7A;
                        len = fixedLen ? t.MaxLen : Byte();
                        raw = len == 0 ? null : Bytes(len);
                    }
                    break;
            }
            if (raw == null) return null;
            switch (t.Type)
            {
                case 0x26: case 0x30: case 0x34: case 0x38: case 0x7F:
                    return raw.Length == 1 ? raw[0] : raw.Length == 2 ? BitConverter.ToInt16(raw, 0) : raw.Length == 4 ? BitConverter.ToInt32(raw, 0) : (object)BitConverter.ToInt64(raw, 0);
                case 0x68: case 0x32: return raw[0] != 0;
                case 0x6D: case 0x3B: case 0x3E: return raw.Length == 4 ? BitConverter.ToSingle(raw, 0) : BitConverter.ToDouble(raw, 0);
                case 0x6E: case 0x3C: case 0x7A:
                    return raw.Length == 4 ? BitConverter.ToInt32(raw, 0) / 10000m
                        : ((long)BitConverter.ToInt32(raw, 0) << 32 | BitConverter.ToUInt32(raw, 4)) / 10000m;
                case 0x6F: case 0x3A: case 0x3D:
                    if (raw.Length == 4) return new DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(raw, 0)).AddMinutes(BitConverter.ToUInt16(raw, 2));
                    return new DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(raw, 0)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(raw, 4) * 10 / 3.0));
                case 0x6A: case 0x6C: case 0x37: case 0x3F:
                    var mag = new BigInteger(Concat(raw, 1));
                    decimal d = (decimal)mag;
                    for (int i = 0; i < t.Scale; i++) d /= 10;
                    return raw[0] == 0 ? -d : d;
                case 0x24: return new Guid(raw);
                case 0xA7: case 0xAF: case 0x23: return Ansi.GetString(raw);
                case 0xE7: case 0xEF: case 0x63: case 0xF1: return Encoding.Unicode.GetString(raw);
                default: return raw;
            }
        }

        int Days3() => Byte() | Byte() << 8 | Byte() << 16;

        // Little-endian magnitude bytes with a zero byte on top, so BigInteger reads them unsigned.
        static byte[] Concat(byte[] raw, int from)
        {
            var r = new byte[raw.Length - from + 1];
            Buffer.BlockCopy(raw, from, r, 0, raw.Length - from);
            return r;
        }

        public static readonly Encoding Ansi = GetAnsi();
        static Encoding GetAnsi() { try { return Encoding.GetEncoding(1252); } catch { return Encoding.GetEncoding(28591); } }
    }

    class TdsWriter
    {
        public readonly MemoryStream S = new MemoryStream();
        public void Byte(int v) => S.WriteByte((byte)v);
        public void UShort(int v) { Byte(v); Byte(v >> 8); }
        public void Int(int v) => Bytes(BitConverter.GetBytes(v));
        public void Long(long v) => Bytes(BitConverter.GetBytes(v));
        public void Bytes(byte[] b) => S.Write(b, 0, b.Length);
        public void BVarChar(string s) { Byte(s.Length); Bytes(Encoding.Unicode.GetBytes(s)); }
        public void USVarChar(string s) { UShort(s.Length); Bytes(Encoding.Unicode.GetBytes(s)); }

        // Latin1_General_CI_AS (code page 1252), the collation the stand-in reports.
        public static readonly byte[] Collation = { 0x09, 0x04, 0xD0, 0x00, 0x34 };

        // A token whose body is preceded by its 2-byte length.
        public void Token(int token, Action<TdsWriter> body)
        {
            var inner = new TdsWriter();
            body(inner);
            Byte(token);
            UShort((int)inner.S.Length);
            Bytes(inner.S.ToArray());
        }

        public void EnvChange(int type, string now, string before) =>
            Token(0xE3, w => { w.Byte(type); w.BVarChar(now); w.BVarChar(before); });

        public void Message(int token, int number, int state, int cls, string text, string proc = "") =>
            Token(token, w =>
            {
                w.Int(number); w.Byte(state); w.Byte(cls); w.USVarChar(text);
                w.BVarChar(Environment.MachineName.ToUpperInvariant() + "\\" + Program.InstanceName); w.BVarChar(proc); w.Int(1);
            });

        public void Error(int number, string text, int cls = 16, string proc = "") => Message(0xAA, number, 1, cls, text, proc);
        public void Info(int number, string text) => Message(0xAB, number, 1, 0, text);

        // DONE (0xFD), DONEPROC (0xFE) or DONEINPROC (0xFF); status 1 = more, 2 = error, 0x10 = count set.
        public void Done(int token, int status, int curCmd, long count)
        {
            Byte(token); UShort(status); UShort(curCmd); Long(count);
        }

        public void TypeInfo(OutType t)
        {
            switch (t.Kind)
            {
                case Kind.Int: Byte(0x26); Byte(t.Len); break;
                case Kind.Bit: Byte(0x68); Byte(1); break;
                // Decimals always go out with length 17, whereas SQL Server sizes this by
                // precision as 5, 9, 13 or 17.
                case Kind.Dec: Byte(0x6A); Byte(17); Byte(t.Prec); Byte(t.Scale); break;
                case Kind.Flt: Byte(0x6D); Byte(t.Len); break;
                case Kind.DateTime: Byte(0x6F); Byte(8); break;
                case Kind.Guid: Byte(0x24); Byte(16); break;
                case Kind.NVarChar: Byte(0xE7); UShort(t.Len * 2); Bytes(Collation); break;
                case Kind.NVarCharMax: Byte(0xE7); UShort(0xFFFF); Bytes(Collation); break;
                case Kind.VarBin: Byte(0xA5); UShort(t.Len); break;
                case Kind.VarBinMax: Byte(0xA5); UShort(0xFFFF); break;
            }
        }

        public void Value(OutType t, object v)
        {
            bool isNull = v == null || v is DBNull;
            switch (t.Kind)
            {
                case Kind.Int:
                    if (isNull) { Byte(0); break; }
                    long n = Convert.ToInt64(v);
                    Byte(t.Len);
                    for (int i = 0; i < t.Len; i++) Byte((int)(n >> (8 * i)));
                    break;
                case Kind.Bit:
                    if (isNull) Byte(0); else { Byte(1); Byte(Convert.ToBoolean(v) ? 1 : 0); }
                    break;
                case Kind.Dec:
                    if (isNull) { Byte(0); break; }
                    decimal d = Convert.ToDecimal(v);
                    Byte(17); Byte(d < 0 ? 0 : 1);
                    var mag = BigInteger.Abs(Mantissa(d, t.Scale)).ToByteArray();
                    var sixteen = new byte[16];
                    Buffer.BlockCopy(mag, 0, sixteen, 0, Math.Min(mag.Length, 16));
                    Bytes(sixteen);
                    break;
                case Kind.Flt:
                    if (isNull) Byte(0);
                    else if (t.Len == 4) { Byte(4); Bytes(BitConverter.GetBytes(Convert.ToSingle(v))); }
                    else { Byte(8); Bytes(BitConverter.GetBytes(Convert.ToDouble(v))); }
                    break;
                case Kind.DateTime:
                    if (isNull) { Byte(0); break; }
                    var dt = Convert.ToDateTime(v);
                    int days = (int)Math.Floor((dt - new DateTime(1900, 1, 1)).TotalDays);
                    var ticks = (long)Math.Round((dt - new DateTime(1900, 1, 1).AddDays(days)).TotalMilliseconds * 0.3);
                    if (ticks >= 25920000) { days++; ticks = 0; }
                    Byte(8); Int(days); Int((int)ticks);
                    break;
                case Kind.Guid:
                    if (isNull) Byte(0); else { Byte(16); Bytes(v is Guid g ? g.ToByteArray() : new Guid(v.ToString()).ToByteArray()); }
                    break;
                case Kind.NVarChar:
                case Kind.VarBin:
                    if (isNull) { UShort(0xFFFF); break; }
                    byte[] b = Data(t, v);
                    UShort(b.Length); Bytes(b);
                    break;
                default:
                    if (isNull) { Long(-1); break; }
                    byte[] p = Data(t, v);
                    Long(p.Length);
                    if (p.Length > 0) { Int(p.Length); Bytes(p); }
                    Int(0);
                    break;
            }
        }

        static byte[] Data(OutType t, object v)
        {
            // Conversions here differ from SQL Server's. Text becomes UTF-8 bytes, and bytes are
            // read back as UTF-8 text, whereas SQL Server uses nvarchar's UTF-16 bytes. A DateTime
            // becomes yyyy-MM-dd HH:mm:ss with its fractions dropped.
            if (t.Kind == Kind.VarBin || t.Kind == Kind.VarBinMax) return v as byte[] ?? Encoding.UTF8.GetBytes(v.ToString());
            string s = v is DateTime dt ? dt.ToString("yyyy-MM-dd HH:mm:ss") : v is byte[] bytes ? Encoding.UTF8.GetString(bytes) : Convert.ToString(v, System.Globalization.CultureInfo.InvariantCulture);
            if (t.Kind == Kind.NVarChar && s.Length > t.Len) s = s.Substring(0, t.Len);
            return Encoding.Unicode.GetBytes(s);
        }

        // The value's digits scaled to exactly `scale` decimal places, as an integer.
        static BigInteger Mantissa(decimal v, int scale)
        {
            v = Math.Round(v, Math.Min(scale, 28), MidpointRounding.AwayFromZero);
            int[] bits = decimal.GetBits(v);
            int sc = (bits[3] >> 16) & 0xFF;
            var m = (new BigInteger((uint)bits[2]) << 64) | (new BigInteger((uint)bits[1]) << 32) | (uint)bits[0];
            return sc < scale ? m * BigInteger.Pow(10, scale - sc) : m / BigInteger.Pow(10, sc - scale);
        }
    }
}
