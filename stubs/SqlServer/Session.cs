// Part of the SQL Server stand-in: one TDS 7.4 connection. PRELOGIN (no encryption), LOGIN7 (any
// login is accepted), SQL batches, sp_executesql RPCs and a SqlTransaction's requests, answered
// with the tokens SqlClient reads.
using System.Globalization;
using System.Net.Sockets;
using System.Text;
using Microsoft.Data.Sqlite;

namespace SqlServerStandIn;

sealed class Session
{
    const byte Batch = 0x01, Rpc = 0x03, Attention = 0x06, TransactionManager = 0x0E, Login7 = 0x10, PreLogin = 0x12, Reply = 0x04;
    const ushort DoneMore = 0x1, DoneError = 0x2, DoneCount = 0x10, DoneAttention = 0x20;
    const int PacketSize = 4096;
    static readonly DateTime Epoch = new(1900, 1, 1);
    static readonly byte[] Collation = { 0x09, 0x04, 0xD0, 0x00, 0x34 };

    readonly TcpClient client;
    readonly NetworkStream stream;
    readonly Database database;
    SqliteConnection connection;

    public Session(TcpClient client, Database database)
    {
        this.client = client;
        this.database = database;
        stream = client.GetStream();
    }

    public void Run()
    {
        try
        {
            using (client)
            using (connection = database.Open())
            {
                while (ReadMessage(out byte type, out byte[] data))
                {
                    var reply = new Tokens();
                    switch (type)
                    {
                        case PreLogin: Send(PreLoginReply()); continue;
                        // Any login is accepted without reading its name or password, where SQL
                        // Server checks them and answers a bad login with an error.
                        case Login7: LoginReply(reply); break;
                        case Batch: Execute(reply, Encoding.Unicode.GetString(data, HeadersLength(data), data.Length - HeadersLength(data)), new(), false); break;
                        case Rpc: ExecuteRpc(reply, data); break;
                        case TransactionManager: Transaction(reply, data); break;
                        // Nothing is cancelled: each request is answered in full before the next
                        // message is read, so an attention only gets its acknowledgement, where
                        // SQL Server would stop the running request.
                        case Attention: reply.Done(0xFD, DoneAttention, 0, 0); break;
                        default: reply.Error($"The SQL Server stand-in does not handle TDS message type 0x{type:X2}."); reply.Done(0xFD, DoneError, 0, 0); break;
                    }
                    Send(reply.ToArray());
                }
            }
        }
        catch (IOException) { }
        catch (SocketException) { }
    }

    bool ReadMessage(out byte type, out byte[] data)
    {
        var message = new MemoryStream();
        type = 0;
        while (true)
        {
            var header = ReadExact(8);
            if (header == null) { data = null; return false; }
            type = header[0];
            message.Write(ReadExact(((header[2] << 8) | header[3]) - 8));
            if ((header[1] & 0x01) != 0) break;
        }
        data = message.ToArray();
        return true;
    }

    byte[] ReadExact(int count)
    {
        var buffer = new byte[count];
        for (int read = 0; read < count;)
        {
            int n = stream.Read(buffer, read, count - read);
            if (n == 0) return read == 0 && count == 8 ? null : throw new IOException("connection closed");
            read += n;
        }
        return buffer;
    }

    void Send(byte[] payload)
    {
        int offset = 0;
        byte packet = 1;
        do
        {
            int size = Math.Min(PacketSize - 8, payload.Length - offset);
            bool last = offset + size == payload.Length;
            var header = new byte[] { Reply, (byte)(last ? 1 : 0), (byte)((size + 8) >> 8), (byte)(size + 8), 0, 0, packet++, 0 };
            stream.Write(header);
            stream.Write(payload, offset, size);
            offset += size;
        } while (offset < payload.Length);
    }

    static byte[] PreLoginReply()
    {
        // Options VERSION, ENCRYPTION (2: not supported), INSTOPT, THREADID, MARS, then their values.
        var values = new[] { new byte[] { 15, 0, 0x07, 0xD0, 0, 0 }, new byte[] { 2 }, new byte[] { 0 }, Array.Empty<byte>(), new byte[] { 0 } };
        var reply = new List<byte>();
        int offset = values.Length * 5 + 1;
        for (int i = 0; i < values.Length; i++)
        {
            reply.AddRange(new[] { (byte)i, (byte)(offset >> 8), (byte)offset, (byte)(values[i].Length >> 8), (byte)values[i].Length });
            offset += values[i].Length;
        }
        reply.Add(0xFF);
        foreach (var v in values) reply.AddRange(v);
        return reply.ToArray();
    }

    static void LoginReply(Tokens reply)
    {
        // Always reports the database Transport, whatever database the login asked for, where SQL
        // Server switches to the requested one.
        reply.EnvChange(1, "Transport", "master");
        reply.Byte(0xE3); reply.UShort(8); reply.Byte(7); reply.Byte(5); reply.Bytes(Collation); reply.Byte(0);
        var ack = new Tokens();
        ack.Byte(1); ack.Bytes(new byte[] { 0x74, 0, 0, 0x04 }); ack.BVarChar("Microsoft SQL Server"); ack.Bytes(new byte[] { 15, 0, 0x07, 0xD0 });
        reply.Byte(0xAD); reply.UShort((ushort)ack.Length); reply.Bytes(ack.ToArray());
        // The packet size is always 4096, whatever the client asked for, while SQL Server uses the
        // client's size.
        reply.EnvChange(4, PacketSize.ToString(CultureInfo.InvariantCulture), PacketSize.ToString(CultureInfo.InvariantCulture));
        reply.Done(0xFD, 0, 0, 0);
    }

    static int HeadersLength(byte[] data) => BitConverter.ToInt32(data, 0);

    void ExecuteRpc(Tokens reply, byte[] data)
    {
        var r = new Reader(data, HeadersLength(data));
        ushort nameLength = r.UShort();
        string procedure = nameLength == 0xFFFF ? (r.UShort() == 10 ? "sp_executesql" : "?") : r.Unicode(nameLength);
        r.UShort();
        var parameters = new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase);
        var positional = new List<object>();
        try
        {
            while (!r.End)
            {
                string name = r.Unicode(r.Byte());
                // Each parameter's status flags are skipped, so an output parameter never gets its
                // value back, unlike SQL Server.
                r.Byte();
                object value = r.Value();
                if (name.Length == 0) positional.Add(value); else parameters[name] = value;
            }
        }
        catch (NotSupportedException e) { reply.Error(e.Message); reply.Done(0xFE, DoneError, 0, 0); return; }
        // Only sp_executesql runs here; SQL Server would run any stored procedure it holds.
        if (!procedure.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase))
        {
            reply.Error($"Could not find stored procedure '{procedure}'.");
            reply.Done(0xFE, DoneError, 0, 0);
            return;
        }
        string sql = parameters.TryGetValue("@stmt", out var s) ? (string)s : (string)positional[0];
        parameters.Remove("@stmt");
        parameters.Remove("@params");
        Execute(reply, sql, parameters, true);
    }

    /// <summary>A SqlTransaction's begin, commit or rollback, on the session's SQLite connection.</summary>
    void Transaction(Tokens reply, byte[] data)
    {
        ushort request = BitConverter.ToUInt16(data, HeadersLength(data));
        string sql = request switch { 5 => "BEGIN", 7 => "COMMIT", 8 => "ROLLBACK", _ => null };
        // Every transaction gets descriptor 1, and the request's isolation level is not read,
        // where SQL Server gives each transaction its own descriptor and applies the level.
        var descriptor = BitConverter.GetBytes(1L);
        try
        {
            if (sql == null) throw new NotSupportedException($"The SQL Server stand-in does not handle transaction request {request}.");
            lock (database.Gate)
            {
                using var command = connection.CreateCommand();
                command.CommandText = sql;
                command.ExecuteNonQuery();
            }
        }
        catch (Exception e) when (e is SqliteException || e is NotSupportedException)
        {
            reply.Error(e.Message);
            reply.Done(0xFD, DoneError, 0, 0);
            return;
        }
        if (request == 5) reply.EnvChange(8, descriptor, Array.Empty<byte>());
        else reply.EnvChange(request == 7 ? (byte)9 : (byte)10, Array.Empty<byte>(), descriptor);
        reply.Done(0xFD, 0, 0, 0);
    }

    void Execute(Tokens reply, string sql, Dictionary<string, object> parameters, bool inProcedure)
    {
        byte doneToken = inProcedure ? (byte)0xFF : (byte)0xFD;
        var statements = TSql.Split(sql);
        lock (database.Gate)
        {
            foreach (var statement in statements)
            {
                try
                {
                    Statement(reply, statement, parameters, doneToken);
                }
                catch (Exception e) when (e is SqliteException || e is FormatException || e is InvalidCastException)
                {
                    reply.Error(e is SqliteException se ? se.Message.Replace("SQLite Error " + se.SqliteErrorCode + ": ", "") : e.Message);
                    reply.Done(inProcedure ? (byte)0xFE : (byte)0xFD, DoneError, 0, 0);
                    // The batch stops at its first failing statement, while SQL Server goes on
                    // with the next statements after an error such as a constraint violation.
                    return;
                }
            }
        }
        if (inProcedure)
        {
            reply.Byte(0x79); reply.Int(0);
            reply.Done(0xFE, 0, 0, 0);
        }
        else if (statements.Count == 0) reply.Done(0xFD, 0, 0, 0);
        else reply.ClearLastDoneMore();
    }

    void Statement(Tokens reply, string statement, Dictionary<string, object> parameters, byte doneToken)
    {
        // SET statements are only acknowledged, not run, where SQL Server applies them to the
        // session.
        if (statement.StartsWith("SET ", StringComparison.OrdinalIgnoreCase)) { reply.Done(doneToken, DoneMore, 0, 0); return; }
        using var command = connection.CreateCommand();
        command.CommandText = TSql.Translate(statement);
        // A parameter goes to SQLite only when its name occurs in the statement's text, while SQL
        // Server binds every parameter the call declares.
        foreach (var p in parameters)
            if (statement.Contains(p.Key, StringComparison.OrdinalIgnoreCase))
                command.Parameters.AddWithValue(p.Key, p.Value ?? DBNull.Value);
        using var reader = command.ExecuteReader();
        if (reader.FieldCount == 0)
        {
            ushort kind = TSql.Kind(statement);
            reply.Done(doneToken, (ushort)(DoneMore | (kind != 0 ? DoneCount : 0)), kind, kind != 0 ? reader.RecordsAffected : 0);
            return;
        }
        var rows = new List<object[]>();
        string[] declared = null;
        while (reader.Read())
        {
            // Read on a row, the type of an expression column is its value's.
            declared ??= Enumerable.Range(0, reader.FieldCount).Select(reader.GetDataTypeName).ToArray();
            var row = new object[reader.FieldCount];
            reader.GetValues(row);
            rows.Add(row);
        }
        declared ??= Enumerable.Range(0, reader.FieldCount).Select(reader.GetDataTypeName).ToArray();
        var columns = new Column[reader.FieldCount];
        for (int i = 0; i < columns.Length; i++) columns[i] = Column.For(reader.GetName(i), declared[i], rows.Select(row => row[i]));
        reply.Byte(0x81); reply.UShort((ushort)columns.Length);
        foreach (var c in columns) c.WriteMetadata(reply);
        foreach (var row in rows)
        {
            reply.Byte(0xD1);
            for (int i = 0; i < columns.Length; i++) columns[i].WriteValue(reply, row[i]);
        }
        reply.Done(doneToken, DoneMore | DoneCount, 0xC1, rows.Count);
    }

    /// <summary>A result column: its TDS type follows the column's declared type, else its values.</summary>
    sealed class Column
    {
        string name;
        byte type, length;
        ushort maxBytes;

        public static Column For(string name, string declared, IEnumerable<object> values)
        {
            var d = (declared ?? "").ToLowerInvariant();
            var c = new Column { name = name };
            // Decimal, numeric and money columns go out as 8-byte floating-point values, and every
            // date column as one 8-byte date-time, unlike SQL Server, which sends each column in
            // its own type.
            if (d == "bigint" || d == "integer") c.Set(0x26, 8);
            else if (d.Contains("int")) c.Set(0x26, 4);
            else if (d == "bit") c.Set(0x68, 1);
            else if (d.Contains("float") || d.Contains("real") || d.Contains("double") || d.Contains("decimal") || d.Contains("numeric") || d.Contains("money")) c.Set(0x6D, 8);
            else if (d.Contains("date")) c.Set(0x6F, 8);
            else if (d == "uniqueidentifier") c.Set(0x24, 16);
            else if (d.Contains("char") && !d.Contains("max"))
            {
                var size = System.Text.RegularExpressions.Regex.Match(d, @"\((\d+)\)");
                c.type = 0xE7;
                c.maxBytes = (ushort)Math.Min(8000, 2 * (size.Success ? int.Parse(size.Groups[1].Value) : 4000));
            }
            else if (d.Length == 0 && values.Any(v => v is long) && values.All(v => v is long || v is DBNull)) c.Set(0x26, 8);
            else if (d.Length == 0 && values.Any(v => v is double) && values.All(v => v is double || v is long || v is DBNull)) c.Set(0x6D, 8);
            else { c.type = 0xE7; c.maxBytes = 0xFFFF; }
            return c;
        }

        void Set(byte t, byte l) { type = t; length = l; }

        public void WriteMetadata(Tokens w)
        {
            w.Int(0); w.UShort(0x0001);
            w.Byte(type);
            if (type == 0xE7) { w.UShort(maxBytes); w.Bytes(Collation); } else w.Byte(length);
            w.BVarChar(name);
        }

        public void WriteValue(Tokens w, object value)
        {
            bool isNull = value == null || value is DBNull;
            if (type == 0xE7)
            {
                byte[] text = isNull ? null : Encoding.Unicode.GetBytes(Convert.ToString(value, CultureInfo.InvariantCulture));
                if (maxBytes != 0xFFFF) { w.UShort(isNull ? (ushort)0xFFFF : (ushort)text.Length); if (!isNull) w.Bytes(text); return; }
                if (isNull) { w.Long(-1); return; }
                w.Long(text.Length);
                if (text.Length > 0) { w.Int(text.Length); w.Bytes(text); }
                w.Int(0);
                return;
            }
            if (isNull) { w.Byte(0); return; }
            w.Byte(length);
            switch (type)
            {
                case 0x26: if (length == 8) w.Long(Convert.ToInt64(value, CultureInfo.InvariantCulture)); else w.Int(Convert.ToInt32(value, CultureInfo.InvariantCulture)); break;
                case 0x68: w.Byte(Convert.ToInt64(value, CultureInfo.InvariantCulture) != 0 ? (byte)1 : (byte)0); break;
                case 0x6D: w.Bytes(BitConverter.GetBytes(Convert.ToDouble(value, CultureInfo.InvariantCulture))); break;
                case 0x24: w.Bytes(Guid.Parse(Convert.ToString(value, CultureInfo.InvariantCulture)).ToByteArray()); break;
                case 0x6F:
                    var date = DateTime.Parse(Convert.ToString(value, CultureInfo.InvariantCulture), CultureInfo.InvariantCulture);
                    long ticks = (long)Math.Round(date.TimeOfDay.TotalMilliseconds * 0.3);
                    int days = (date.Date - Epoch).Days;
                    if (ticks >= 300L * 86400) { days++; ticks = 0; }
                    w.Int(days); w.Int((int)ticks);
                    break;
            }
        }
    }

    /// <summary>Reads the parameters of an RPC request and turns them into SQLite's values.</summary>
    sealed class Reader
    {
        readonly byte[] data;
        int at;
        public Reader(byte[] data, int at) { this.data = data; this.at = at; }
        public bool End => at >= data.Length;
        public byte Byte() => data[at++];
        public ushort UShort() { at += 2; return BitConverter.ToUInt16(data, at - 2); }
        public int Int() { at += 4; return BitConverter.ToInt32(data, at - 4); }
        byte[] Take(int n) { var b = data.AsSpan(at, n).ToArray(); at += n; return b; }
        public string Unicode(int chars) => Encoding.Unicode.GetString(Take(chars * 2));

        public object Value()
        {
            byte type = Byte();
            switch (type)
            {
                case 0x26: case 0x68: case 0x6D: case 0x6F: case 0x24: case 0x6E:
                    {
                        Byte();
                        int n = Byte();
                        return n == 0 ? null : Fixed(type, Take(n));
                    }
                case 0x30: return (long)Byte();
                case 0x32: return (long)Byte();
                case 0x34: return (long)BitConverter.ToInt16(Take(2));
                case 0x38: return (long)Int();
                case 0x7F: return BitConverter.ToInt64(Take(8));
                case 0x3E: return BitConverter.ToDouble(Take(8));
                case 0x3D: return Fixed(0x6F, Take(8));
                case 0x3A: return Fixed(0x6F, Take(4));
                case 0x6A: case 0x6C:
                    {
                        Byte(); Byte(); int scale = Byte();
                        int n = Byte();
                        if (n == 0) return null;
                        var b = Take(n);
                        var mantissa = new System.Numerics.BigInteger(b.AsSpan(1), isUnsigned: true);
                        // Decimal parameters become doubles, so digits beyond a double's precision
                        // are lost, where SQL Server keeps the exact value.
                        return (double)(decimal)mantissa / Math.Pow(10, scale) * (b[0] == 1 ? 1 : -1);
                    }
                case 0xE7: case 0xEF: case 0xA7: case 0xAF:
                    {
                        ushort max = UShort();
                        Take(5);
                        var encoding = type == 0xE7 || type == 0xEF ? Encoding.Unicode : Encoding.Latin1;
                        if (max == 0xFFFF) return Plp(encoding);
                        ushort n = UShort();
                        return n == 0xFFFF ? null : encoding.GetString(Take(n));
                    }
                case 0x63: case 0x23:
                    {
                        Int(); Take(5);
                        int n = Int();
                        return n == -1 ? null : (type == 0x63 ? Encoding.Unicode : Encoding.Latin1).GetString(Take(n));
                    }
                // Any other parameter type fails the whole request, while SQL Server reads all of
                // its types.
                default: throw new NotSupportedException($"The SQL Server stand-in does not read parameters of TDS type 0x{type:X2}.");
            }
        }

        string Plp(Encoding encoding)
        {
            at += 8;
            if (BitConverter.ToInt64(data, at - 8) == -1) return null;
            var text = new MemoryStream();
            for (int n = Int(); n != 0; n = Int()) text.Write(Take(n));
            return encoding.GetString(text.ToArray());
        }

        static object Fixed(byte type, byte[] b)
        {
            switch (type)
            {
                case 0x26: return b.Length switch { 1 => (long)b[0], 2 => (long)BitConverter.ToInt16(b), 4 => (long)BitConverter.ToInt32(b), _ => BitConverter.ToInt64(b) };
                case 0x68: return (long)b[0];
                case 0x6D: return b.Length == 4 ? (double)BitConverter.ToSingle(b) : BitConverter.ToDouble(b);
                case 0x24: return new Guid(b).ToString("D").ToUpperInvariant();
                case 0x6E: return b.Length == 4 ? BitConverter.ToInt32(b) / 10000.0 : (((long)BitConverter.ToInt32(b, 0) << 32) | BitConverter.ToUInt32(b, 4)) / 10000.0;
                default:
                    var date = b.Length == 4
                        ? Epoch.AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2))
                        : Epoch.AddDays(BitConverter.ToInt32(b, 0)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(b, 4) / 0.3));
                    return date.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture);
            }
        }
    }
}

/// <summary>A reply being built: TDS tokens in little-endian order.</summary>
sealed class Tokens
{
    readonly MemoryStream buffer = new();
    int lastDone = -1;
    public int Length => (int)buffer.Length;
    public byte[] ToArray() => buffer.ToArray();
    public void Byte(byte b) => buffer.WriteByte(b);
    public void Bytes(byte[] b) => buffer.Write(b);
    public void UShort(ushort v) => Bytes(BitConverter.GetBytes(v));
    public void Int(int v) => Bytes(BitConverter.GetBytes(v));
    public void Long(long v) => Bytes(BitConverter.GetBytes(v));
    public void BVarChar(string s) { Byte((byte)s.Length); Bytes(Encoding.Unicode.GetBytes(s)); }
    void UsVarChar(string s) { UShort((ushort)s.Length); Bytes(Encoding.Unicode.GetBytes(s)); }

    public void EnvChange(byte type, string value, string old)
    {
        Byte(0xE3); UShort((ushort)(3 + 2 * (value.Length + old.Length)));
        Byte(type); BVarChar(value); BVarChar(old);
    }

    public void EnvChange(byte type, byte[] value, byte[] old)
    {
        Byte(0xE3); UShort((ushort)(3 + value.Length + old.Length));
        Byte(type); Byte((byte)value.Length); Bytes(value); Byte((byte)old.Length); Bytes(old);
    }

    public void Done(byte token, ushort status, ushort kind, long count)
    {
        lastDone = Length;
        Byte(token); UShort(status); UShort(kind); Long(count);
    }

    /// <summary>The last DONE of a batch says that nothing more follows.</summary>
    public void ClearLastDoneMore()
    {
        var b = buffer.GetBuffer();
        b[lastDone + 1] &= 0xFE;
    }

    public void Error(string message)
    {
        var body = new Tokens();
        body.Int(50000); body.Byte(1); body.Byte(16); body.UsVarChar(message); body.BVarChar("127.0.0.1"); body.BVarChar(""); body.Int(1);
        Byte(0xAA); UShort((ushort)body.Length); Bytes(body.ToArray());
    }
}
