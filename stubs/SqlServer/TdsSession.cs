// Stand-in for the company's SQL Server: one client connection, speaking the part of TDS 7.4 that the program's
// SqlClient uses (pre-login without encryption, any login, SQL batches, RPCs for sp_executesql and stored
// procedures, result sets and errors).
using System.Globalization;
using System.Net.Sockets;
using System.Text;
using System.Text.RegularExpressions;

namespace SqlServerStandIn;

public class TdsSession
{
    private const int PacketSize = 4096;
    // SQL_Latin1_General_CP1_CI_AS: LCID 1033, case-insensitive, sort id 52 (code page 1252).
    private static readonly byte[] Collation = { 0x09, 0x04, 0xD0, 0x00, 0x34 };
    private static readonly Regex DateValue = new Regex(@"^\d{4}-\d\d-\d\d \d\d:\d\d:\d\d(\.\d+)?$");

    private readonly TcpClient client;
    private readonly NetworkStream stream;
    private readonly Database database;
    private byte packetId;

    public TdsSession(TcpClient client, Database database)
    {
        this.client = client;
        stream = client.GetStream();
        this.database = database;
    }

    public void Run()
    {
        try
        {
            while (ReadMessage(out var type, out var payload))
            {
                switch (type)
                {
                    case 0x12: Send(PreLoginResponse()); break;
                    case 0x10: Send(LoginResponse(payload)); break;
                    case 0x01: Send(Batch(payload)); break;
                    case 0x03: Send(Rpc(payload)); break;
                    case 0x06: Send(Tokens(w => Done(w, 0xFD, 0x20, 0))); break;
                    // Other message types, such as the transaction manager requests that SqlClient
                    // sends for BeginTransaction and that the real server carries out, get only an
                    // error here.
                    default: Send(Tokens(w => { Error(w, $"TDS message type 0x{type:X2} is not supported"); Done(w, 0xFD, 0x02, 0); })); break;
                }
            }
        }
        catch (IOException)
        {
        }
        finally
        {
            client.Close();
        }
    }

    private bool ReadMessage(out byte type, out byte[] payload)
    {
        var message = new MemoryStream();
        var header = new byte[8];
        type = 0;
        do
        {
            if (!ReadExactly(header)) { payload = null; return false; }
            type = header[0];
            var body = new byte[((header[2] << 8) | header[3]) - 8];
            if (!ReadExactly(body)) { payload = null; return false; }
            message.Write(body);
        } while ((header[1] & 0x01) == 0);
        payload = message.ToArray();
        return true;
    }

    private bool ReadExactly(byte[] buffer)
    {
        for (var read = 0; read < buffer.Length;)
        {
            var n = stream.Read(buffer, read, buffer.Length - read);
            if (n == 0) return false;
            read += n;
        }
        return true;
    }

    private void Send(byte[] tokens)
    {
        var offset = 0;
        do
        {
            var length = Math.Min(PacketSize - 8, tokens.Length - offset);
            var last = offset + length == tokens.Length;
            stream.Write(new byte[] { 0x04, (byte)(last ? 0x01 : 0x00), (byte)((length + 8) >> 8), (byte)(length + 8), 0, 0, packetId++, 0 });
            stream.Write(tokens, offset, length);
            offset += length;
        } while (offset < tokens.Length);
    }

    // VERSION, ENCRYPTION = not supported (the session stays unencrypted), INSTOPT = instance accepted, MARS = off.
    private static byte[] PreLoginResponse() => new byte[]
    {
        0x00, 0, 21, 0, 6, 0x01, 0, 27, 0, 1, 0x02, 0, 28, 0, 1, 0x04, 0, 29, 0, 1, 0xFF,
        15, 0, 0x07, 0xD0, 0, 0, 0x02, 0x00, 0x00,
    };

    // Any login is accepted: the stand-in has no sign-in service.
    private static byte[] LoginResponse(byte[] login)
    {
        // The database name from the login is only echoed back: every name reaches the same SQLite
        // file, while the real server refuses a database it does not have.
        var database = Encoding.Unicode.GetString(login, BitConverter.ToUInt16(login, 68), BitConverter.ToUInt16(login, 70) * 2);
        return Tokens(w =>
        {
            EnvChange(w, 1, database.Length > 0 ? database : "master", "master");
            Token(w, 0xE3, b => { b.Write((byte)7); b.Write((byte)Collation.Length); b.Write(Collation); b.Write((byte)0); });
            Token(w, 0xAD, b =>
            {
                b.Write((byte)1);
                b.Write(new byte[] { 0x74, 0x00, 0x00, 0x04 });
                BVarChar(b, "SQL Server stand-in");
                b.Write(new byte[] { 15, 0, 0, 0 });
            });
            // The packet size the login asks for is ignored and 4096 is always confirmed, where
            // the real server grants the requested size within its limits.
            EnvChange(w, 4, PacketSize.ToString(), PacketSize.ToString());
            Done(w, 0xFD, 0, 0);
        });
    }

    private byte[] Batch(byte[] payload)
    {
        var headers = BitConverter.ToInt32(payload, 0);
        return Results(() => (Encoding.Unicode.GetString(payload, headers, payload.Length - headers), new Dictionary<string, object>()), false);
    }

    // sp_executesql (procedure id 10) carries the statement, its parameter list and then the values; a named
    // procedure runs its stand-in body with the values.
    private byte[] Rpc(byte[] payload) => Results(() =>
    {
        var r = new BinaryReader(new MemoryStream(payload));
        r.ReadBytes(r.ReadInt32() - 4);
        var nameLength = r.ReadUInt16();
        // Procedure ids other than sp_executesql are refused, while the real server also runs its
        // other system procedures by id.
        var procedure = nameLength == 0xFFFF ? (r.ReadUInt16() == 10 ? null : throw new NotSupportedException("only sp_executesql is supported by id"))
            : Encoding.Unicode.GetString(r.ReadBytes(nameLength * 2));
        r.ReadUInt16();
        var values = new List<KeyValuePair<string, object>>();
        while (r.BaseStream.Position < r.BaseStream.Length)
        {
            var name = Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2));
            // Parameter status flags are skipped, so no output parameter value comes back, unlike
            // the real server, which returns them after the call.
            r.ReadByte();
            values.Add(new KeyValuePair<string, object>(name, ReadValue(r)));
        }
        return procedure == null
            ? ((string)values[0].Value, new Dictionary<string, object>(values.Skip(2)))
            : (Database.ProcedureBody(procedure), new Dictionary<string, object>(values));
    }, true);

    private static object ReadValue(BinaryReader r)
    {
        var type = r.ReadByte();
        switch (type)
        {
            case 0x26: case 0x68: case 0x6D: case 0x6E: case 0x6F:
            {
                r.ReadByte();
                var b = r.ReadBytes(r.ReadByte());
                if (b.Length == 0) return null;
                return type switch
                {
                    0x26 or 0x68 => b.Length switch { 1 => b[0], 2 => BitConverter.ToInt16(b), 4 => BitConverter.ToInt32(b), _ => BitConverter.ToInt64(b) },
                    0x6D => b.Length == 4 ? BitConverter.ToSingle(b) : BitConverter.ToDouble(b),
                    0x6E => (double)((b.Length == 4 ? BitConverter.ToInt32(b) : ((long)BitConverter.ToInt32(b) << 32) | BitConverter.ToUInt32(b, 4)) / 10000m),
                    _ => TSql.DateText(b.Length == 4
                        ? new DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(b)).AddMinutes(BitConverter.ToUInt16(b, 2))
                        : new DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(b)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(b, 4) * 10 / 3.0))),
                };
            }
            case 0x6A: case 0x6C:
            {
                r.ReadBytes(2);
                var scale = r.ReadByte();
                var b = r.ReadBytes(r.ReadByte());
                if (b.Length == 0) return null;
                var magnitude = new byte[16];
                Array.Copy(b, 1, magnitude, 0, b.Length - 1);
                // Decimals reach the database as doubles, unlike the real server, which keeps them
                // exact.
                return (double)new decimal(BitConverter.ToInt32(magnitude, 0), BitConverter.ToInt32(magnitude, 4), BitConverter.ToInt32(magnitude, 8), b[0] == 0, scale);
            }
            case 0xA7: case 0xAF: case 0xE7: case 0xEF:
            {
                var maxLength = r.ReadUInt16();
                r.ReadBytes(5);
                var b = maxLength == 0xFFFF ? ReadPlp(r) : ReadShortLength(r);
                return b == null ? null : type >= 0xE7 ? Encoding.Unicode.GetString(b) : Encoding.Latin1.GetString(b);
            }
            case 0x23: case 0x63:
            {
                r.ReadBytes(9);
                var length = r.ReadInt32();
                return length < 0 ? null : type == 0x63 ? Encoding.Unicode.GetString(r.ReadBytes(length)) : Encoding.Latin1.GetString(r.ReadBytes(length));
            }
            // Types not listed above, such as datetime2, uniqueidentifier or varbinary, are
            // refused, though the real server accepts them.
            default:
                throw new NotSupportedException($"parameter type 0x{type:X2} is not supported");
        }
    }

    private static byte[] ReadShortLength(BinaryReader r)
    {
        var length = r.ReadUInt16();
        return length == 0xFFFF ? null : r.ReadBytes(length);
    }

    private static byte[] ReadPlp(BinaryReader r)
    {
        if (r.ReadUInt64() == ulong.MaxValue) return null;
        var value = new MemoryStream();
        for (var chunk = r.ReadUInt32(); chunk != 0; chunk = r.ReadUInt32()) value.Write(r.ReadBytes((int)chunk));
        return value.ToArray();
    }

    // Result sets, each ended by DONE (DONEINPROC in an RPC), then RETURNSTATUS 0 and DONEPROC for an RPC; a failing
    // statement gives an ERROR token instead, so that the client raises a SqlException.
    private byte[] Results(Func<(string Sql, Dictionary<string, object> Parameters)> request, bool rpc)
    {
        try
        {
            var (sql, parameters) = request();
            var sets = database.Execute(sql, parameters, out var recordsAffected);
            return Tokens(w =>
            {
                var more = (ushort)(rpc ? 0x01 : 0x00);
                for (var i = 0; i < sets.Count; i++)
                {
                    WriteResultSet(w, sets[i]);
                    Done(w, rpc ? (byte)0xFF : (byte)0xFD, (ushort)(0x10 | (i < sets.Count - 1 ? 0x01 : more)), sets[i].Rows.Count);
                }
                if (sets.Count == 0) Done(w, rpc ? (byte)0xFF : (byte)0xFD, (ushort)(0x10 | more), Math.Max(recordsAffected, 0));
                if (!rpc) return;
                w.Write((byte)0x79);
                w.Write(0);
                Done(w, 0xFE, 0, 0);
            });
        }
        catch (Exception e)
        {
            return Tokens(w => { Error(w, e.Message); Done(w, rpc ? (byte)0xFE : (byte)0xFD, 0x02, 0); });
        }
    }

    // Column types come from the values: whole numbers as int or bigint, other numbers as decimal(38, s), date
    // columns and date-shaped text as datetime, the rest as nvarchar(max).
    private static void WriteResultSet(BinaryWriter w, ResultSet set)
    {
        var types = new (char Kind, byte Size)[set.Names.Length];
        w.Write((byte)0x81);
        w.Write((ushort)set.Names.Length);
        for (var c = 0; c < set.Names.Length; c++)
        {
            types[c] = ColumnType(set, c);
            w.Write(0u);
            w.Write((ushort)0x0001);
            switch (types[c].Kind)
            {
                case 'I': w.Write((byte)0x26); w.Write(types[c].Size); break;
                case 'M': w.Write((byte)0x6A); w.Write((byte)17); w.Write((byte)38); w.Write(types[c].Size); break;
                case 'D': w.Write((byte)0x6F); w.Write((byte)8); break;
                default: w.Write((byte)0xE7); w.Write((ushort)0xFFFF); w.Write(Collation); break;
            }
            BVarChar(w, set.Names[c]);
        }
        foreach (var row in set.Rows)
        {
            w.Write((byte)0xD1);
            for (var c = 0; c < row.Length; c++) WriteValue(w, types[c], row[c] is DBNull ? null : row[c]);
        }
    }

    private static (char Kind, byte Size) ColumnType(ResultSet set, int column)
    {
        var values = set.Rows.Select(row => row[column]).Where(v => v is not DBNull).ToList();
        var declared = (set.DeclaredTypes[column] ?? "").ToUpperInvariant();
        if (declared.Contains("DATE") || (values.Count > 0 && values.All(v => v is string s && DateValue.IsMatch(s)))) return ('D', 8);
        if (values.Count == 0)
            return declared.Contains("INT") ? ('I', (byte)4) : Regex.IsMatch(declared, "REAL|DEC|NUM|FLOA|DOUB") ? ('M', (byte)0) : ('S', (byte)0);
        if (values.All(v => v is long)) return ('I', values.All(v => (long)v >= int.MinValue && (long)v <= int.MaxValue) ? (byte)4 : (byte)8);
        if (values.All(v => v is long || v is double)) return ('M', (byte)values.Max(v => (decimal.GetBits(ToDecimal(v))[3] >> 16) & 0xFF));
        return ('S', 0);
    }

    private static decimal ToDecimal(object value) => Math.Round(Convert.ToDecimal(value, CultureInfo.InvariantCulture), 10);

    private static void WriteValue(BinaryWriter w, (char Kind, byte Size) type, object value)
    {
        switch (type.Kind)
        {
            case 'I':
                w.Write(value == null ? (byte)0 : type.Size);
                if (value == null) return;
                if (type.Size == 4) w.Write((int)(long)value); else w.Write((long)value);
                return;
            case 'M':
                if (value == null) { w.Write((byte)0); return; }
                var scaled = decimal.GetBits(decimal.Truncate(ToDecimal(value) * (decimal)Math.Pow(10, type.Size)));
                w.Write((byte)17);
                w.Write((byte)(scaled[3] < 0 ? 0 : 1));
                w.Write(scaled[0]);
                w.Write(scaled[1]);
                w.Write(scaled[2]);
                w.Write(0);
                return;
            case 'D':
                if (value == null) { w.Write((byte)0); return; }
                var date = DateTime.Parse((string)value, CultureInfo.InvariantCulture);
                w.Write((byte)8);
                w.Write((date.Date - new DateTime(1900, 1, 1)).Days);
                w.Write((uint)Math.Round(date.TimeOfDay.TotalMilliseconds * 0.3));
                return;
            default:
                if (value == null) { w.Write(ulong.MaxValue); return; }
                var bytes = Encoding.Unicode.GetBytes(Convert.ToString(value, CultureInfo.InvariantCulture));
                w.Write((ulong)bytes.Length);
                if (bytes.Length > 0) { w.Write((uint)bytes.Length); w.Write(bytes); }
                w.Write(0u);
                return;
        }
    }

    private static byte[] Tokens(Action<BinaryWriter> write)
    {
        var buffer = new MemoryStream();
        write(new BinaryWriter(buffer));
        return buffer.ToArray();
    }

    private static void Token(BinaryWriter w, byte type, Action<BinaryWriter> write)
    {
        var body = Tokens(write);
        w.Write(type);
        w.Write((ushort)body.Length);
        w.Write(body);
    }

    private static void EnvChange(BinaryWriter w, byte type, string newValue, string oldValue) =>
        Token(w, 0xE3, b => { b.Write(type); BVarChar(b, newValue); BVarChar(b, oldValue); });

    private static void Error(BinaryWriter w, string message) => Token(w, 0xAA, b =>
    {
        // Every error carries number 50000, state 1 and severity 16, where the real server sends
        // the number and severity of the actual failure.
        b.Write(50000);
        b.Write((byte)1);
        b.Write((byte)16);
        b.Write((ushort)message.Length);
        b.Write(Encoding.Unicode.GetBytes(message));
        BVarChar(b, "SQL Server stand-in");
        BVarChar(b, "");
        b.Write(1);
    });

    private static void Done(BinaryWriter w, byte token, ushort status, long count)
    {
        w.Write(token);
        w.Write(status);
        w.Write((ushort)0);
        w.Write(count);
    }

    private static void BVarChar(BinaryWriter w, string value)
    {
        w.Write((byte)value.Length);
        w.Write(Encoding.Unicode.GetBytes(value));
    }
}
