// Stand-in for SQL Server, which can't be had on this machine. It speaks the part of TDS 7.4
// that the SqlClient of the suite uses and keeps each database in one SQLite file.
//   dotnet SqlServer.dll [port, default 1433] [data folder, default ./data]
// It listens on 127.0.0.1 only. A database is made when a login first names it, as
// <data folder>/<name>.sqlite; a backup of a database is a copy of that file, and
// RESTORE DATABASE [name] FROM DISK = N'file' puts such a copy back.
using System.Globalization;
using System.Net;
using System.Net.Sockets;
using System.Numerics;
using System.Text;
using System.Text.RegularExpressions;
using Microsoft.Data.Sqlite;

int port = args.Length > 0 ? int.Parse(args[0]) : 1433;
string dataFolder = Path.GetFullPath(args.Length > 1 ? args[1] : "data");
Directory.CreateDirectory(dataFolder);
var listener = new TcpListener(IPAddress.Loopback, port);
listener.Start();
Console.WriteLine($"SQL Server stand-in listening on 127.0.0.1:{port}, databases in {dataFolder}");
while (true)
{
    var client = listener.AcceptTcpClient();
    new Thread(() => new Session(client, dataFolder).Run()) { IsBackground = true }.Start();
}

/// <summary>One client connection: its packets, its SQLite connection and its last identity.</summary>
sealed class Session(TcpClient client, string dataFolder)
{
    public static readonly byte[] Collation = { 0x09, 0x04, 0xD0, 0x00, 0x34 };
    const byte More = 0x01, Error = 0x02, Count = 0x10;
    readonly NetworkStream stream = client.GetStream();
    SqliteConnection db;
    int packetSize = 4096;

    public void Run()
    {
        try
        {
            while (ReadMessage() is var (type, data))
            {
                switch (type)
                {
                    case 0x12: SendPrelogin(); break;
                    case 0x10: Login(data); break;
                    case 0x01: Execute(Encoding.Unicode.GetString(data, HeadersLength(data), data.Length - HeadersLength(data)), [], false); break;
                    case 0x03: Rpc(data); break;
                    case 0x06: Send(new Tokens().Done(0xFD, 0x20, 0, 0)); break;
                    // Transaction manager requests get only an empty DONE here, so no transaction
                    // is begun, committed or rolled back, unlike SQL Server, which carries them
                    // out.
                    default: Send(new Tokens().Done(0xFD, 0, 0, 0)); break;   // transaction manager and the like
                }
            }
        }
        catch (IOException) { }
        finally { db?.Dispose(); client.Dispose(); }
    }

    (byte, byte[])? ReadMessage()
    {
        var message = new MemoryStream();
        while (true)
        {
            var header = ReadExactly(8);
            if (header == null) return null;
            int length = header[2] << 8 | header[3];
            message.Write(ReadExactly(length - 8) ?? throw new IOException());
            if ((header[1] & 0x01) != 0) return (header[0], message.ToArray());
        }
    }

    byte[] ReadExactly(int count)
    {
        var buffer = new byte[count];
        for (int read = 0; read < count;)
        {
            int n = stream.Read(buffer, read, count - read);
            if (n == 0) return null;
            read += n;
        }
        return buffer;
    }

    void Send(Tokens tokens)
    {
        var data = tokens.ToArray();
        int offset = 0, id = 1;
        do
        {
            int chunk = Math.Min(packetSize - 8, data.Length - offset);
            bool last = offset + chunk == data.Length;
            var packet = new byte[chunk + 8];
            packet[0] = 0x04;
            packet[1] = (byte)(last ? 1 : 0);
            packet[2] = (byte)(packet.Length >> 8);
            packet[3] = (byte)packet.Length;
            packet[6] = (byte)id++;
            Array.Copy(data, offset, packet, 8, chunk);
            stream.Write(packet);
            offset += chunk;
        } while (offset < data.Length);
    }

    void SendPrelogin()
    {
        // VERSION, ENCRYPTION = not supported (no TLS at all), INSTOPT, THREADID, MARS.
        var t = new Tokens();
        byte[][] values = { [11, 0, 0, 0, 0, 0], [0x02], [0], [0, 0, 0, 0], [0] };
        int offset = values.Length * 5 + 1;
        for (int i = 0; i < values.Length; i++)
        {
            t.U8((byte)i).U16BE(offset).U16BE(values[i].Length);
            offset += values[i].Length;
        }
        t.U8(0xFF);
        foreach (var v in values) t.Bytes(v);
        Send(t);
    }

    void Login(byte[] data)
    {
        // The login's user name and password are never read, so any login succeeds in this stub,
        // unlike SQL Server, which rejects a failed authentication.
        packetSize = Math.Clamp(BitConverter.ToInt32(data, 8), 512, 32767);
        int offset = BitConverter.ToUInt16(data, 68), length = BitConverter.ToUInt16(data, 70);
        string database = Encoding.Unicode.GetString(data, offset, length * 2);
        db = Open(database.Length == 0 ? "master" : database);
        var t = new Tokens();
        t.U8(0xE3).U16(8).U8(7).U8(5).Bytes(Collation).U8(0);               // ENVCHANGE collation
        const string program = "SQL Server stand-in";
        t.U8(0xAD).U16(1 + 4 + 1 + program.Length * 2 + 4).U8(1).Bytes([0x74, 0, 0, 4]).BVarChar(program).Bytes([11, 0, 0, 0]);
        Send(t.Done(0xFD, 0, 0, 0));
    }

    SqliteConnection Open(string database)
    {
        var connection = new SqliteConnection(new SqliteConnectionStringBuilder { DataSource = DatabasePath(database), Pooling = false }.ToString());
        connection.Open();
        return connection;
    }

    string DatabasePath(string database) => Path.Combine(dataFolder, database + ".sqlite");

    static int HeadersLength(byte[] data) => BitConverter.ToInt32(data, 0);

    void Rpc(byte[] data)
    {
        var r = new Reader(data, HeadersLength(data));
        int nameLength = r.U16();
        string procedure = nameLength == 0xFFFF ? (r.U16() == 10 ? "sp_executesql" : "?") : r.Text(nameLength);
        r.U16();
        var values = new List<(string Name, object Value)>();
        try
        {
            while (r.Position < data.Length)
            {
                string name = r.Text(r.U8());
                r.U8();
                values.Add((name, r.TypedValue()));
            }
            // Only sp_executesql can be called here; any other procedure, including the system
            // procedures SQL Server provides, gives the not-found error.
            if (!procedure.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) || values.Count == 0)
                throw new InvalidOperationException("Could not find stored procedure '" + procedure + "'.");
        }
        catch (InvalidOperationException ex)
        {
            Send(new Tokens().Error(ex.Message).Done(0xFE, Error, 0, 0));
            return;
        }
        // The second parameter, the parameter declarations, is skipped unread: values are bound by
        // name only and are not checked against the declarations, which SQL Server parses and
        // enforces.
        Execute((string)values[0].Value, values.Skip(2).ToList(), true);
    }

    void Execute(string batch, List<(string Name, object Value)> parameters, bool rpc)
    {
        var t = new Tokens();
        bool failed = false;
        foreach (var statement in TSql.Split(batch))
        {
            try
            {
                RunStatement(statement, parameters, t, rpc ? (byte)0xFF : (byte)0xFD);
            }
            catch (Exception ex) when (ex is SqliteException or InvalidOperationException or FormatException or IOException)
            {
                t.Error(ex is SqliteException se ? se.Message.Replace("SQLite Error " + se.SqliteErrorCode + ": ", "").Trim('\'', '.') : ex.Message);
                failed = true;
                break;
            }
        }
        if (rpc) t.U8(0x79).I32(0);
        Send(t.Done(rpc ? (byte)0xFE : (byte)0xFD, failed ? Error : (byte)0, 0, 0));
    }

    void RunStatement(string statement, List<(string Name, object Value)> parameters, Tokens t, byte done)
    {
        string verb = Regex.Match(statement, @"^\w+").Value.ToUpperInvariant();
        if (verb == "RESTORE") { Restore(statement, t); t.Done(done, More, 0, 0); return; }
        // SET statements are accepted and ignored, so options such as NOCOUNT have no effect and
        // row counts are still sent, unlike SQL Server.
        if (verb == "SET") { t.Done(done, More, 0, 0); return; }
        using var command = db.CreateCommand();
        command.CommandText = TSql.ToSqlite(statement);
        foreach (var (name, value) in parameters)
            command.Parameters.AddWithValue(name, ToSqlite(value));
        using var reader = command.ExecuteReader();
        if (reader.FieldCount == 0)
        {
            ushort curcmd = verb switch { "INSERT" => 0xC3, "DELETE" => 0xC4, "UPDATE" => 0xC5, _ => 0 };
            t.Done(done, curcmd != 0 ? (byte)(More | Count) : More, curcmd, curcmd != 0 ? Math.Max(reader.RecordsAffected, 0) : 0);
            return;
        }
        var rows = new List<object[]>();
        while (reader.Read())
        {
            var row = new object[reader.FieldCount];
            reader.GetValues(row);
            rows.Add(row);
        }
        var schema = reader.GetSchemaTable();
        var columns = Enumerable.Range(0, reader.FieldCount)
            .Select(i => Column.Of(reader.GetName(i), DeclaredType(schema.Rows[i]) ?? reader.GetDataTypeName(i), rows.Select(row => row[i]))).ToList();
        t.U8(0x81).U16(columns.Count);
        foreach (var c in columns) c.WriteMetadata(t);
        foreach (var row in rows)
        {
            t.U8(0xD1);
            for (int i = 0; i < columns.Count; i++) columns[i].WriteValue(t, row[i]);
        }
        t.Done(done, More | Count, 0xC1, rows.Count);
    }

    /// <summary>The whole declared type, such as decimal(18, 2), of a result column read from a table.</summary>
    string DeclaredType(System.Data.DataRow column)
    {
        if (column["BaseTableName"] is not string table || table.Length == 0) return null;
        using var pragma = db.CreateCommand();
        pragma.CommandText = "SELECT type FROM pragma_table_info($table) WHERE name = $column COLLATE NOCASE";
        pragma.Parameters.AddWithValue("$table", table);
        pragma.Parameters.AddWithValue("$column", column["BaseColumnName"]);
        return pragma.ExecuteScalar() as string;
    }

    static object ToSqlite(object value) => value switch
    {
        null => DBNull.Value,
        bool b => b ? 1L : 0L,
        decimal d when d == decimal.Truncate(d) && Math.Abs(d) < long.MaxValue => (long)d,
        decimal d => (double)d,
        DateTime dt => dt.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture),
        _ => value,
    };

    /// <summary>RESTORE DATABASE [name] FROM DISK = N'file': the file's database replaces the named one.</summary>
    void Restore(string statement, Tokens t)
    {
        // Only the database name and disk path are read; WITH options such as FILE, NOUNLOAD and
        // STATS are ignored, so no percent-processed messages are sent, as SQL Server sends for
        // STATS.
        var m = Regex.Match(statement, @"^RESTORE\s+DATABASE\s+(\[[^\]]+\]|\S+)\s+FROM\s+DISK\s*=\s*N?'((?:[^']|'')*)'", RegexOptions.IgnoreCase);
        if (!m.Success) throw new InvalidOperationException("Incorrect syntax near 'RESTORE'.");
        string name = m.Groups[1].Value.Trim('[', ']'), file = m.Groups[2].Value.Replace("''", "'");
        if (!File.Exists(file) && File.Exists(file.Replace('\\', '/'))) file = file.Replace('\\', '/');
        if (!File.Exists(file))
            throw new InvalidOperationException($"Cannot open backup device '{file}'. Operating system error 2(The system cannot find the file specified.). RESTORE DATABASE is terminating abnormally.");
        using var backup = new SqliteConnection(new SqliteConnectionStringBuilder { DataSource = file, Mode = SqliteOpenMode.ReadOnly, Pooling = false }.ToString());
        try
        {
            backup.Open();
            using var check = backup.CreateCommand();
            check.CommandText = "PRAGMA quick_check";
            if (check.ExecuteScalar() as string != "ok") throw new InvalidOperationException();
        }
        catch (Exception ex) when (ex is SqliteException or InvalidOperationException)
        {
            throw new InvalidOperationException($"The media family on device '{file}' is incorrectly formed. SQL Server cannot process this media family. RESTORE DATABASE is terminating abnormally.");
        }
        using var target = Open(name);
        backup.BackupDatabase(target);
        // This informational text differs from SQL Server's, which reports the number of pages
        // processed and the time taken.
        t.Info($"RESTORE DATABASE successfully processed from '{file}' into '{name}'.");
    }
}

/// <summary>A result column: its TDS type, chosen from the declared column type or else from its values.</summary>
sealed class Column
{
    public string Name;
    public char Kind;   // I int, L bigint, B bit, F float, D datetime, M decimal, S nvarchar, X binary
    public bool Max;
    public byte Precision = 18, Scale;

    public static Column Of(string name, string declared, IEnumerable<object> values)
    {
        var c = new Column { Name = name };
        string type = declared?.ToLowerInvariant() ?? "";
        var size = Regex.Match(type, @"\(\s*(\d+)\s*(?:,\s*(\d+)\s*)?\)");
        long length = size.Success ? long.Parse(size.Groups[1].Value) : 0;
        if (type.StartsWith("decimal") || type.StartsWith("numeric"))
        {
            c.Kind = 'M';
            if (size.Success) { c.Precision = (byte)length; c.Scale = byte.Parse(size.Groups[2].Success ? size.Groups[2].Value : "0"); }
        }
        else if (type.StartsWith("money")) { c.Kind = 'M'; c.Precision = 19; c.Scale = 4; }
        else if (type.StartsWith("bigint")) c.Kind = 'L';
        else if (type.StartsWith("int") && type != "integer" || type.StartsWith("smallint") || type.StartsWith("tinyint")) c.Kind = 'I';
        else if (type.StartsWith("bit")) c.Kind = 'B';
        else if (type.StartsWith("float") || type.StartsWith("real")) c.Kind = 'F';
        else if (type.Contains("date")) c.Kind = 'D';
        else if (type.Contains("char") || type.Contains("text")) { c.Kind = 'S'; c.Max = length > 4000 || type.Contains("text"); }
        else if (type.Contains("binary") || type == "image") { c.Kind = 'X'; c.Max = length > 8000 || type == "image"; }
        else
        {
            // An expression: its type follows the first value that is not NULL.
            object first = values.FirstOrDefault(v => v is not DBNull);
            // The type of an expression column comes from its first non-NULL value, so it can
            // differ from the type SQL Server would infer from the expression itself.
            c.Kind = first switch { long l when l is >= int.MinValue and <= int.MaxValue => 'I', long => 'L', double => 'F', byte[] => 'X', _ => 'S' };
            c.Max = c.Kind == 'X';
        }
        if (c.Kind == 'S' && values.Any(v => v is string s && s.Length > 4000)) c.Max = true;
        if (c.Kind == 'X' && values.Any(v => v is byte[] b && b.Length > 8000)) c.Max = true;
        return c;
    }

    public void WriteMetadata(Tokens t)
    {
        t.U32(0).U16(0x0001);
        switch (Kind)
        {
            case 'I': t.U8(0x26).U8(4); break;
            case 'L': t.U8(0x26).U8(8); break;
            case 'B': t.U8(0x68).U8(1); break;
            case 'F': t.U8(0x6D).U8(8); break;
            case 'D': t.U8(0x6F).U8(8); break;
            case 'M': t.U8(0x6C).U8(17).U8(Precision).U8(Scale); break;
            case 'S': t.U8(0xE7).U16(Max ? 0xFFFF : 8000).Bytes(Session.Collation); break;
            default: t.U8(0xA5).U16(Max ? 0xFFFF : 8000); break;
        }
        t.BVarChar(Name);
    }

    public void WriteValue(Tokens t, object value)
    {
        if (value is DBNull or null)
        {
            if (Max) t.Bytes([0xFF, 0xFF, 0xFF, 0xFF, 0xFF, 0xFF, 0xFF, 0xFF]);
            else if (Kind is 'S' or 'X') t.U16(0xFFFF);
            else t.U8(0);
            return;
        }
        var inv = CultureInfo.InvariantCulture;
        switch (Kind)
        {
            case 'I': t.U8(4).I32(Convert.ToInt32(value, inv)); break;
            case 'L': t.U8(8).Bytes(BitConverter.GetBytes(Convert.ToInt64(value, inv))); break;
            case 'B': t.U8(1).U8((byte)(Convert.ToInt64(value, inv) != 0 ? 1 : 0)); break;
            case 'F': t.U8(8).Bytes(BitConverter.GetBytes(Convert.ToDouble(value, inv))); break;
            case 'D':
                var date = value is string text ? DateTime.Parse(text, inv) : Convert.ToDateTime(value, inv);
                var ticks = (long)Math.Round(date.TimeOfDay.Ticks * 300.0 / TimeSpan.TicksPerSecond);
                t.U8(8).I32((date.Date - new DateTime(1900, 1, 1)).Days).U32((uint)ticks);
                break;
            case 'M':
                decimal number = Math.Round(Convert.ToDecimal(value, inv), Scale, MidpointRounding.AwayFromZero);
                var magnitude = new BigInteger(Math.Abs(number) * (decimal)Math.Pow(10, Scale)).ToByteArray();
                var bytes = new byte[16];
                Array.Copy(magnitude, bytes, Math.Min(16, magnitude.Length));
                t.U8(17).U8((byte)(number < 0 ? 0 : 1)).Bytes(bytes);
                break;
            default:
                var data = value is byte[] b ? b : Kind == 'S' ? Encoding.Unicode.GetBytes(Convert.ToString(value, inv)) : Encoding.UTF8.GetBytes(Convert.ToString(value, inv));
                if (!Max) { t.U16(data.Length).Bytes(data); break; }
                t.Bytes(BitConverter.GetBytes((long)data.Length));
                if (data.Length > 0) t.U32((uint)data.Length).Bytes(data);
                t.U32(0);
                break;
        }
    }
}

/// <summary>The T-SQL that the suite sends, turned into SQLite's.</summary>
static class TSql
{
    /// <summary>The statements of a batch, split at semicolons outside literals, comments left out.</summary>
    public static List<string> Split(string batch)
    {
        var statements = new List<string>();
        var current = new StringBuilder();
        for (int i = 0; i < batch.Length; i++)
        {
            char c = batch[i];
            if (c == '-' && i + 1 < batch.Length && batch[i + 1] == '-')
            {
                while (i < batch.Length && batch[i] != '\n') i++;
                current.Append('\n');
                continue;
            }
            if (c == '/' && i + 1 < batch.Length && batch[i + 1] == '*')
            {
                int end = batch.IndexOf("*/", i + 2, StringComparison.Ordinal);
                i = end < 0 ? batch.Length : end + 1;
                current.Append(' ');
                continue;
            }
            if (c is '\'' or '[' or '"')
            {
                int end = Closing(batch, i);
                current.Append(batch, i, end - i + 1);
                i = end;
                continue;
            }
            if (c == ';') { statements.Add(current.ToString()); current.Clear(); continue; }
            current.Append(c);
        }
        statements.Add(current.ToString());
        return statements.Select(s => s.Trim()).Where(s => s.Length > 0).ToList();
    }

    public static string ToSqlite(string statement)
    {
        var sql = new StringBuilder();
        for (int i = 0; i < statement.Length; i++)
        {
            char c = statement[i];
            if ((c is 'N' or 'n') && i + 1 < statement.Length && statement[i + 1] == '\'' && (i == 0 || !IsWordChar(statement[i - 1])))
                continue;   // N'...' is a plain literal to SQLite
            if (c is '\'' or '[')
            {
                int end = Closing(statement, i);
                sql.Append(statement, i, end - i + 1);
                i = end;
                continue;
            }
            if (c == '+' && (LastNonSpace(sql) == '\'' || NextLiteral(statement, i + 1)))
            {
                sql.Append("||");   // + between strings
                continue;
            }
            sql.Append(c);
        }
        string result = Regex.Replace(sql.ToString(), @"\bSCOPE_IDENTITY\s*\(\s*\)", "last_insert_rowid()", RegexOptions.IgnoreCase);
        result = Regex.Replace(result, @"\(\s*MAX\s*\)", "(2147483647)", RegexOptions.IgnoreCase);
        return Identity(result);
    }

    /// <summary>
    /// CREATE TABLE with an IDENTITY column: the column keeps its declared type, and a trigger gives
    /// a new row the row's own rowid, which last_insert_rowid() (SCOPE_IDENTITY()) then returns.
    /// </summary>
    static string Identity(string sql)
    {
        var table = Regex.Match(sql, @"^CREATE\s+TABLE\s+([\w\[\]\.]+)\s*\(", RegexOptions.IgnoreCase);
        var column = Regex.Match(sql, @"([\w\[\]]+)(\s+\w+(?:\s*\([\d\s,]+\))?)\s+IDENTITY\s*\(\s*\d+\s*,\s*\d+\s*\)(\s+NOT\s+NULL)?", RegexOptions.IgnoreCase);
        if (!table.Success || !column.Success) return sql;
        string name = table.Groups[1].Value, id = column.Groups[1].Value;
        return sql.Remove(column.Index, column.Length).Insert(column.Index, id + column.Groups[2].Value)
            + $";\nCREATE TRIGGER [{name.Trim('[', ']')}_identity] AFTER INSERT ON {name} WHEN NEW.{id} IS NULL"
            + $" BEGIN UPDATE {name} SET {id} = NEW.rowid WHERE rowid = NEW.rowid; END";
    }

    /// <summary>Where the literal or [name] opened at i closes (the last character when it never does).</summary>
    static int Closing(string s, int i)
    {
        int end = s.IndexOf(s[i] == '[' ? ']' : s[i], i + 1);
        return end < 0 ? s.Length - 1 : end;
    }

    static bool IsWordChar(char c) => char.IsLetterOrDigit(c) || c == '_' || c == '@';

    static char LastNonSpace(StringBuilder sb)
    {
        for (int i = sb.Length - 1; i >= 0; i--)
            if (!char.IsWhiteSpace(sb[i])) return sb[i];
        return '\0';
    }

    static bool NextLiteral(string s, int i)
    {
        while (i < s.Length && char.IsWhiteSpace(s[i])) i++;
        return i < s.Length && (s[i] == '\'' || (s[i] is 'N' or 'n') && i + 1 < s.Length && s[i + 1] == '\'');
    }
}

/// <summary>Builds a token stream.</summary>
sealed class Tokens
{
    readonly MemoryStream data = new();
    public Tokens U8(byte v) { data.WriteByte(v); return this; }
    public Tokens U16(int v) => Bytes(BitConverter.GetBytes((ushort)v));
    public Tokens U16BE(int v) => U8((byte)(v >> 8)).U8((byte)v);
    public Tokens U32(uint v) => Bytes(BitConverter.GetBytes(v));
    public Tokens I32(int v) => Bytes(BitConverter.GetBytes(v));
    public Tokens Bytes(byte[] v) { data.Write(v); return this; }
    public Tokens BVarChar(string s) => U8((byte)s.Length).Bytes(Encoding.Unicode.GetBytes(s));
    public Tokens UsVarChar(string s) => U16(s.Length).Bytes(Encoding.Unicode.GetBytes(s));
    public Tokens Done(byte token, byte status, ushort command, long rows) => U8(token).U16(status).U16(command).Bytes(BitConverter.GetBytes(rows));
    /// <summary>
    /// Every error goes out as number 50000, state 1, severity 16, carrying SQLite's text where
    /// SQLite failed, unlike SQL Server, which sends each error's own number, severity and wording.
    /// </summary>
    public Tokens Error(string message) => Message(0xAA, 50000, 16, message);
    public Tokens Info(string message) => Message(0xAB, 0, 0, message);
    public byte[] ToArray() => data.ToArray();

    Tokens Message(byte token, int number, byte severity, string message)
    {
        const string server = "127.0.0.1";
        return U8(token).U16(4 + 1 + 1 + 2 + message.Length * 2 + 1 + server.Length * 2 + 1 + 4)
            .I32(number).U8(1).U8(severity).UsVarChar(message).BVarChar(server).BVarChar("").I32(1);
    }
}

/// <summary>Reads an RPC request: lengths, names and typed parameter values.</summary>
sealed class Reader(byte[] data, int position)
{
    public int Position = position;
    public byte U8() => data[Position++];
    public int U16() { Position += 2; return BitConverter.ToUInt16(data, Position - 2); }
    public int I32() { Position += 4; return BitConverter.ToInt32(data, Position - 4); }
    public byte[] Bytes(int n) { Position += n; return data[(Position - n)..Position]; }
    public string Text(int chars) => Encoding.Unicode.GetString(Bytes(chars * 2));

    public object TypedValue()
    {
        byte type = U8();
        switch (type)
        {
            case 0x26: case 0x68: case 0x6D: case 0x6F:
            {
                U8();
                int length = U8();
                return length == 0 ? null : Fixed(type, Bytes(length));
            }
            case 0x38: return Fixed(0x26, Bytes(4));
            case 0x7F: return Fixed(0x26, Bytes(8));
            case 0x32: return Fixed(0x68, Bytes(1));
            case 0x3E: return Fixed(0x6D, Bytes(8));
            case 0x3D: return Fixed(0x6F, Bytes(8));
            case 0x6A: case 0x6C:
            {
                U8(); U8();
                byte scale = U8();
                int length = U8();
                if (length == 0) return null;
                bool positive = U8() == 1;
                var magnitude = new byte[12];
                Array.Copy(Bytes(length - 1), magnitude, Math.Min(12, length - 1));
                return new decimal(BitConverter.ToInt32(magnitude, 0), BitConverter.ToInt32(magnitude, 4), BitConverter.ToInt32(magnitude, 8), !positive, scale);
            }
            case 0xE7: case 0xEF: case 0xA7: case 0xAF: case 0xA5: case 0xAD:
            {
                int max = U16();
                if (type is not (0xA5 or 0xAD)) Bytes(5);
                byte[] value;
                if (max == 0xFFFF) value = Plp();
                else { int length = U16(); value = length == 0xFFFF ? null : Bytes(length); }
                return value == null ? null : type switch { 0xE7 or 0xEF => Encoding.Unicode.GetString(value), 0xA7 or 0xAF => Encoding.Latin1.GetString(value), _ => value };
            }
            case 0x63: case 0x23: case 0x22:
            {
                I32();
                if (type != 0x22) Bytes(5);
                int length = I32();
                if (length < 0) return null;
                var value = Bytes(length);
                return type == 0x63 ? Encoding.Unicode.GetString(value) : type == 0x23 ? Encoding.Latin1.GetString(value) : value;
            }
            // Parameter types not listed above, such as uniqueidentifier or datetime2, fail with
            // this error, though SQL Server accepts them.
            default: throw new InvalidOperationException($"Parameter type 0x{type:X2} is not supported.");
        }
    }

    byte[] Plp()
    {
        if (BitConverter.ToUInt64(Bytes(8)) == ulong.MaxValue) return null;
        var value = new MemoryStream();
        for (int chunk = I32(); chunk != 0; chunk = I32()) value.Write(Bytes(chunk));
        return value.ToArray();
    }

    static object Fixed(byte type, byte[] b) => (type, b.Length) switch
    {
        (0x26, 1) => (int)b[0],
        (0x26, 2) => (int)BitConverter.ToInt16(b),
        (0x26, 4) => BitConverter.ToInt32(b),
        (0x26, _) => BitConverter.ToInt64(b),
        (0x68, _) => b[0] != 0,
        (0x6D, 4) => (double)BitConverter.ToSingle(b),
        (0x6D, _) => BitConverter.ToDouble(b),
        (0x6F, 4) => new DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(b)).AddMinutes(BitConverter.ToUInt16(b, 2)),
        _ => new DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(b)).AddTicks((long)Math.Round(BitConverter.ToUInt32(b, 4) * (double)TimeSpan.TicksPerSecond / 300)),
    };
}
