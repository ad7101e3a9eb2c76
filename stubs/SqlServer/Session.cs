// Stand-in for Microsoft SQL Server: one client connection. PRELOGIN, LOGIN7, SQL batches, RPC
// (sp_executesql and procedures by name, which are PostgreSQL functions), transaction requests;
// every statement runs on PostgreSQL and its rows go back as typed TDS result sets.
using System.Data.SqlTypes;
using System.Globalization;
using System.Net.Sockets;
using System.Text;
using Npgsql;
using NpgsqlTypes;

namespace SqlServerStandIn;

sealed class SqlError : Exception
{
    public int Number;
    public SqlError(int number, string message) : base(message) { Number = number; }
}

sealed class Session
{
    readonly TcpClient client;
    readonly TdsStream tds;
    readonly NpgsqlDataSource source;
    NpgsqlConnection pg;
    NpgsqlTransaction tx;
    long txId;
    string catalog, loginCatalog;
    bool nocount;
    Dictionary<string, object> vars = new();
    static readonly System.Collections.Concurrent.ConcurrentDictionary<(string, string), uint> procRelations = new();

    public Session(TcpClient client, NpgsqlDataSource source)
    {
        this.client = client; this.source = source;
        tds = new TdsStream(client.GetStream());
    }

    public void Run()
    {
        try
        {
            while (tds.ReadMessage() is { } msg)
            {
                if (msg.Reset) ResetConnection();
                switch (msg.Type)
                {
                    case 18: tds.WriteMessage(4, PreLogin()); break;
                    case 16: tds.WriteMessage(4, Login(msg.Data)); break;
                    case 1: tds.WriteMessage(4, Batch(msg.Data)); break;
                    case 3: tds.WriteMessage(4, Rpc(msg.Data)); break;
                    case 14: tds.WriteMessage(4, TransactionRequest(msg.Data)); break;
                    case 6: { var w = new TdsWriter(); w.Done(0xFD, 0x20, 0, 0); tds.WriteMessage(4, w.ToArray()); break; }
                    default: return;
                }
            }
        }
        catch (Exception e) when (e is IOException or SocketException or ObjectDisposedException) { }
        catch (Exception e) { Console.Error.WriteLine("session ended: " + e); }
        finally
        {
            try { tx?.Rollback(); } catch { }
            pg?.Dispose();
            client.Dispose();
        }
    }

    // ------------------------------------------------------------------ login

    static byte[] PreLogin()
    {
        // VERSION, ENCRYPTION (2 = not supported), INSTOPT, THREADID, MARS, terminator.
        var options = new (byte Token, byte[] Data)[]
        {
            (0, new byte[] { 15, 0, 0x07, 0xD0, 0, 0 }), (1, new byte[] { 2 }), (2, new byte[] { 0 }),
            (3, new byte[] { 0, 0, 0, 0 }), (4, new byte[] { 0 }),
        };
        var w = new TdsWriter();
        int offset = options.Length * 5 + 1;
        foreach (var (token, data) in options)
        {
            w.Byte(token); w.Byte((byte)(offset >> 8)); w.Byte((byte)offset); w.Byte(0); w.Byte((byte)data.Length);
            offset += data.Length;
        }
        w.Byte(0xFF);
        foreach (var (_, data) in options) w.Bytes(data);
        return w.ToArray();
    }

    byte[] Login(byte[] data)
    {
        var r = new TdsReader(data);
        string Field(int at) { r.Pos = at; int off = r.UShort(), len = r.UShort(); r.Pos = off; return r.Unicode(len); }
        r.Pos = 8; int packetSize = (int)r.UInt();
        // Only the packet size and the database are read from LOGIN7. The user name and password
        // are never checked, so every login succeeds, unlike SQL Server, which rejects bad
        // credentials with error 18456.
        string database = Field(68);
        var w = new TdsWriter();
        try
        {
            // An empty database falls back to a fixed catalog, where SQL Server uses the login's
            // default database.
            loginCatalog = string.IsNullOrEmpty(database) ? "mb_demo" : database;
            CaseMap.Refresh();
            pg = source.OpenConnection();
            UseCatalog(loginCatalog);
        }
        catch (Exception e)
        {
            w.Message(true, 4060, 1, 11, "Cannot open database \"" + database + "\" requested by the login. " + e.Message);
            w.Done(0xFD, 0x02, 0, 0);
            return w.ToArray();
        }
        if (packetSize >= 512 && packetSize <= 32767) tds.PacketSize = packetSize;
        w.EnvChange(1, catalog, "master");
        w.Token(0xE3, x => { x.Byte(7); x.Byte(5); x.Bytes(TdsWriter.Collation); x.Byte(0); });
        w.EnvChange(2, "us_english", "");
        w.Token(0xAD, x =>
        {
            x.Byte(1); x.Bytes(new byte[] { 0x74, 0x00, 0x00, 0x04 });
            x.BVarChar("Microsoft SQL Server"); x.Bytes(new byte[] { 15, 0, 0x07, 0xD0 });
        });
        w.EnvChange(4, tds.PacketSize.ToString(), "4096");
        w.Done(0xFD, 0, 0, 0);
        return w.ToArray();
    }

    void UseCatalog(string name)
    {
        string schema = name.Trim('[', ']').ToLowerInvariant();
        // A missing catalog is created as a PostgreSQL schema, so a USE or a login naming any
        // database succeeds, where SQL Server fails for a database that does not exist.
        using (var cmd = new NpgsqlCommand($"CREATE SCHEMA IF NOT EXISTS \"{schema}\"; SET search_path TO \"{schema}\", public", pg))
            cmd.ExecuteNonQuery();
        catalog = name.Trim('[', ']');
    }

    void ResetConnection()
    {
        try { tx?.Rollback(); } catch { }
        tx = null; nocount = false;
        if (pg != null && catalog != loginCatalog) UseCatalog(loginCatalog);
        if (pg != null) Run("DISCARD TEMP"); // #temp tables end with the connection
    }

    // ------------------------------------------------------------------ transactions

    byte[] TransactionRequest(byte[] data)
    {
        var r = new TdsReader(data); r.SkipAllHeaders();
        int type = r.UShort();
        var w = new TdsWriter();
        string name = "";
        try
        {
            switch (type)
            {
                case 5: r.Byte(); if (!r.AtEnd) name = r.BVarChar(); Begin(w); break;
                case 7: Commit(w); break;
                case 8:
                    if (!r.AtEnd) name = r.BVarChar();
                    if (name != "" && tx != null) Run($"ROLLBACK TO SAVEPOINT \"{name}\"");
                    else Rollback(w);
                    break;
                // SAVE TRANSACTION outside a transaction is ignored, where SQL Server raises an
                // error.
                case 9: name = r.BVarChar(); if (tx != null) Run($"SAVEPOINT \"{name}\""); break;
                default: throw new SqlError(50000, "Transaction request " + type + " is not supported.");
            }
            w.Done(0xFD, 0, 0, 0);
        }
        catch (Exception e) { Error(w, e); w.Done(0xFD, 0x02, 0, 0); }
        return w.ToArray();
    }

    void Run(string sql)
    {
        using var cmd = new NpgsqlCommand(sql, pg, tx);
        cmd.ExecuteNonQuery();
    }

    void Begin(TdsWriter w)
    {
        if (tx != null) return; // nested BEGIN TRAN: one PostgreSQL transaction
        tx = pg.BeginTransaction();
        txId++;
        w.EnvChangeBytes(8, BitConverter.GetBytes(txId), Array.Empty<byte>());
    }

    void Commit(TdsWriter w)
    {
        // A COMMIT with no open transaction is ignored, where SQL Server raises an error. Inside
        // nested BEGINs, the first COMMIT commits everything, where SQL Server only lowers
        // @@TRANCOUNT until the outermost one.
        if (tx == null) return;
        tx.Commit(); tx = null;
        w.EnvChangeBytes(9, Array.Empty<byte>(), BitConverter.GetBytes(txId));
    }

    void Rollback(TdsWriter w)
    {
        // A ROLLBACK with no open transaction is likewise ignored instead of raising an error.
        if (tx == null) return;
        tx.Rollback(); tx = null;
        w.EnvChangeBytes(10, Array.Empty<byte>(), BitConverter.GetBytes(txId));
    }

    // ------------------------------------------------------------------ batches and RPC

    byte[] Batch(byte[] data)
    {
        var r = new TdsReader(data); r.SkipAllHeaders();
        string sql = r.Unicode((data.Length - r.Pos) / 2);
        var w = new TdsWriter();
        bool ok = Execute(w, false, () => RunStatements(Translator.Parse(sql), new(), w, false));
        w.Done(0xFD, ok ? 0 : 0x02, 0, 0);
        return w.ToArray();
    }

    byte[] Rpc(byte[] data)
    {
        var r = new TdsReader(data); r.SkipAllHeaders();
        var w = new TdsWriter();
        while (!r.AtEnd)
        {
            string proc;
            var pars = new List<(string Name, object Value)>();
            try
            {
                int nameLen = r.UShort();
                proc = nameLen == 0xFFFF ? ProcName(r.UShort()) : r.Unicode(nameLen);
                r.UShort();
                while (!r.AtEnd && r.Peek() is not (0x80 or 0xFF or 0xFE))
                {
                    string name = r.BVarChar(); r.Byte();
                    pars.Add((name, r.TypedValue()));
                }
                if (!r.AtEnd) r.Byte();
            }
            catch (Exception e)
            {
                Error(w, e); w.Done(0xFE, 0x02, 0xE0, 0);
                break;
            }
            bool ok = Execute(w, true, () =>
            {
                if (proc.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase))
                {
                    var args = new Dictionary<string, object>();
                    foreach (var p in pars.Skip(2)) args[p.Name.ToLowerInvariant()] = p.Value;
                    RunStatements(Translator.Parse(pars[0].Value as string ?? ""), args, w, true);
                }
                else CallProcedure(proc, pars.Select(p => (p.Name, (object)p.Value, (List<Tok>)null)).ToList(), w, true);
            });
            // The return status is always 0 and no output parameter values are sent, where SQL
            // Server returns the procedure's RETURN value and its OUTPUT parameters.
            w.Byte(0x79); w.Int(0); // RETURNSTATUS
            w.Done(0xFE, ok ? 0 : 0x02, 0xE0, 0);
        }
        return w.ToArray();
    }

    /// <summary>
    /// Only procedure id 10 is known. Other well-known ids, such as those for prepared statements
    /// and cursors, give error 2812 here, where SQL Server runs them.
    /// </summary>
    static string ProcName(int id) => id switch
    {
        10 => "sp_executesql",
        _ => throw new SqlError(2812, "Could not find stored procedure id " + id + ".")
    };

    /// <summary>Runs the body; a failure becomes an error token (the transaction stays usable).</summary>
    bool Execute(TdsWriter w, bool rpc, Action body)
    {
        vars = new();
        int written = w.Length;
        bool savepoint = tx != null;
        try
        {
            if (savepoint) Run("SAVEPOINT standin_batch");
            // Any error ends the rest of the batch. By default SQL Server goes on with the next
            // statement after an error that ends only the statement, such as a constraint
            // violation.
            body();
            if (savepoint && tx != null) Run("RELEASE SAVEPOINT standin_batch");
            return true;
        }
        catch (ReturnSignal) { return true; }
        catch (Exception) when (!savepoint && w.Length == written && pg.FullState.HasFlag(System.Data.ConnectionState.Broken))
        {
            // PostgreSQL was restarted under this connection: carry on with a new one.
            pg.Dispose(); tx = null;
            pg = source.OpenConnection();
            UseCatalog(catalog);
            return Execute(w, rpc, body);
        }
        catch (Exception e)
        {
            // The failed work is undone only back to the batch savepoint and the transaction stays
            // open, even for a deadlock (reported as 1205). SQL Server rolls back the whole
            // transaction of a deadlock victim.
            if (savepoint && tx != null) { try { Run("ROLLBACK TO SAVEPOINT standin_batch"); } catch { } }
            Error(w, e);
            return false;
        }
    }

    sealed class ReturnSignal : Exception { }

    string lastSql; // the statement that failed, for the log
    static readonly bool Trace = Environment.GetEnvironmentVariable("STANDIN_TRACE") == "1"; // log every statement

    void Error(TdsWriter w, Exception e)
    {
        int number = 50000; string text = e.Message;
        if (e is PostgresException pe)
        {
            text = pe.MessageText + (pe.Detail != null ? " (" + pe.Detail + ")" : "");
            number = pe.SqlState switch
            {
                "23505" => 2627, "23503" => 547, "23502" => 515, "42P01" => 208, "42703" => 207, "42883" => 4121,
                "22P02" => 245, "22001" => 8152, "40P01" => 1205, "42601" => 102, "22012" => 8134, _ => 50000
            };
            Console.Error.WriteLine($"[{DateTime.Now:HH:mm:ss}] {pe.SqlState} {pe.MessageText}{(pe.Where != null ? " (" + pe.Where + ")" : "")}\n  in: {lastSql}");
        }
        else if (e is SqlError se) number = se.Number;
        else Console.Error.WriteLine($"[{DateTime.Now:HH:mm:ss}] {e}\n  in: {lastSql}");
        // Every error goes with state 1 and severity 16, where SQL Server sends the severity and
        // state of the actual error.
        w.Message(true, number, 1, 16, text);
    }

    void RunStatements(List<Stmt> stmts, Dictionary<string, object> args, TdsWriter w, bool rpc)
    {
        foreach (var s in stmts)
        {
            switch (s.Kind)
            {
                case "SQL": RunSql(s, args, w, rpc); break;
                case "BLOCK": RunStatements(s.Then, args, w, rpc); break;
                case "IF":
                    {
                        var cond = new List<Tok>(); cond.AddRange(Translator.Tokenize("SELECT CASE WHEN ("));
                        cond.AddRange(s.Tokens); cond.AddRange(Translator.Tokenize(") THEN 1 ELSE 0 END"));
                        bool yes = Convert.ToInt32(Scalar(cond, args)) == 1;
                        var branch = yes ? s.Then : s.Else;
                        if (branch != null) RunStatements(branch, args, w, rpc);
                        break;
                    }
                case "BEGINTRAN": Begin(w); break;
                case "COMMIT": Commit(w); break;
                case "ROLLBACK": Rollback(w); break;
                case "USE":
                    {
                        string old = catalog; UseCatalog(s.Name);
                        w.EnvChange(1, catalog, old);
                        break;
                    }
                case "NOCOUNT": nocount = s.Name == "ON"; break;
                case "DECLARE":
                    foreach (var a in s.Args) vars[a.Name.ToLowerInvariant()] = DBNull.Value;
                    if (s.Tokens.Count > 0) vars[s.Name.ToLowerInvariant()] = ScalarExpr(s.Tokens, args);
                    break;
                case "SETVAR": vars[s.Name.ToLowerInvariant()] = ScalarExpr(s.Tokens, args); break;
                case "EXEC":
                    CallProcedure(s.Name, s.Args.Select(a => (a.Name, (object)null, a.Value)).ToList(), w, rpc, args);
                    break;
                case "RETURN": throw new ReturnSignal();
            }
        }
    }

    object ScalarExpr(List<Tok> expr, Dictionary<string, object> args)
    {
        var q = Translator.Tokenize("SELECT "); q.AddRange(expr);
        return Scalar(q, args);
    }

    object Scalar(List<Tok> tokens, Dictionary<string, object> args)
    {
        using var cmd = Command(tokens, args);
        object result = null;
        Retrying(cmd, () => result = cmd.ExecuteScalar());
        return result ?? DBNull.Value;
    }

    NpgsqlCommand Command(List<Tok> tokens, Dictionary<string, object> args)
    {
        var names = new List<string>();
        string text = Translator.ToPostgres(tokens, names);
        return Command(text, names, args);
    }

    NpgsqlCommand Command(string text, List<string> names, Dictionary<string, object> args, bool typed = true)
    {
        var cmd = new NpgsqlCommand(text, pg, tx) { CommandTimeout = 0 };
        var shown = new StringBuilder(text);
        foreach (var n in names)
        {
            if (!vars.TryGetValue(n, out var v) && !args.TryGetValue(n, out v))
                throw new SqlError(137, $"Must declare the scalar variable \"{n}\".");
            cmd.Parameters.Add(Parameter(v, typed));
            shown.Append($"\n    ${cmd.Parameters.Count} {n} = {(v is byte[] b ? b.Length + " bytes" : v is DBNull ? "NULL" : v)}");
        }
        lastSql = shown.ToString();
        if (Trace) Console.Error.WriteLine($"[{DateTime.Now:HH:mm:ss}] {catalog}: {lastSql}");
        return cmd;
    }

    /// <summary>Numbers and dates go typed; text, bit and NULL go untyped, so that PostgreSQL takes
    /// the type of the column they meet, as SQL Server converts implicitly (procedure arguments go
    /// untyped too, so that the function is found by name); binary values go as bytea.</summary>
    static NpgsqlParameter Parameter(object v, bool typed)
    {
        var p = new NpgsqlParameter();
        switch (v)
        {
            case null or DBNull: p.NpgsqlDbType = NpgsqlDbType.Unknown; p.Value = DBNull.Value; break;
            case byte[] b: p.NpgsqlDbType = NpgsqlDbType.Bytea; p.Value = b; break;
            case int or short or long or decimal or double or float or DateTime or Guid when typed: p.Value = v; break;
            case bool b: p.NpgsqlDbType = NpgsqlDbType.Unknown; p.Value = b ? "1" : "0"; break;
            case DateTime d: p.NpgsqlDbType = NpgsqlDbType.Unknown; p.Value = d.ToString("yyyy-MM-dd HH:mm:ss.FFFFFFF", CultureInfo.InvariantCulture); break;
            case IFormattable f: p.NpgsqlDbType = NpgsqlDbType.Unknown; p.Value = f.ToString(null, CultureInfo.InvariantCulture); break;
            case "" when typed: p.NpgsqlDbType = NpgsqlDbType.Text; p.Value = ""; break; // (@x = '' OR col = @x): text, '' is 0 as a number
            default: p.NpgsqlDbType = NpgsqlDbType.Unknown; p.Value = v.ToString(); break;
        }
        return p;
    }

    void RunSql(Stmt s, Dictionary<string, object> args, TdsWriter w, bool rpc)
    {
        using var cmd = Command(s.Tokens, args);
        var caseMap = new CaseMap(s.Tokens);
        string first = s.Tokens.FirstOrDefault(t => t.Kind == K.Word)?.Upper;
        int curCmd = first switch { "INSERT" => 0xC3, "DELETE" => 0xC4, "UPDATE" => 0xC5, "SELECT" or "WITH" => 0xC1, _ => 0xC6 };
        Retrying(cmd, () => ReadResults(cmd, caseMap, w, rpc, curCmd));
    }

    /// <summary>Runs a statement, and runs it again (inside a savepoint when a transaction is open)
    /// when PostgreSQL cannot settle the type of an untyped parameter (42P08/42P18: it gets one, a
    /// whole number as int, else text), or rejects a date as 'dd/mm/yyyy' (22008/22007: read day
    /// first then, as under SQL Server's Spanish language).</summary>
    void Retrying(NpgsqlCommand cmd, Action run)
    {
        bool guard = tx != null, dmy = false;
        try
        {
            for (int attempt = 0; ; attempt++)
            {
                try
                {
                    if (guard) Run("SAVEPOINT standin_stmt");
                    run();
                    if (guard) Run("RELEASE SAVEPOINT standin_stmt");
                    return;
                }
                catch (PostgresException e) when (e.SqlState is "42P08" or "42P18" && attempt < cmd.Parameters.Count
                    && System.Text.RegularExpressions.Regex.Match(e.MessageText, @"\$(\d+)") is { Success: true } m
                    && int.Parse(m.Groups[1].Value) - 1 is int k && k < cmd.Parameters.Count && cmd.Parameters[k].NpgsqlDbType == NpgsqlDbType.Unknown)
                {
                    if (guard) Run("ROLLBACK TO SAVEPOINT standin_stmt");
                    var p = cmd.Parameters[k];
                    if (p.Value is string text && int.TryParse(text, out int n) && n.ToString() == text) { p.NpgsqlDbType = NpgsqlDbType.Integer; p.Value = n; }
                    else p.NpgsqlDbType = NpgsqlDbType.Text;
                }
                catch (PostgresException e) when (e.SqlState is "22008" or "22007" && !dmy)
                {
                    if (guard) Run("ROLLBACK TO SAVEPOINT standin_stmt");
                    Run("SET DateStyle = 'ISO, DMY'");
                    dmy = true;
                }
            }
        }
        finally
        {
            if (dmy) try { Run("SET DateStyle = 'ISO, MDY'"); } catch { }
        }
    }

    void ReadResults(NpgsqlCommand cmd, CaseMap caseMap, TdsWriter w, bool rpc, int curCmd)
    {
        byte done = rpc ? (byte)0xFF : (byte)0xFD;
        using var reader = cmd.ExecuteReader();
        bool any = false;
        do
        {
            if (reader.FieldCount == 0) continue;
            if (reader.FieldCount == 1 && reader.GetDataTypeName(0) == "void") { while (reader.Read()) { } continue; }
            long rows = ResultSet.Write(reader, caseMap, w);
            w.Done(done, nocount ? 0x01 : 0x11, 0xC1, rows);
            any = true;
        } while (reader.NextResult());
        if (!any) w.Done(done, nocount || reader.RecordsAffected < 0 ? 0x01 : 0x11, curCmd, Math.Max(0, reader.RecordsAffected));
    }

    /// <summary>A procedure is a PostgreSQL function: SELECT * FROM name(arg => value, ...).</summary>
    void CallProcedure(string proc, List<(string Name, object Value, List<Tok> Expr)> pars, TdsWriter w, bool rpc, Dictionary<string, object> outer = null)
    {
        var names = new List<string>();
        var args = new Dictionary<string, object>(outer ?? new());
        var list = new List<string>();
        int i = 0;
        foreach (var p in pars)
        {
            string value;
            if (p.Expr != null) value = Translator.ToPostgres(p.Expr, names);
            else
            {
                string key = "@__p" + i++;
                args[key] = p.Value; names.Add(key); value = "$" + names.Count;
            }
            list.Add(string.IsNullOrEmpty(p.Name) ? value : p.Name.TrimStart('@').ToLowerInvariant() + " => " + value);
        }
        string fn = Translator.ToPostgres(Translator.Tokenize(proc), new List<string>());
        using var cmd = Command($"SELECT * FROM {fn}({string.Join(", ", list)})", names, args, typed: false);
        if (!procRelations.TryGetValue((catalog, fn), out uint rel))
            procRelations[(catalog, fn)] = rel = CaseMap.ProcRelation(fn.Contains('.') ? fn : "\"" + catalog.ToLowerInvariant() + "\"." + fn);
        ReadResults(cmd, new CaseMap(Array.Empty<Tok>()) { Relation = rel }, w, rpc, 0xC1);
    }
}

static class TdsReaderExtensions
{
    public static byte Peek(this TdsReader r) { byte b = r.Byte(); r.Pos--; return b; }
}
