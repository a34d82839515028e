// Stand-in for Microsoft SQL Server, for running and testing TelreRio here: not the real server.
// Speaks TDS 7.4 (no encryption) on 127.0.0.1:1433 to the program's unchanged System.Data.SqlClient
// and keeps the data in a SQLite file: the T-SQL that TelreRio sends is translated by TSql.cs.
// Usage: dotnet TdsServer.dll <database.db> <schema.sql> [port]
// When the database file does not exist it is created empty from the T-SQL schema script.
using System.Net;
using System.Net.Sockets;
using System.Text;
using System.Text.RegularExpressions;
using Microsoft.Data.Sqlite;

namespace TdsServer;

static class Program
{
    public static string ConnStr;
    public static Dictionary<string, ColType> Columns = new(StringComparer.OrdinalIgnoreCase);

    static int Main(string[] args)
    {
        if (args.Length < 2) { Console.Error.WriteLine("usage: TdsServer <database.db> <schema.sql> [port]"); return 2; }
        ConnStr = new SqliteConnectionStringBuilder { DataSource = args[0], DefaultTimeout = 30 }.ToString();
        if (!File.Exists(args[0]))
        {
            using var db = Open();
            using var cmd = db.CreateCommand();
            cmd.CommandText = TSql.Ddl(File.ReadAllText(args[1]));
            cmd.ExecuteNonQuery();
            Console.WriteLine($"created {args[0]} from {args[1]}");
        }
        using (var db = Open()) LoadColumns(db);
        var listener = new TcpListener(IPAddress.Loopback, args.Length > 2 ? int.Parse(args[2]) : 1433);
        listener.Start();
        Console.WriteLine($"listening on {listener.LocalEndpoint}");
        while (true)
        {
            var client = listener.AcceptTcpClient();
            new Thread(() => new Session(client).Run()) { IsBackground = true }.Start();
        }
    }

    public static SqliteConnection Open()
    {
        var db = new SqliteConnection(ConnStr);
        db.Open();
        // Text compares and LIKE without regard to case, also for accented letters (the server's CI_AS collation).
        db.CreateCollation("NOCASE", (a, b) => string.Compare(a, b, StringComparison.OrdinalIgnoreCase));
        db.CreateFunction("like", (string pattern, string value) => Like(pattern, value));
        db.CreateFunction("like", (string pattern, string value, string esc) => Like(pattern, value));
        using var cmd = db.CreateCommand();
        cmd.CommandText = "PRAGMA journal_mode=WAL; PRAGMA busy_timeout=30000;";
        cmd.ExecuteNonQuery();
        return db;
    }

    static bool? Like(string pattern, string value)
    {
        if (pattern == null || value == null) return null;
        // Only % and _ become wildcards, so a pattern such as [a-c]% matches literal brackets
        // here, while SQL Server reads [ ] as a character set.
        var rx = "^" + Regex.Escape(pattern).Replace("%", ".*").Replace("_", ".") + "$";
        return Regex.IsMatch(value, rx, RegexOptions.IgnoreCase | RegexOptions.Singleline | RegexOptions.CultureInvariant);
    }

    // Declared types of every column by name (the schema's column names are unique across tables).
    public static void LoadColumns(SqliteConnection db)
    {
        var cols = new Dictionary<string, ColType>(StringComparer.OrdinalIgnoreCase);
        using var cmd = db.CreateCommand();
        cmd.CommandText = "SELECT p.name, p.type FROM sqlite_master m JOIN pragma_table_info(m.name) p WHERE m.type = 'table'";
        using var r = cmd.ExecuteReader();
        while (r.Read()) { var t = ColType.FromDecl(r.GetString(1)); if (t != null) cols.TryAdd(r.GetString(0), t); }
        Columns = cols;
    }
}

// One client connection: TDS messages in, SQLite work, token streams out.
class Session
{
    readonly NetworkStream net;
    readonly SqliteConnection db;
    int packetSize = 4096;
    byte packetId;
    bool inTran;
    static long tranIds;
    long tranId;

    public Session(TcpClient c) { net = c.GetStream(); db = Program.Open(); }

    public void Run()
    {
        try
        {
            while (true)
            {
                var (type, status, body) = Read();
                if (type < 0) break;
                // A connection reset only rolls back an open transaction here, while SQL Server
                // also clears the rest of the session state, such as SET options and temporary
                // tables.
                if ((status & 0x08) != 0 && inTran) Exec("ROLLBACK");            // RESETCONNECTION from the pool
                var w = new BinaryWriter(new MemoryStream(), Encoding.Unicode);
                var r = new BinaryReader(new MemoryStream(body), Encoding.Unicode);
                switch (type)
                {
                    case 0x12: PreLogin(w); break;
                    case 0x10: Login(r, w); break;
                    case 0x01: SkipHeaders(r); Batch(Encoding.Unicode.GetString(body, (int)r.BaseStream.Position, body.Length - (int)r.BaseStream.Position), null, w, false); break;
                    case 0x03: Rpc(r, w); break;
                    case 0x0E: Transaction(r, w); break;
                    case 0x06: Done(w, 0xFD, 0x20, 0, 0); break;
                    default: Error(w, $"unsupported TDS message 0x{type:X2}"); Done(w, 0xFD, 0x02, 0, 0); break;
                }
                Send(((MemoryStream)w.BaseStream).ToArray());
            }
        }
        catch (Exception e) when (e is IOException or EndOfStreamException or SocketException or ObjectDisposedException) { }
        catch (Exception e) { Console.Error.WriteLine(e); }
        finally { db.Dispose(); net.Dispose(); }
    }

    (int, int, byte[]) Read()
    {
        var ms = new MemoryStream();
        var h = new byte[8];
        int type = -1, status0 = 0;
        while (true)
        {
            if (!Fill(h)) return (-1, 0, null);
            if (type < 0) { type = h[0]; status0 = h[1]; }
            var body = new byte[(h[2] << 8 | h[3]) - 8];
            if (!Fill(body)) return (-1, 0, null);
            ms.Write(body);
            if ((h[1] & 0x01) != 0) return (type, status0, ms.ToArray());
        }
    }

    bool Fill(byte[] b)
    {
        for (int n = 0, k; n < b.Length; n += k)
            if ((k = net.Read(b, n, b.Length - n)) == 0) return false;
        return true;
    }

    void Send(byte[] data)
    {
        int max = packetSize - 8, off = 0;
        do
        {
            int n = Math.Min(max, data.Length - off);
            var p = new byte[n + 8];
            p[0] = 0x04; p[1] = (byte)(off + n >= data.Length ? 1 : 0);
            p[2] = (byte)((n + 8) >> 8); p[3] = (byte)(n + 8); p[4] = 0; p[5] = 0x34; p[6] = ++packetId;
            Buffer.BlockCopy(data, off, p, 8, n);
            net.Write(p);
            off += n;
        } while (off < data.Length);
    }

    static void SkipHeaders(BinaryReader r) => r.BaseStream.Position = r.ReadUInt32();

    void PreLogin(BinaryWriter w)
    {
        // VERSION 12.0.2000, ENCRYPTION = NOT_SUP, INSTOPT, THREADID, MARS off
        byte[][] data = { new byte[] { 12, 0, 0x07, 0xD0, 0, 0 }, new byte[] { 2 }, new byte[] { 0 }, new byte[] { 0, 0, 0, 0 }, new byte[] { 0 } };
        int off = data.Length * 5 + 1;
        for (int i = 0; i < data.Length; i++)
        {
            w.Write((byte)i); w.Write((byte)(off >> 8)); w.Write((byte)off); w.Write((byte)0); w.Write((byte)data[i].Length);
            off += data[i].Length;
        }
        w.Write((byte)0xFF);
        foreach (var d in data) w.Write(d);
    }

    void Login(BinaryReader r, BinaryWriter w)
    {
        // No credentials are checked: the user name and password in the login record are ignored
        // and every login is acknowledged, unlike SQL Server.
        var b = ((MemoryStream)r.BaseStream).ToArray();
        int size = BitConverter.ToInt32(b, 8);
        packetSize = size is >= 512 and <= 32767 ? size : 4096;
        int dbOff = BitConverter.ToUInt16(b, 68), dbLen = BitConverter.ToUInt16(b, 70);
        // With no database named in the login, a fixed name is reported, where SQL Server would
        // use the login's default database.
        string database = dbLen > 0 ? Encoding.Unicode.GetString(b, dbOff, dbLen * 2) : "_ObsaTo";

        EnvChange(w, 1, BVarChar(database), BVarChar("master"));
        EnvChange(w, 7, BVarByte(Types.Collation), BVarByte(Array.Empty<byte>()));
        EnvChange(w, 4, BVarChar(packetSize.ToString()), BVarChar("4096"));
        var ack = new MemoryStream();
        var a = new BinaryWriter(ack, Encoding.Unicode);
        a.Write((byte)1); a.Write(new byte[] { 0x74, 0x00, 0x00, 0x04 });
        a.Write(BVarChar("Microsoft SQL Server")); a.Write(new byte[] { 12, 0, 0x07, 0xD0 });
        w.Write((byte)0xAD); w.Write((ushort)ack.Length); w.Write(ack.ToArray());
        Done(w, 0xFD, 0, 0, 0);
    }

    static byte[] BVarChar(string s) { var b = Encoding.Unicode.GetBytes(s); return new[] { (byte)s.Length }.Concat(b).ToArray(); }
    static byte[] BVarByte(byte[] b) => new[] { (byte)b.Length }.Concat(b).ToArray();

    static void EnvChange(BinaryWriter w, byte type, byte[] newValue, byte[] oldValue)
    {
        w.Write((byte)0xE3); w.Write((ushort)(1 + newValue.Length + oldValue.Length));
        w.Write(type); w.Write(newValue); w.Write(oldValue);
    }

    static void Done(BinaryWriter w, byte token, ushort status, ushort curCmd, long count)
    {
        w.Write(token); w.Write(status); w.Write(curCmd); w.Write(count);
    }

    static void Error(BinaryWriter w, string msg, int number = 50000)
    {
        var body = new MemoryStream();
        var b = new BinaryWriter(body, Encoding.Unicode);
        b.Write(number); b.Write((byte)1); b.Write((byte)16);
        b.Write((ushort)msg.Length); b.Write(Encoding.Unicode.GetBytes(msg));
        b.Write(BVarChar("TdsServer")); b.Write((byte)0); b.Write(1);
        w.Write((byte)0xAA); w.Write((ushort)body.Length); w.Write(body.ToArray());
    }

    void Rpc(BinaryReader r, BinaryWriter w)
    {
        SkipHeaders(r);
        int nameLen = r.ReadUInt16();
        // Only procedure id 10 is recognised. Any other id, and any named procedure except
        // sp_executesql, gets error 2812, while SQL Server would run them.
        string proc = nameLen == 0xFFFF ? (r.ReadUInt16() == 10 ? "sp_executesql" : "?") : Encoding.Unicode.GetString(r.ReadBytes(nameLen * 2));
        r.ReadUInt16();
        var values = new List<(string, object)>();
        try
        {
            while (r.BaseStream.Position < r.BaseStream.Length)
            {
                int n = r.ReadByte();
                if (n is 0x80 or 0xFF && values.Count > 0) break;  // a second RPC of a batch: not sent by TelreRio
                string name = Encoding.Unicode.GetString(r.ReadBytes(n * 2));
                r.ReadByte();
                values.Add((name, Types.ReadParam(r)));
            }
        }
        catch (NotSupportedException e) { Error(w, e.Message); Done(w, 0xFE, 0x02, 0, 0); return; }
        if (!proc.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) || values.Count == 0)
        {
            Error(w, $"Could not find stored procedure '{proc}'.", 2812); Done(w, 0xFE, 0x02, 0, 0); return;
        }
        // The second value, the parameter declaration, is never read, so declared types and OUTPUT
        // parameters have no effect here, unlike SQL Server.
        var prms = values.Skip(2).ToDictionary(v => v.Item1.ToLowerInvariant(), v => v.Item2);
        Batch((string)values[0].Item2, prms, w, true);
    }

    void Transaction(BinaryReader r, BinaryWriter w)
    {
        SkipHeaders(r);
        ushort req = r.ReadUInt16();
        var desc = BitConverter.GetBytes(tranId);
        try
        {
            switch (req)
            {
                case 5: // TM_BEGIN_XACT
                    // The isolation level and transaction name in the request are not read, so
                    // every transaction takes SQLite's write lock at once, whatever level the
                    // client asked for.
                    Exec("BEGIN IMMEDIATE"); inTran = true; tranId = Interlocked.Increment(ref tranIds);
                    EnvChange(w, 8, BVarByte(BitConverter.GetBytes(tranId)), BVarByte(Array.Empty<byte>()));
                    break;
                case 7: // TM_COMMIT_XACT
                case 8: // TM_ROLLBACK_XACT
                    if (inTran) Exec(req == 7 ? "COMMIT" : "ROLLBACK");
                    inTran = false;
                    EnvChange(w, (byte)(req == 7 ? 9 : 10), BVarByte(Array.Empty<byte>()), BVarByte(desc));
                    break;
            }
            Done(w, 0xFD, 0, 0, 0);
        }
        catch (SqliteException e) { Error(w, e.Message); Done(w, 0xFD, 0x02, 0, 0); }
    }

    void Exec(string sql) { using var c = db.CreateCommand(); c.CommandText = sql; c.ExecuteNonQuery(); }

    // Runs a batch (SQLBatch or the statement of sp_executesql): one result set or row count per statement.
    void Batch(string sql, Dictionary<string, object> prms, BinaryWriter w, bool rpc)
    {
        byte done = rpc ? (byte)0xFF : (byte)0xFD;
        string current = null;
        try
        {
            var stmts = TSql.Translate(sql);
            for (int i = 0; i < stmts.Count; i++)
            {
                var s = stmts[i];
                current = s.Sql;
                ushort more = (ushort)(rpc || i < stmts.Count - 1 ? 0x01 : 0);
                if (s.NoOp) { Done(w, done, more, s.CurCmd, 0); continue; }
                using var cmd = db.CreateCommand();
                cmd.CommandText = s.Sql;
                foreach (Match m in Regex.Matches(s.Sql, @"@[\w#$]+"))
                    if (!cmd.Parameters.Contains(m.Value) && prms != null && prms.TryGetValue(m.Value, out var v))
                        cmd.Parameters.AddWithValue(m.Value, v);
                using var rd = cmd.ExecuteReader();
                if (rd.FieldCount == 0)
                {
                    int n = rd.RecordsAffected;
                    rd.Close();
                    if (s.CurCmd == 0 && Regex.IsMatch(s.Sql, @"^\s*(ALTER|CREATE|DROP)\b", RegexOptions.IgnoreCase)) Program.LoadColumns(db);
                    Done(w, done, (ushort)(more | (s.CurCmd != 0 ? 0x10 : 0)), s.CurCmd, Math.Max(n, 0));
                    continue;
                }
                var rows = new List<object[]>();
                while (rd.Read()) { var row = new object[rd.FieldCount]; rd.GetValues(row); rows.Add(row); }
                var types = new ColType[rd.FieldCount];
                var t = new BinaryWriter(new MemoryStream(), Encoding.Unicode);   // whole result first: an error leaves no half result
                t.Write((byte)0x81); t.Write((ushort)rd.FieldCount);
                for (int c = 0; c < rd.FieldCount; c++)
                {
                    string name = rd.GetName(c);
                    types[c] = Program.Columns.TryGetValue(name, out var decl) ? decl : ColType.Infer(rows.Select(x => x[c]));
                    // Every column is reported as nullable and updateable whatever the schema
                    // declares, while SQL Server reports each column's real nullability.
                    t.Write(0u); t.Write((ushort)0x0009);     // user type; flags: nullable, updateable
                    Types.WriteTypeInfo(t, types[c]);
                    t.Write((byte)name.Length); t.Write(Encoding.Unicode.GetBytes(name));
                }
                foreach (var row in rows)
                {
                    t.Write((byte)0xD1);
                    for (int c = 0; c < row.Length; c++) Types.WriteValue(t, types[c], row[c]);
                }
                w.Write(((MemoryStream)t.BaseStream).ToArray());
                Done(w, done, (ushort)(more | 0x10), 0xC1, rows.Count);
            }
            if (stmts.Count == 0 && !rpc) Done(w, 0xFD, 0, 0, 0);
        }
        catch (Exception e)
        {
            Console.Error.WriteLine($"error: {e.Message}\n  sent: {sql}\n  ran: {current}");
            Error(w, e.Message);
            if (!rpc) { Done(w, 0xFD, 0x02, 0, 0); return; }
            Done(w, 0xFF, 0x03, 0, 0);
        }
        if (rpc)
        {
            // The return status is always 0, with no OUTPUT values before it.
            w.Write((byte)0x79); w.Write(0);               // RETURNSTATUS
            Done(w, 0xFE, 0, 0, 0);                         // DONEPROC
        }
    }
}
