// Part of the SQL Server stand-in (see Program.cs): the TDS protocol subset that
// System.Data.SqlClient uses. Messages are read from and written to 8-byte-header packets; results
// go out as COLMETADATA/ROW/DONE tokens; RPC parameters and bulk-load rows are read by TYPE_INFO.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Net.Sockets;
using System.Text;

namespace SqlServerStandIn
{
    static class TdsTypes
    {
        public const byte Guid = 0x24, IntN = 0x26, DateTime2N = 0x2A, BitN = 0x68, FltN = 0x6D, DateTimeN = 0x6F;
        public const byte BigVarBinary = 0xA5, BigVarChar = 0xA7, NVarChar = 0xE7;
        public static readonly byte[] Collation = { 0x09, 0x04, 0xD0, 0x00, 0x34 }; // Latin1_General_CI_AS
    }

    /// <summary>Reads and writes whole TDS messages over one connection.</summary>
    sealed class TdsConnection
    {
        readonly NetworkStream stream;
        public const int PacketSize = 4096;

        public TdsConnection(NetworkStream networkStream) { stream = networkStream; }

        /// <summary>The next message: its packet type and payload; null when the client has gone.</summary>
        public (byte type, byte[] payload)? Read()
        {
            var payload = new MemoryStream();
            byte type = 0;
            while (true)
            {
                var header = new byte[8];
                if (!Fill(header)) return null;
                type = header[0];
                int length = (header[2] << 8) | header[3];
                var body = new byte[length - 8];
                if (!Fill(body)) return null;
                payload.Write(body);
                if ((header[1] & 0x01) != 0) return (type, payload.ToArray());
            }
        }

        bool Fill(byte[] buffer)
        {
            int read = 0;
            while (read < buffer.Length)
            {
                int n = stream.Read(buffer, read, buffer.Length - read);
                if (n == 0) return false;
                read += n;
            }
            return true;
        }

        public void Write(byte type, byte[] payload)
        {
            int offset = 0;
            byte packetId = 1;
            do
            {
                int size = Math.Min(PacketSize - 8, payload.Length - offset);
                bool last = offset + size >= payload.Length;
                var packet = new byte[size + 8];
                packet[0] = type;
                packet[1] = (byte)(last ? 0x01 : 0x00);
                packet[2] = (byte)((size + 8) >> 8);
                packet[3] = (byte)(size + 8);
                packet[6] = packetId++;
                Array.Copy(payload, offset, packet, 8, size);
                stream.Write(packet);
                offset += size;
            } while (offset < payload.Length);
        }
    }

    /// <summary>Builds a response: a stream of tokens.</summary>
    sealed class TokenWriter
    {
        readonly MemoryStream ms = new MemoryStream();
        readonly BinaryWriter w;
        public TokenWriter() { w = new BinaryWriter(ms, Encoding.Unicode); }
        public byte[] ToArray() => ms.ToArray();

        public void Byte(byte b) => w.Write(b);
        public void Bytes(byte[] b) => w.Write(b);
        public void UShort(int v) => w.Write((ushort)v);
        public void Int(int v) => w.Write(v);
        public void BVarChar(string s) { w.Write((byte)s.Length); w.Write(Encoding.Unicode.GetBytes(s)); }
        public void UsVarChar(string s) { w.Write((ushort)s.Length); w.Write(Encoding.Unicode.GetBytes(s)); }

        public void EnvChange(byte type, string newValue, string oldValue)
        {
            var body = new TokenWriter();
            body.Byte(type); body.BVarChar(newValue); body.BVarChar(oldValue);
            Token(0xE3, body);
        }

        public void EnvChangeCollation()
        {
            var body = new TokenWriter();
            body.Byte(7); body.Byte(5); body.Bytes(TdsTypes.Collation); body.Byte(0);
            Token(0xE3, body);
        }

        public void LoginAck()
        {
            var body = new TokenWriter();
            body.Byte(1);
            body.Bytes(new byte[] { 0x74, 0x00, 0x00, 0x04 }); // TDS 7.4
            body.BVarChar("SQL Server stand-in");
            body.Bytes(new byte[] { 15, 0, 0, 1 });
            Token(0xAD, body);
        }

        public void Error(int number, string message, byte severity = 16)
        {
            var body = new TokenWriter();
            body.Int(number); body.Byte(1); body.Byte(severity);
            body.UsVarChar(message.Length > 4000 ? message.Substring(0, 4000) : message);
            // The procedure name is always empty and the line number always 1, whereas SQL Server
            // reports the procedure and the line of the batch that failed.
            body.BVarChar("stand-in"); body.BVarChar(""); body.Int(1);
            Token(0xAA, body);
        }

        void Token(byte token, TokenWriter body)
        {
            var b = body.ToArray();
            w.Write(token); w.Write((ushort)b.Length); w.Write(b);
        }

        /// <summary>DONE (0xFD), DONEPROC (0xFE) or DONEINPROC (0xFF).</summary>
        public void Done(byte token, ushort status, long count)
        {
            w.Write(token); w.Write(status); w.Write((ushort)0xC1); w.Write(count);
        }

        public void ReturnStatus(int value) { w.Write((byte)0x79); w.Write(value); }

        public void ColMetadata(List<Column> columns)
        {
            w.Write((byte)0x81);
            w.Write((ushort)columns.Count);
            foreach (var c in columns)
            {
                w.Write(0);                                   // user type
                // No column is ever marked as an identity column, even one SQLite numbers itself,
                // unlike SQL Server, which sets that flag in the column metadata.
                w.Write((ushort)(c.Nullable ? 0x0009 : 0x0008)); // nullable, updatable unknown
                switch (c.Type)
                {
                    case "int": w.Write(TdsTypes.IntN); w.Write((byte)4); break;
                    case "bigint": w.Write(TdsTypes.IntN); w.Write((byte)8); break;
                    case "smallint": w.Write(TdsTypes.IntN); w.Write((byte)2); break;
                    case "tinyint": w.Write(TdsTypes.IntN); w.Write((byte)1); break;
                    case "bit": w.Write(TdsTypes.BitN); w.Write((byte)1); break;
                    case "real": w.Write(TdsTypes.FltN); w.Write((byte)4); break;
                    case "float": w.Write(TdsTypes.FltN); w.Write((byte)8); break;
                    case "datetime": w.Write(TdsTypes.DateTimeN); w.Write((byte)8); break;
                    // datetime2 columns always report scale 7 whatever precision was declared,
                    // while SQL Server reports the declared scale; Row writes the matching 5 time
                    // bytes and 3 day bytes.
                    case "datetime2": w.Write(TdsTypes.DateTime2N); w.Write((byte)7); break;
                    case "uniqueidentifier": w.Write(TdsTypes.Guid); w.Write((byte)16); break;
                    case "varbinary": w.Write(TdsTypes.BigVarBinary); w.Write((ushort)c.Length); break;
                    default: w.Write(TdsTypes.NVarChar); w.Write((ushort)c.Length); w.Write(TdsTypes.Collation); break;
                }
                BVarChar(c.Name ?? "");
            }
        }

        public void Row(List<Column> columns, object[] values)
        {
            w.Write((byte)0xD1);
            for (int i = 0; i < columns.Count; i++)
            {
                object v = values[i];
                string type = columns[i].Type;
                if (v == null)
                {
                    if (type == "nvarchar" || type == "varbinary") w.Write((ushort)0xFFFF); else w.Write((byte)0);
                    continue;
                }
                switch (type)
                {
                    case "int": w.Write((byte)4); w.Write(Convert.ToInt32(v, CultureInfo.InvariantCulture)); break;
                    case "bigint": w.Write((byte)8); w.Write(Convert.ToInt64(v, CultureInfo.InvariantCulture)); break;
                    case "smallint": w.Write((byte)2); w.Write(Convert.ToInt16(v, CultureInfo.InvariantCulture)); break;
                    case "tinyint": w.Write((byte)1); w.Write(Convert.ToByte(v, CultureInfo.InvariantCulture)); break;
                    case "bit": w.Write((byte)1); w.Write((byte)(Convert.ToInt64(v, CultureInfo.InvariantCulture) != 0 ? 1 : 0)); break;
                    case "real": w.Write((byte)4); w.Write(Convert.ToSingle(v, CultureInfo.InvariantCulture)); break;
                    case "float": w.Write((byte)8); w.Write(Convert.ToDouble(v, CultureInfo.InvariantCulture)); break;
                    case "datetime":
                        {
                            var d = ToDate(v);
                            var midnight = d.Date;
                            w.Write((byte)8);
                            w.Write((int)(midnight - new DateTime(1900, 1, 1)).TotalDays);
                            w.Write((uint)Math.Round((d - midnight).Ticks / (TimeSpan.TicksPerSecond / 300.0)));
                            break;
                        }
                    case "datetime2":
                        {
                            var d = ToDate(v);
                            long time = d.TimeOfDay.Ticks;
                            int days = (int)(d.Date - DateTime.MinValue).TotalDays;
                            w.Write((byte)8);
                            for (int k = 0; k < 5; k++) w.Write((byte)(time >> (8 * k)));
                            for (int k = 0; k < 3; k++) w.Write((byte)(days >> (8 * k)));
                            break;
                        }
                    case "uniqueidentifier": w.Write((byte)16); w.Write(Guid.Parse(v.ToString()).ToByteArray()); break;
                    case "varbinary": { var b = (byte[])v; w.Write((ushort)b.Length); w.Write(b); break; }
                    default:
                        {
                            string s = v is double dbl ? dbl.ToString("R", CultureInfo.InvariantCulture) : Convert.ToString(v, CultureInfo.InvariantCulture);
                            var b = Encoding.Unicode.GetBytes(s);
                            w.Write((ushort)b.Length); w.Write(b);
                            break;
                        }
                }
            }
        }

        static DateTime ToDate(object v) => v is DateTime d ? d : DateTime.Parse(v.ToString(), CultureInfo.InvariantCulture);
    }

    /// <summary>Reads RPC requests and bulk-load rows.</summary>
    sealed class TdsReader
    {
        readonly byte[] data;
        public int Position;
        public TdsReader(byte[] payload, int start = 0) { data = payload; Position = start; }
        public bool AtEnd => Position >= data.Length;

        public byte Byte() => data[Position++];
        public ushort UShort() { var v = BitConverter.ToUInt16(data, Position); Position += 2; return v; }
        public int Int() { var v = BitConverter.ToInt32(data, Position); Position += 4; return v; }
        public long Long() { var v = BitConverter.ToInt64(data, Position); Position += 8; return v; }
        public byte[] Take(int n) { var b = new byte[n]; Array.Copy(data, Position, b, 0, n); Position += n; return b; }
        public string Chars(int n) { var s = Encoding.Unicode.GetString(data, Position, n * 2); Position += n * 2; return s; }

        /// <summary>Steps over ALL_HEADERS at the start of a batch or RPC.</summary>
        public void SkipAllHeaders() { int total = BitConverter.ToInt32(data, Position); Position += total; }

        public sealed class TypeInfo { public byte Type; public int MaxLength; public byte Scale; }

        /// <summary>The types the client sends for DbHelper's parameters and the bulk-copied columns.</summary>
        public TypeInfo ReadTypeInfo()
        {
            var t = new TypeInfo { Type = Byte() };
            switch (t.Type)
            {
                case TdsTypes.IntN: case TdsTypes.BitN: case TdsTypes.FltN: case TdsTypes.DateTimeN: case TdsTypes.Guid:
                    t.MaxLength = Byte(); break;
                case TdsTypes.DateTime2N:
                    t.Scale = Byte(); break;
                case TdsTypes.NVarChar: case TdsTypes.BigVarChar:
                    // The five collation bytes are read past and dropped, so varchar values are
                    // decoded as Latin-1 whatever code page the client names, whereas SQL Server
                    // decodes them by that collation.
                    t.MaxLength = UShort(); Take(5); break;
                case TdsTypes.BigVarBinary:
                    t.MaxLength = UShort(); break;
                // Any type not listed above, such as decimal, money or date, fails with error 8016
                // here, while SQL Server accepts it.
                default: throw new SqlError(8016, "The stand-in does not read TDS type 0x" + t.Type.ToString("X2") + ".");
            }
            return t;
        }

        public object ReadValue(TypeInfo t)
        {
            if (t.Type is TdsTypes.NVarChar or TdsTypes.BigVarChar or TdsTypes.BigVarBinary)
            {
                byte[] bytes;
                if (t.MaxLength == 0xFFFF)
                {
                    // (max): partly length-prefixed chunks
                    long total = Long();
                    if (total == -1) return null;
                    var ms = new MemoryStream();
                    for (int chunk = Int(); chunk != 0; chunk = Int()) ms.Write(Take(chunk));
                    bytes = ms.ToArray();
                }
                else
                {
                    int len = UShort();
                    if (len == 0xFFFF) return null;
                    bytes = Take(len);
                }
                return t.Type switch
                {
                    TdsTypes.NVarChar => Encoding.Unicode.GetString(bytes),
                    TdsTypes.BigVarChar => Encoding.Latin1.GetString(bytes),
                    _ => bytes,
                };
            }
            int length = Byte();
            if (length == 0) return null;
            var b = Take(length);
            switch (t.Type)
            {
                case TdsTypes.IntN:
                    return length switch { 1 => (long)b[0], 2 => (long)BitConverter.ToInt16(b, 0), 4 => (long)BitConverter.ToInt32(b, 0), _ => BitConverter.ToInt64(b, 0) };
                case TdsTypes.BitN: return b[0] != 0;
                case TdsTypes.FltN: return length == 4 ? (double)BitConverter.ToSingle(b, 0) : BitConverter.ToDouble(b, 0);
                case TdsTypes.Guid: return new Guid(b);
                case TdsTypes.DateTimeN:
                    if (length == 4) return new DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2));
                    return new DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(b, 0)).AddTicks((long)Math.Round(BitConverter.ToUInt32(b, 4) * (TimeSpan.TicksPerSecond / 300.0)));
                default: // DateTime2N: time in 10^-scale seconds, then days since 0001-01-01
                    {
                        int timeLength = length - 3;
                        long time = 0;
                        for (int k = timeLength - 1; k >= 0; k--) time = time * 256 + b[k];
                        for (int s = t.Scale; s < 7; s++) time *= 10;
                        int days = b[timeLength] | b[timeLength + 1] << 8 | b[timeLength + 2] << 16;
                        return DateTime.MinValue.AddDays(days).AddTicks(time);
                    }
            }
        }
    }
}
