// Stand-in for Microsoft SQL Server, which can't run on this machine. It speaks SQL Server's wire
// protocol (TDS 7.4, written from the public MS-TDS specification) on 127.0.0.1 ports 1433 and 3315,
// and runs what System.Data.SqlClient sends on a local MariaDB, translating the T-SQL the program uses
// (Translator.cs). Every answer comes from MariaDB. Started by stubs/start (stubs/SqlServer/start).
//
// - Login: any user and password; the database comes from the connection string (Initial Catalog).
//   Every login to the licence database VELLETECLicencia is refused, always.
// - SQL batches, RPC calls by procedure name (input and output parameters) and sp_executesql.
// - Procedures: the client's named arguments go to the MariaDB procedure's parameters p_<Name> in the
//   order information_schema declares them, NULL for those left out, values converted to
//   the declared type (Translator.Convert); OUT/INOUT parameters come back as output parameters.
//
// Where MariaDB behaves differently from SQL Server, the stand-in adapts:
// - MariaDB reads only the date of 'yyyyMMdd H:m:s' and 'yyyyMMdd HH:mm:ss.fff': such string literals
//   are rewritten to 'yyyy-MM-dd HH:mm:ss.fff' in all SQL, and converted for date parameters.
// - IFNULL(bit, 1) is a DECIMAL in MariaDB and IFNULL(int, '1') a string, while SQL Server's IsNull keeps
//   the first argument's type: a 'True' / 'False' given to IsNull becomes FBit(1) / FBit(0), a quoted
//   number a number; elsewhere 'True' / 'False' become 1 / 0.
// - A procedure call's row count is the one MariaDB reports for the CALL: not that of its last statement
//   but the sum over its statements, SELECT ... INTO included (an UPDATE
//   counts the rows it matched, as in SQL Server). The database files' conventions follow this.
// - MariaDB takes only variables for OUT/INOUT arguments: Exec passes such arguments through session
//   variables (@_p_Name) set just before the CALL.
// - TINYINT(1) (BOOLEAN) columns are sent as bit, like BIT(1).
using System.Net;
using System.Net.Sockets;
using System.Text;
using MySqlConnector;

namespace SqlServerStandIn;

static class Program
{
    public static string Socket = "/tmp/velletec-mariadb.sock";

    static void Main(string[] args)
    {
        if (args.Length > 0) Socket = args[0];
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance);
        var threads = new List<Thread>();
        foreach (int port in new[] { 1433, 3315 })
        {
            var listener = new TcpListener(IPAddress.Loopback, port);
            listener.Server.SetSocketOption(SocketOptionLevel.Socket, SocketOptionName.ReuseAddress, true);
            listener.Start();
            var t = new Thread(() =>
            {
                while (true)
                {
                    var client = listener.AcceptTcpClient();
                    new Thread(() => new Session(client).Run()) { IsBackground = true }.Start();
                }
            });
            t.Start();
            threads.Add(t);
        }
        Console.WriteLine($"SQL Server stand-in listening on 127.0.0.1:1433 and :3315, MariaDB at {Socket}");
        threads.ForEach(t => t.Join());
    }
}

/// <summary>One client connection: its messages in, tokens out, one MariaDB connection behind it.</summary>
class Session
{
    readonly TcpClient client;
    readonly NetworkStream net;
    MySqlConnection db;
    int packetSize = 4096;
    readonly Translator translator;
    string request, running;  // for the log when a request fails

    public Session(TcpClient client)
    {
        this.client = client;
        client.NoDelay = true;
        net = client.GetStream();
        translator = new Translator(ProcParams);
    }

    public void Run()
    {
        try
        {
            while (true)
            {
                var (type, data) = Read();
                if (data == null) break;
                switch (type)
                {
                    case 0x12: PreLogin(); break;
                    case 0x10: if (!Login(data)) return; break;
                    case 0x01: Batch(data); break;
                    case 0x03: Rpc(data); break;
                    case 0x06: { var w = new TdsWriter(); w.DoneToken(TdsWriter.Done, TdsWriter.Attn, 0, 0); Send(w); break; }
                    default: { var w = new TdsWriter(); w.DoneToken(TdsWriter.Done, 0, 0, 0); Send(w); break; }
                }
            }
        }
        catch (IOException) { }
        catch (Exception e) { Console.Error.WriteLine(e); }
        finally { db?.Dispose(); client.Dispose(); }
    }

    (int, byte[]) Read()
    {
        var all = new MemoryStream();
        int type = 0;
        var head = new byte[8];
        while (true)
        {
            if (!Fill(head)) return (0, null);
            type = head[0];
            var body = new byte[(head[2] << 8 | head[3]) - 8];
            if (!Fill(body)) return (0, null);
            all.Write(body);
            if ((head[1] & 1) != 0) return (type, all.ToArray());
        }
    }

    bool Fill(byte[] b)
    {
        for (int n = 0; n < b.Length;)
        {
            int r = net.Read(b, n, b.Length - n);
            if (r <= 0) return false;
            n += r;
        }
        return true;
    }

    void Send(TdsWriter w, int type = 0x04)
    {
        var data = w.ToArray();
        int chunk = packetSize - 8, id = 1;
        for (int off = 0; off < data.Length || off == 0; off += chunk)
        {
            int n = Math.Min(chunk, data.Length - off);
            var packet = new byte[n + 8];
            packet[0] = (byte)type;
            packet[1] = (byte)(off + n >= data.Length ? 1 : 0);  // end of message
            packet[2] = (byte)((n + 8) >> 8); packet[3] = (byte)(n + 8);
            packet[6] = (byte)id++;
            Array.Copy(data, off, packet, 8, n);
            net.Write(packet);
            if (data.Length == 0) break;
        }
    }

    void PreLogin()
    {
        // VERSION, ENCRYPTION = ENCRYPT_NOT_SUP, INSTOPT, MARS off.
        var w = new TdsWriter();
        int[] opt = { 0, 1, 2, 4 }, len = { 6, 1, 1, 1 };
        int off = opt.Length * 5 + 1;
        for (int i = 0; i < opt.Length; i++) { w.Byte(opt[i]); w.Byte(off >> 8); w.Byte(off); w.Byte(0); w.Byte(len[i]); off += len[i]; }
        w.Byte(0xFF);
        w.Bytes(new byte[] { 16, 0, 0x03, 0xE8, 0, 0 });
        w.Byte(2); w.Byte(0); w.Byte(0);
        Send(w);
    }

    bool Login(byte[] d)
    {
        var r = new TdsReader(d);
        string Str(int at) { r.Pos = at; int ib = r.U16(), cch = r.U16(); r.Pos = ib; return r.Unicode(cch); }
        r.Pos = 8;
        packetSize = Math.Clamp((int)r.U32(), 512, 32767);
        string user = Str(40), database = Str(68);
        var w = new TdsWriter();
        if (database.Equals("VELLETECLicencia", StringComparison.OrdinalIgnoreCase))
            return LoginFailed(w, user, null);
        try
        {
            db = new MySqlConnection(new MySqlConnectionStringBuilder
            {
                Server = Program.Socket, ConnectionProtocol = MySqlConnectionProtocol.Unix,
                UserID = "velletec", Password = "velletec", Database = database,
                AllowUserVariables = true, NoBackslashEscapes = true, TreatTinyAsBoolean = true, GuidFormat = MySqlGuidFormat.None,
                ConvertZeroDateTime = true, Pooling = false, CharacterSet = "utf8mb4", DefaultCommandTimeout = 0,
            }.ConnectionString);
            db.Open();
        }
        catch (MySqlException e)
        {
            return LoginFailed(w, user, $"Cannot open database \"{database}\" requested by the login. The login failed. ({e.Message})");
        }
        w.EnvChange(1, database, "master");
        w.EnvCollation();
        w.EnvChange(2, "us_english", "");
        w.LoginAck();
        w.EnvChange(4, packetSize.ToString(), "4096");
        w.DoneToken(TdsWriter.Done, 0, 0, 0);
        Send(w);
        return true;
    }

    bool LoginFailed(TdsWriter w, string user, string first)
    {
        if (first != null) w.Err(4060, first, 11);
        w.Err(18456, $"Login failed for user '{user}'.", 14);
        w.DoneToken(TdsWriter.Done, TdsWriter.Error, 0, 0);
        Send(w);
        return false;
    }

    void Batch(byte[] d)
    {
        var r = new TdsReader(d);
        r.SkipAllHeaders();
        string sql = request = r.Unicode((d.Length - r.Pos) / 2);
        running = null;
        var w = new TdsWriter();
        Guard(w, TdsWriter.Done, () =>
        {
            foreach (var st in translator.Translate(sql)) Execute(w, st, null, false);
            w.DoneToken(TdsWriter.Done, 0, 0, 0);
        });
        Send(w);
    }

    /// <summary>Runs the work; an error goes to the client as an ERROR token and ends the request.</summary>
    void Guard(TdsWriter w, int doneToken, Action work)
    {
        try { work(); }
        catch (Exception e) when (e is not IOException)
        {
            Console.Error.WriteLine($"{e.Message}\n    T-SQL: {request}\n    MariaDB: {running}");
            w.Err(e is SqlError s ? s.Number : e is MySqlException m ? 50000 + m.Number : 50000, e.Message);
            w.DoneToken(doneToken, TdsWriter.Error, 0, 0);
        }
    }

    void Rpc(byte[] d)
    {
        var r = new TdsReader(d);
        r.SkipAllHeaders();
        int nameLen = r.U16();
        string name = nameLen == 0xFFFF ? (r.U16() == 10 ? "sp_executesql" : "?") : r.Unicode(nameLen);
        r.U16();  // option flags
        request = "RPC " + name;
        running = null;
        var ps = new List<(string Name, bool Output, object Value)>();
        var w = new TdsWriter();
        Guard(w, TdsWriter.DoneProc, () =>
        {
            while (!r.AtEnd && d[r.Pos] is not (0x80 or 0xFF)) ps.Add(r.Param());
            name = name.Split('.')[^1].Trim('[', ']');
            if (name.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase))
            {
                var values = ps.Skip(2).ToList();
                foreach (var st in translator.Translate(ps[0].Value.ToString())) Execute(w, st, values, true);
                w.ReturnStatus(0);
            }
            else
                CallProc(w, name, ps);
            w.DoneToken(TdsWriter.DoneProc, 0, 0, 0);
        });
        Send(w);
    }

    /// <summary>An RPC call of a procedure: arguments by name, OUT/INOUT through session variables.</summary>
    void CallProc(TdsWriter w, string name, List<(string Name, bool Output, object Value)> ps)
    {
        var decl = ProcParams(name) ?? throw new SqlError(2812, $"Could not find stored procedure '{name}'.");
        foreach (var p in ps)
            if (!decl.Any(x => Translator.Matches(x.Name, p.Name)))
                throw new SqlError(8145, $"{p.Name} is not a parameter for procedure {name}.");
        var args = new List<string>();
        var values = new List<(string, bool, object)>();
        var outs = new List<(int Ordinal, string Name, string Var)>();
        var set = new List<string>();
        for (int k = 0; k < decl.Count; k++)
        {
            int at = ps.FindIndex(p => Translator.Matches(decl[k].Name, p.Name));
            object v = at < 0 ? DBNull.Value : ps[at].Value is string s ? Translator.Convert(s, decl[k].DataType) ?? DBNull.Value : ps[at].Value;
            values.Add(("@v" + k, false, v));
            if (decl[k].Mode == "IN") { args.Add("@v" + k); continue; }
            set.Add($"@_o{k} = @v{k}");
            args.Add("@_o" + k);
            if (at >= 0 && ps[at].Output) outs.Add((at, ps[at].Name, "@_o" + k));
        }
        for (int at = 0; at < ps.Count; at++)   // output by the client, IN in MariaDB: the value sent comes back
            if (ps[at].Output && !outs.Any(o => o.Ordinal == at)) outs.Add((at, ps[at].Name, null));
        var st = new Stmt { Kind = "call", Sql = $"CALL `{name}`({string.Join(", ", args)})" };
        if (set.Count > 0) st.Pre.Add("SET " + string.Join(", ", set));
        Execute(w, st, values, true);
        w.ReturnStatus(0);
        if (outs.Count == 0) return;
        var read = new List<object>();
        var vars = outs.Where(o => o.Var != null).Select(o => o.Var).ToList();
        if (vars.Count > 0)
            using (var cmd = new MySqlCommand("SELECT " + string.Join(", ", vars), db))
            using (var rd = cmd.ExecuteReader())
            {
                rd.Read();
                for (int i = 0; i < vars.Count; i++) read.Add(rd.GetValue(i));
            }
        int next = 0;
        foreach (var o in outs.OrderBy(o => o.Ordinal))
        {
            object v = o.Var != null ? read[next++] : ps[o.Ordinal].Value;
            w.ReturnValue(o.Ordinal, o.Name, TdsWriter.ColFor(v), v);
        }
    }

    /// <summary>Runs one translated statement and writes its result sets and row count.</summary>
    void Execute(TdsWriter w, Stmt st, List<(string Name, bool Output, object Value)> values, bool inProc)
    {
        if (st.Kind == "none") { w.DoneToken(inProc ? TdsWriter.DoneInProc : TdsWriter.Done, TdsWriter.More, 0, 0); return; }
        if (db.State != System.Data.ConnectionState.Open) db.Open();
        running = st.Sql;
        foreach (var pre in st.Pre) Command(pre, values).ExecuteNonQuery();
        bool call = st.Kind == "call", anyResult = false;
        int done = inProc || call ? TdsWriter.DoneInProc : TdsWriter.Done;
        using var cmd = Command(st.Sql, values);
        using var rd = cmd.ExecuteReader();
        do
        {
            if (rd.FieldCount == 0) continue;
            anyResult = true;
            var cols = Columns(rd);
            w.ColMetadata(cols);
            long rows = 0;
            while (rd.Read()) { w.Row(cols, i => rd.GetValue(i)); rows++; }
            w.DoneToken(done, TdsWriter.More | TdsWriter.Count, 0xC1, rows);
        } while (rd.NextResult());
        rd.Close();
        long affected = rd.RecordsAffected;
        if (call)
        {
            w.DoneToken(TdsWriter.DoneInProc, TdsWriter.More | TdsWriter.Count, 0xE0, affected);
            if (!inProc) w.DoneToken(TdsWriter.DoneProc, TdsWriter.More, 0, 0);
        }
        else if (!anyResult)
        {
            int curCmd = st.Kind switch { "insert" => 0xC3, "delete" => 0xC4, "update" => 0xC5, _ => 0 };
            w.DoneToken(done, TdsWriter.More | (affected >= 0 ? TdsWriter.Count : 0), curCmd, affected);
        }
    }

    MySqlCommand Command(string sql, List<(string Name, bool Output, object Value)> values)
    {
        var cmd = new MySqlCommand(sql, db);
        if (values != null)
            foreach (var v in values) cmd.Parameters.AddWithValue(v.Name, v.Value ?? DBNull.Value);
        return cmd;
    }

    /// <summary>The TDS column types for a MariaDB result.</summary>
    static List<Col> Columns(MySqlDataReader rd)
    {
        var cols = new List<Col>();
        foreach (MySqlDbColumn c in rd.GetColumnSchema())
        {
            int size = c.ColumnSize ?? 0;
            var col = c.ProviderType switch
            {
                MySqlDbType.Bool => new Col { Ty = Ty.Bit },
                MySqlDbType.Bit => size == 1 ? new Col { Ty = Ty.Bit } : new Col { Ty = Ty.Int, Size = 8 },
                MySqlDbType.UByte => new Col { Ty = Ty.Int, Size = 1 },
                MySqlDbType.Byte or MySqlDbType.Int16 => new Col { Ty = Ty.Int, Size = 2 },
                MySqlDbType.UInt16 or MySqlDbType.Int24 or MySqlDbType.UInt24 or MySqlDbType.Int32 or MySqlDbType.Year or MySqlDbType.Null => new Col { Ty = Ty.Int, Size = 4 },
                MySqlDbType.UInt32 or MySqlDbType.Int64 or MySqlDbType.UInt64 => new Col { Ty = Ty.Int, Size = 8 },
                MySqlDbType.Decimal or MySqlDbType.NewDecimal => new Col
                {
                    Ty = Ty.Dec, Prec = (byte)Math.Clamp(c.NumericPrecision ?? 38, 1, 38),
                    Scale = (byte)Math.Clamp(c.NumericScale ?? 0, 0, Math.Clamp(c.NumericPrecision ?? 38, 1, 38))
                },
                MySqlDbType.Float => new Col { Ty = Ty.Flt, Size = 4 },
                MySqlDbType.Double => new Col { Ty = Ty.Flt, Size = 8 },
                MySqlDbType.DateTime or MySqlDbType.Timestamp or MySqlDbType.Date or MySqlDbType.Newdate => new Col { Ty = Ty.Date },
                MySqlDbType.Time => new Col { Ty = Ty.Time },
                MySqlDbType.Binary or MySqlDbType.VarBinary or MySqlDbType.TinyBlob or MySqlDbType.Blob or MySqlDbType.MediumBlob
                    or MySqlDbType.LongBlob or MySqlDbType.Geometry => new Col { Ty = Ty.Bin, Size = size is > 0 and <= 8000 ? size : -1 },
                _ => new Col { Ty = Ty.NStr, Size = size > 4000 ? -1 : Math.Max(size, 1) }
            };
            col.Name = c.ColumnName;
            cols.Add(col);
        }
        return cols;
    }

    /// <summary>A procedure's parameters in declared order, or null when there is no such procedure.</summary>
    List<ProcParam> ProcParams(string name)
    {
        using var cmd = new MySqlCommand(
            "SELECT p.PARAMETER_NAME, p.PARAMETER_MODE, p.DATA_TYPE FROM information_schema.ROUTINES r " +
            "LEFT JOIN information_schema.PARAMETERS p ON p.SPECIFIC_SCHEMA = r.ROUTINE_SCHEMA AND p.SPECIFIC_NAME = r.ROUTINE_NAME AND p.ORDINAL_POSITION > 0 " +
            "WHERE r.ROUTINE_SCHEMA = DATABASE() AND r.ROUTINE_NAME = @n AND r.ROUTINE_TYPE = 'PROCEDURE' ORDER BY p.ORDINAL_POSITION", db);
        cmd.Parameters.AddWithValue("@n", name);
        using var rd = cmd.ExecuteReader();
        List<ProcParam> list = null;
        while (rd.Read())
        {
            list ??= new List<ProcParam>();
            if (!rd.IsDBNull(0)) list.Add(new ProcParam(rd.GetString(0), rd.GetString(1), rd.GetString(2)));
        }
        return list;
    }
}
