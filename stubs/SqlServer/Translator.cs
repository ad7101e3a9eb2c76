// Stand-in for Microsoft SQL Server: turns the T-SQL the program sends into PostgreSQL text.
// Covers the forms its SQL uses: [names], db.dbo.table, db..table and dbo.table, WITH (NOLOCK),
// N'..', 0x.. binary literals, TOP n / TOP (n), ISNULL, IIF, CONVERT (with date styles), CAST
// types ('' to int is 0), COUNT as int, DATEADD/DATEDIFF/DATEPART parts, LEN, DATALENGTH, NEWID, DB_NAME, OBJECT_ID,
// @parameters, @@IDENTITY, several statements in one batch (with or without ';'),
// IF [NOT] EXISTS .. BEGIN .. END ELSE, BEGIN TRAN/COMMIT/ROLLBACK, USE, SET NOCOUNT,
// DECLARE/SET @variable, EXEC procedure, UPDATE a SET a.x = .. FROM t a [INNER JOIN ..],
// MERGE (.. BY TARGET, SET t.x), #temp tables, LIKE (as ILIKE) and its '[a-c]' classes.
// GETDATE, LEN, CHARINDEX, DATEADD, DATEDIFF, SCOPE_IDENTITY and '+' on strings are functions and
// operators in db/00_tsql.sql.
using System.Text;

namespace SqlServerStandIn;

enum K { Ws, Str, QIdent, Word, Num, Param, Sym }

sealed record Tok(K Kind, string Text)
{
    public bool Is(string word) => Kind == K.Word && Text.Equals(word, StringComparison.OrdinalIgnoreCase);
    public bool IsSym(string s) => Kind == K.Sym && Text == s;
    public string Upper => Text.ToUpperInvariant();
}

/// <summary>One statement of a batch, ready for PostgreSQL, or a control statement.</summary>
sealed class Stmt
{
    public string Kind;            // SQL, IF, BLOCK, BEGINTRAN, COMMIT, ROLLBACK, USE, NOCOUNT, DECLARE, SETVAR, EXEC, RETURN, NOP
    public List<Tok> Tokens = new(); // the T-SQL tokens of the statement (or of the IF condition / SET expression)
    public string Name;            // USE catalog, EXEC procedure, SET variable, NOCOUNT ON/OFF
    public List<Stmt> Then, Else;  // IF branches, BLOCK body
    public List<(string Name, List<Tok> Value)> Args; // EXEC arguments
}

static class Translator
{
    static readonly HashSet<string> Starters = new(StringComparer.OrdinalIgnoreCase)
    { "SELECT", "INSERT", "UPDATE", "DELETE", "MERGE", "IF", "ELSE", "BEGIN", "END", "DECLARE", "SET", "EXEC", "EXECUTE",
      "TRUNCATE", "COMMIT", "ROLLBACK", "PRINT", "RETURN", "USE", "CREATE", "DROP", "ALTER", "WITH", "WHILE" };

    static readonly HashSet<string> Hints = new(StringComparer.OrdinalIgnoreCase)
    { "NOLOCK", "READUNCOMMITTED", "ROWLOCK", "UPDLOCK", "HOLDLOCK", "READPAST", "TABLOCK", "TABLOCKX", "PAGLOCK", "NOWAIT", "READCOMMITTED", "SERIALIZABLE", "XLOCK" };

    public static List<Tok> Tokenize(string sql)
    {
        var list = new List<Tok>();
        int i = 0, n = sql.Length;
        while (i < n)
        {
            char c = sql[i]; int start = i;
            if (char.IsWhiteSpace(c)) { while (i < n && char.IsWhiteSpace(sql[i])) i++; list.Add(new Tok(K.Ws, sql[start..i])); }
            else if (c == '-' && i + 1 < n && sql[i + 1] == '-') { while (i < n && sql[i] != '\n') i++; list.Add(new Tok(K.Ws, " ")); }
            else if (c == '/' && i + 1 < n && sql[i + 1] == '*')
            {
                int end = sql.IndexOf("*/", i + 2, StringComparison.Ordinal);
                i = end < 0 ? n : end + 2; list.Add(new Tok(K.Ws, " "));
            }
            else if (c == '\'' || ((c == 'N' || c == 'n') && i + 1 < n && sql[i + 1] == '\''))
            {
                if (c != '\'') i++;
                var sb = new StringBuilder(); i++;
                while (i < n)
                {
                    if (sql[i] == '\'') { if (i + 1 < n && sql[i + 1] == '\'') { sb.Append('\''); i += 2; continue; } i++; break; }
                    sb.Append(sql[i++]);
                }
                list.Add(new Tok(K.Str, sb.ToString()));
            }
            else if (c == '[' || c == '"')
            {
                char close = c == '[' ? ']' : '"';
                // A doubled ]] is not read as an escaped bracket, as SQL Server reads it; the
                // identifier ends at the first ].
                int end = sql.IndexOf(close, i + 1);
                if (end < 0) end = n - 1;
                list.Add(new Tok(K.QIdent, sql[(i + 1)..end])); i = end + 1;
            }
            else if (c == '@')
            {
                i++; if (i < n && sql[i] == '@') i++;
                while (i < n && (char.IsLetterOrDigit(sql[i]) || sql[i] == '_' || sql[i] == '#' || sql[i] == '$')) i++;
                list.Add(new Tok(K.Param, sql[start..i]));
            }
            else if (char.IsLetter(c) || c == '_' || c == '#')
            {
                while (i < n && (char.IsLetterOrDigit(sql[i]) || sql[i] == '_' || sql[i] == '#' || sql[i] == '$')) i++;
                list.Add(new Tok(K.Word, sql[start..i]));
            }
            else if (c == '0' && i + 2 < n && (sql[i + 1] == 'x' || sql[i + 1] == 'X') && Uri.IsHexDigit(sql[i + 2]))
            {
                i += 2; while (i < n && Uri.IsHexDigit(sql[i])) i++;
                list.Add(new Tok(K.Sym, "'\\x" + sql[(start + 2)..i] + "'::bytea")); // 0x.. binary literal
            }
            else if (char.IsDigit(c) || (c == '.' && i + 1 < n && char.IsDigit(sql[i + 1]) && !(list.Count > 0 && (list[^1].Kind == K.Word || list[^1].Kind == K.QIdent))))
            {
                while (i < n && (char.IsDigit(sql[i]) || sql[i] == '.')) i++;
                if (i < n && (sql[i] == 'e' || sql[i] == 'E') && i + 1 < n && (char.IsDigit(sql[i + 1]) || sql[i + 1] == '-' || sql[i + 1] == '+'))
                { i += 2; while (i < n && char.IsDigit(sql[i])) i++; }
                list.Add(new Tok(K.Num, sql[start..i]));
            }
            else
            {
                string two = i + 1 < n ? sql.Substring(i, 2) : "";
                if (two is "<>" or "<=" or ">=" or "!=" or "::" or "||" or "=>") { list.Add(new Tok(K.Sym, two)); i += 2; }
                else { list.Add(new Tok(K.Sym, c.ToString())); i++; }
            }
        }
        return list;
    }

    // ---------------------------------------------------------------- splitting into statements

    /// <summary>Splits a batch into statements and builds IF/ELSE and BEGIN..END blocks.</summary>
    public static List<Stmt> Parse(string sql)
    {
        var raw = Split(Tokenize(sql));
        int pos = 0;
        var result = new List<Stmt>();
        while (pos < raw.Count) result.Add(ParseOne(raw, ref pos));
        return result;
    }

    static List<List<Tok>> Split(List<Tok> toks)
    {
        var stmts = new List<List<Tok>>();
        var cur = new List<Tok>();
        int depth = 0, caseDepth = 0;
        string first = null; bool sawBody = false;
        Tok prev = null;
        void Flush() { if (cur.Any(t => t.Kind != K.Ws)) stmts.Add(cur); cur = new List<Tok>(); first = null; sawBody = false; caseDepth = 0; }
        for (int i = 0; i < toks.Count; i++)
        {
            var t = toks[i];
            if (t.Kind == K.Ws) { cur.Add(t); continue; }
            if (t.IsSym("(")) depth++;
            else if (t.IsSym(")")) depth--;
            else if (t.IsSym(";") && depth == 0) { Flush(); prev = null; continue; }
            if (t.Kind == K.Word && depth == 0)
            {
                string w = t.Upper;
                bool starter = Starters.Contains(w), inCase = caseDepth > 0;
                if (w == "CASE") caseDepth++;
                else if (w == "END" && inCase) { caseDepth--; starter = false; }
                else if (w == "ELSE" && inCase) starter = false;
                if (starter && first != null)
                {
                    string p = prev?.Upper;
                    if (w == "SELECT" && (p is "UNION" or "ALL" or "EXCEPT" or "INTERSECT"
                        || ((first is "INSERT" or "WITH") && !sawBody))) { starter = false; sawBody = true; }
                    else if (p is "DO" or "FOR" or "ON" || (w == "SET" && p == "UPDATE")) starter = false; // ON CONFLICT DO UPDATE SET, FOR UPDATE
                    else if (w == "WITH" && NextSig(toks, i)?.IsSym("(") == true) starter = false;
                    else if (w == "SET" && first == "UPDATE") starter = false;
                    else if (first == "MERGE") starter = false;
                    else if (first == "BEGIN" && w is "TRAN" or "TRANSACTION") starter = false;
                    else if (w == "INSERT" && first == "WITH") starter = false;
                    else if (w is "UPDATE" or "DELETE" && first == "WITH" && !sawBody) { starter = false; sawBody = true; }
                    else if (w is "EXEC" or "EXECUTE" && first == "INSERT" && !sawBody) starter = false;
                    else if (w is "DELETE" or "UPDATE" or "INSERT" or "SELECT" && first is "CREATE" or "ALTER") starter = false;
                }
                if (starter && first != null) Flush();
                if (first == null) first = w;
                else if (first == "INSERT" && w == "VALUES") sawBody = true;
                // Control words stand alone: BEGIN (block), END, ELSE; BEGIN TRAN keeps its word.
                if ((w is "ELSE" or "END" && !inCase) || (w == "BEGIN" && !(NextSig(toks, i)?.Is("TRAN") == true || NextSig(toks, i)?.Is("TRANSACTION") == true)))
                {
                    cur.Add(t); Flush(); prev = t; continue;
                }
            }
            cur.Add(t); prev = t;
        }
        Flush();
        return stmts;
    }

    static Tok NextSig(List<Tok> toks, int i)
    {
        for (int j = i + 1; j < toks.Count; j++) if (toks[j].Kind != K.Ws) return toks[j];
        return null;
    }

    static List<Tok> Sig(List<Tok> toks) => toks.Where(t => t.Kind != K.Ws).ToList();

    static Stmt ParseOne(List<List<Tok>> raw, ref int pos)
    {
        var toks = raw[pos++];
        var sig = Sig(toks);
        string w = sig[0].Kind == K.Word ? sig[0].Upper : "";
        switch (w)
        {
            case "BEGIN" when sig.Count == 1:
                {
                    var block = new Stmt { Kind = "BLOCK", Then = new() };
                    while (pos < raw.Count && !(Sig(raw[pos]) is var s && s.Count == 1 && s[0].Is("END")))
                        block.Then.Add(ParseOne(raw, ref pos));
                    pos++;
                    return block;
                }
            case "IF":
                {
                    var st = new Stmt { Kind = "IF", Tokens = toks.SkipWhile(t => !t.Is("IF")).Skip(1).ToList() };
                    st.Then = pos < raw.Count ? new() { ParseOne(raw, ref pos) } : new();
                    if (pos < raw.Count && Sig(raw[pos]) is var e && e.Count == 1 && e[0].Is("ELSE"))
                    {
                        pos++;
                        st.Else = pos < raw.Count ? new() { ParseOne(raw, ref pos) } : new();
                    }
                    return st;
                }
            case "BEGIN":
                return new Stmt { Kind = "BEGINTRAN" };
            case "COMMIT":
                return new Stmt { Kind = "COMMIT" };
            case "ROLLBACK":
                return new Stmt { Kind = "ROLLBACK" };
            case "USE":
                return new Stmt { Kind = "USE", Name = sig[1].Text };
            case "PRINT":
            case "END":
            case "ELSE":
                // PRINT does nothing here, while SQL Server sends its text back as an
                // informational message.
                return new Stmt { Kind = "NOP" };
            case "RETURN":
                return new Stmt { Kind = "RETURN" };
            case "DECLARE":
                {
                    // DECLARE @a int [= expr], @b varchar(10) ...: only the first value is kept.
                    var st = new Stmt { Kind = "DECLARE", Name = sig[1].Text };
                    int eq = sig.FindIndex(t => t.IsSym("="));
                    if (eq > 0) st.Tokens = sig.Skip(eq + 1).ToList();
                    st.Args = sig.Where(t => t.Kind == K.Param).Select(t => (t.Text, (List<Tok>)null)).ToList();
                    return st;
                }
            case "SET":
                {
                    if (sig.Count > 1 && sig[1].Kind == K.Param)
                        return new Stmt { Kind = "SETVAR", Name = sig[1].Text, Tokens = sig.Skip(3).ToList() };
                    if (sig.Count > 2 && sig[1].Is("NOCOUNT")) return new Stmt { Kind = "NOCOUNT", Name = sig[2].Upper };
                    // Any SET option other than NOCOUNT (XACT_ABORT, ROWCOUNT and the like) is
                    // dropped, while SQL Server applies it to the session.
                    return new Stmt { Kind = "NOP" };
                }
            case "EXEC":
            case "EXECUTE":
                return ParseExec(sig);
            case "UPDATE":
                return new Stmt { Kind = "SQL", Tokens = UpdateFrom(toks) };
            default:
                return new Stmt { Kind = "SQL", Tokens = toks };
        }
    }

    /// <summary>T-SQL's UPDATE a SET .. FROM t a [INNER JOIN u b ON c] [WHERE w] as PostgreSQL's
    /// UPDATE t a SET .. [FROM u b] WHERE c [AND (w)].</summary>
    static List<Tok> UpdateFrom(List<Tok> toks)
    {
        var sig = new List<int>();
        for (int i = 0; i < toks.Count; i++) if (toks[i].Kind != K.Ws) sig.Add(i);
        if (sig.Count < 6 || !(toks[sig[1]].Kind is K.Word or K.QIdent) || !toks[sig[2]].Is("SET")) return toks;
        string alias = toks[sig[1]].Text;
        int depth = 0, from = -1, where = -1;
        for (int k = 3; k < sig.Count; k++)
        {
            var t = toks[sig[k]];
            if (t.IsSym("(")) depth++; else if (t.IsSym(")")) depth--;
            else if (depth == 0 && t.Is("FROM") && from < 0) from = k;
            else if (depth == 0 && t.Is("WHERE") && from >= 0) { where = k; break; }
        }
        if (from < 0) return toks;
        // The FROM item that the alias names: "table alias" or "table AS alias" (table may be db.dbo.t).
        int f = from + 1, end = f;
        while (end + 1 < sig.Count && (toks[sig[end + 1]].IsSym(".") || toks[sig[end]].IsSym("."))) end++;
        int a = end + 1;
        if (a < sig.Count && toks[sig[a]].Is("AS")) a++;
        if (a >= sig.Count || !toks[sig[a]].Text.Equals(alias, StringComparison.OrdinalIgnoreCase)) return toks;
        var table = toks.GetRange(sig[f], sig[end] - sig[f] + 1);
        int next = a + 1, stop = where < 0 ? sig.Count : where;
        var rest = new List<Tok>(); List<Tok> cond = null;
        if (next < stop && toks[sig[next]].IsSym(",")) rest = toks.GetRange(sig[next] + 1, (where < 0 ? toks.Count : sig[where]) - sig[next] - 1);
        else if (next < stop && (toks[sig[next]].Is("INNER") || toks[sig[next]].Is("JOIN")))
        {
            int j = toks[sig[next]].Is("INNER") ? next + 1 : next;
            int on = -1; depth = 0;
            for (int k = j + 1; k < stop; k++)
            {
                var t = toks[sig[k]];
                if (t.IsSym("(")) depth++; else if (t.IsSym(")")) depth--;
                else if (depth == 0 && t.Is("ON")) { on = k; break; }
            }
            if (on < 0) return toks;
            int condEnd = stop; depth = 0;
            for (int k = on + 1; k < stop; k++)
            {
                var t = toks[sig[k]];
                if (t.IsSym("(")) depth++; else if (t.IsSym(")")) depth--;
                else if (depth == 0 && (t.Is("JOIN") || t.Is("INNER") || t.Is("LEFT") || t.Is("RIGHT") || t.Is("CROSS") || t.Is("FULL"))) { condEnd = k; break; }
            }
            cond = toks.GetRange(sig[on] + 1, (condEnd < sig.Count ? sig[condEnd] : toks.Count) - sig[on] - 1);
            rest = toks.GetRange(sig[j] + 1, sig[on] - sig[j] - 1);
            if (condEnd < stop) rest.AddRange(toks.GetRange(sig[condEnd] - 0, (where < 0 ? toks.Count : sig[where]) - sig[condEnd]));
            rest.Insert(0, new Tok(K.Ws, " "));
        }
        else if (next < stop) return toks;
        var o = new List<Tok>();
        o.AddRange(toks.GetRange(0, sig[1]));
        o.AddRange(table); o.Add(new Tok(K.Ws, " ")); o.Add(toks[sig[1]]);
        o.AddRange(toks.GetRange(sig[1] + 1, sig[from] - sig[1] - 1));
        if (rest.Any(t => t.Kind != K.Ws)) { o.Add(new Tok(K.Word, "FROM")); o.AddRange(rest); }
        var w = where < 0 ? null : toks.GetRange(sig[where] + 1, toks.Count - sig[where] - 1);
        if (cond != null || w != null)
        {
            o.Add(new Tok(K.Ws, " ")); o.Add(new Tok(K.Word, "WHERE")); o.Add(new Tok(K.Ws, " "));
            if (cond != null) { o.Add(new Tok(K.Sym, "(")); o.AddRange(cond); o.Add(new Tok(K.Sym, ")")); }
            if (cond != null && w != null) { o.Add(new Tok(K.Ws, " ")); o.Add(new Tok(K.Word, "AND")); o.Add(new Tok(K.Ws, " ")); }
            if (w != null) { o.Add(new Tok(K.Sym, "(")); o.AddRange(w); o.Add(new Tok(K.Sym, ")")); }
        }
        return o;
    }

    static Stmt ParseExec(List<Tok> sig)
    {
        int i = 1;
        if (sig.Count > 3 && sig[1].Kind == K.Param && sig[2].IsSym("=")) i = 3; // EXEC @ret = proc
        var name = new StringBuilder();
        while (i < sig.Count && (sig[i].Kind is K.Word or K.QIdent || sig[i].IsSym(".")))
        {
            name.Append(sig[i].IsSym(".") ? "." : sig[i].Text); i++;
            if (i < sig.Count && sig[i - 1].Kind != K.Sym && !sig[i].IsSym(".")) break;
        }
        var st = new Stmt { Kind = "EXEC", Name = name.ToString(), Args = new() };
        foreach (var arg in SplitArgs(sig.Skip(i).ToList()))
        {
            if (arg.Count >= 2 && arg[0].Kind == K.Param && arg[1].IsSym("="))
                st.Args.Add((arg[0].Text, arg.Skip(2).Where(t => !t.Is("OUTPUT") && !t.Is("OUT")).ToList()));
            else if (arg.Count > 0) st.Args.Add((null, arg));
        }
        return st;
    }

    /// <summary>Splits tokens at top-level commas.</summary>
    static List<List<Tok>> SplitArgs(List<Tok> toks)
    {
        var res = new List<List<Tok>> { new() };
        int depth = 0;
        foreach (var t in toks)
        {
            if (t.IsSym("(")) depth++;
            if (t.IsSym(")")) depth--;
            if (t.IsSym(",") && depth == 0) { res.Add(new()); continue; }
            res[^1].Add(t);
        }
        if (res.Count == 1 && res[0].All(t => t.Kind == K.Ws)) res.Clear();
        return res;
    }

    // ---------------------------------------------------------------- translating one statement

    /// <summary>Translates T-SQL tokens into PostgreSQL text; @names become $n in the order of
    /// <paramref name="parameters"/> (added as met).</summary>
    public static string ToPostgres(List<Tok> input, List<string> parameters)
    {
        var toks = Rewrite(CaseLiterals(input.Where(t => t.Kind != K.Ws || t.Text != "").ToList()));
        var sb = new StringBuilder();
        Tok last = null;
        foreach (var t in toks)
        {
            switch (t.Kind)
            {
                case K.Str: sb.Append('\'').Append(t.Text.Replace("'", "''")).Append('\''); break;
                case K.QIdent: sb.Append('"').Append(t.Text.ToLowerInvariant().Replace("\"", "\"\"")).Append('"'); break;
                case K.Param:
                    {
                        string key = t.Text.ToLowerInvariant();
                        if (key.StartsWith("@@")) { sb.Append(Global(key)); break; }
                        int idx = parameters.IndexOf(key);
                        if (idx < 0) { parameters.Add(key); idx = parameters.Count - 1; }
                        sb.Append('$').Append(idx + 1);
                        break;
                    }
                default:
                    if (last != null && last.Kind != K.Ws && t.Kind != K.Ws && NeedsSpace(last, t)) sb.Append(' ');
                    sb.Append(t.Text); break;
            }
            last = t;
        }
        return sb.ToString();
    }

    static bool NeedsSpace(Tok a, Tok b) => (a.Kind is K.Word or K.Num) && (b.Kind is K.Word or K.Num);

    static string Global(string name) => name switch
    {
        "@@identity" => "scope_identity()",
        "@@trancount" => "0",
        "@@rowcount" => "0",
        "@@error" => "0",
        "@@version" => "version()",
        "@@spid" => "pg_backend_pid()",
        _ => "NULL"
    };

    /// <summary>The rewriting passes over one statement's tokens.</summary>
    static List<Tok> Rewrite(List<Tok> toks)
    {
        var o = new List<Tok>();
        int depth = 0;
        // TOP n is moved to a LIMIT at the end of its SELECT (same parenthesis depth).
        var limits = new Stack<(int Depth, List<Tok> Count)>();
        bool setList = false;
        for (int i = 0; i < toks.Count; i++)
        {
            var t = toks[i];
            if (t.Kind == K.Ws) { o.Add(t); continue; }
            int j = NextIndex(toks, i);
            Tok next = j < toks.Count ? toks[j] : null;

            // db.dbo.table, db..table, dbo.table
            if (t.IsSym(".") && next != null && (next.Is("dbo") || (next.Kind == K.QIdent && next.Text.Equals("dbo", StringComparison.OrdinalIgnoreCase)))
                && j + 1 < toks.Count && toks[j + 1].IsSym("."))
            { o.Add(t); i = j + 1; continue; }
            if (t.IsSym(".") && next != null && next.IsSym(".") && j == i + 1) { o.Add(t); i = j; continue; }
            if ((t.Is("dbo") || (t.Kind == K.QIdent && t.Text.Equals("dbo", StringComparison.OrdinalIgnoreCase))) && next != null && next.IsSym(".")
                && !(LastSig(o)?.IsSym(".") ?? false))
            { i = j; continue; }

            // WITH (NOLOCK) and (NOLOCK)
            if (t.Is("WITH") && next != null && next.IsSym("(") && IsHint(toks, j)) { i = Close(toks, j); continue; }
            if (t.IsSym("(") && IsHint(toks, i) && LastSig(o) is { } ls && (ls.Kind is K.Word or K.QIdent) && !IsKeywordBeforeParen(ls))
            { i = Close(toks, i); continue; }

            if (t.IsSym("(")) { depth++; o.Add(t); continue; }
            if (t.IsSym(")"))
            {
                while (limits.Count > 0 && limits.Peek().Depth == depth) AddLimit(o, limits.Pop().Count);
                depth--; o.Add(t); continue;
            }

            // UPDATE/MERGE ... SET t.col = ...: PostgreSQL takes the column unqualified.
            if (depth == 0 && t.Kind == K.Word && (t.Is("SET") || t.Is("FROM") || t.Is("WHERE") || t.Is("WHEN") || t.Is("OUTPUT")))
                setList = t.Is("SET");
            if (setList && (t.Kind is K.Word or K.QIdent) && next != null && next.IsSym(".") && (LastSig(o)?.Is("SET") == true || LastSig(o)?.IsSym(",") == true))
            {
                int k = NextIndex(toks, j), e = k < toks.Count ? NextIndex(toks, k) : k;
                if (e < toks.Count && toks[e].IsSym("=")) { i = j; continue; }
            }
            // MERGE ... WHEN NOT MATCHED BY TARGET
            if (t.Is("BY") && next != null && next.Is("TARGET") && LastSig(o)?.Is("MATCHED") == true) { i = j; continue; }

            // #temp tables: CREATE TABLE #t / SELECT .. INTO #t make a TEMP table "#t".
            if (t.Kind == K.Word && t.Text.StartsWith("#"))
            {
                var lt = LastSig(o);
                if (lt != null && (lt.Is("INTO") && !(o.Any(x => x.Is("INSERT"))) || lt.Is("TABLE") && o.Any(x => x.Is("CREATE"))))
                {
                    if (lt.Is("TABLE")) o.Insert(o.LastIndexOf(lt), new Tok(K.Word, "TEMP "));
                    else o.Add(new Tok(K.Word, "TEMP "));
                }
                o.Add(new Tok(K.QIdent, t.Text)); continue;
            }
            // LIKE '..[a-c]..': T-SQL's character classes, as SIMILAR TO has them.
            if (t.Is("LIKE") && next != null && next.Kind == K.Str && next.Text.Contains('['))
            {
                o.Add(new Tok(K.Word, "SIMILAR TO")); o.Add(new Tok(K.Ws, " "));
                var sb = new StringBuilder();
                foreach (char ch in next.Text) { if ("|*+?(){}".IndexOf(ch) >= 0) sb.Append('\\'); sb.Append(ch); }
                o.Add(new Tok(K.Str, sb.ToString()));
                i = j; continue;
            }

            // LIKE ignores case, as under SQL Server's collation.
            if (t.Is("LIKE")) { o.Add(new Tok(K.Word, "ILIKE")); continue; }

            if (t.Kind == K.Word)
            {
                string w = t.Upper;
                if (w == "TOP" && LastSig(o) is { } p && (p.Is("SELECT") || p.Is("DISTINCT") || p.Is("ALL")))
                {
                    List<Tok> count;
                    if (next != null && next.IsSym("(")) { int c = Close(toks, j); count = Rewrite(toks.GetRange(j + 1, c - j - 1)); i = c; }
                    else { count = new() { next }; i = j; }
                    int k = NextIndex(toks, i);
                    // PERCENT is skipped, so TOP 10 PERCENT gives at most 10 rows, not a tenth of
                    // the rows as in SQL Server.
                    if (k < toks.Count && toks[k].Is("PERCENT")) i = k;
                    limits.Push((depth, count));
                    continue;
                }
                if (w == "COUNT" && next != null && next.IsSym("("))
                {
                    // T-SQL's COUNT is an int (PostgreSQL's a bigint).
                    int c = Close(toks, j), k = NextIndex(toks, c);
                    if (!(k < toks.Count && toks[k].Is("OVER")))
                    {
                        o.AddRange(Join("CAST(count(", toks.GetRange(j + 1, c - j - 1), ") AS int)"));
                        i = c; continue;
                    }
                }
                if (next != null && next.IsSym("("))
                {
                    int c = Close(toks, j);
                    var args = SplitArgs(toks.GetRange(j + 1, c - j - 1));
                    var repl = Function(w, args);
                    if (repl != null && repl.Count > 0 && repl[0].Text == "isnull_blank")
                    {
                        // ISNULL(x, '') = '': T-SQL converts the other '' to x's type too; as text it meets the text-number operators of db/00_tsql.sql ('' is 0).
                        int op = NextIndex(toks, c), lit = NextIndex(toks, op);
                        if (lit < toks.Count && (toks[op].IsSym("=") || toks[op].IsSym("<>") || toks[op].IsSym("!=")) && toks[lit].Kind == K.Str && toks[lit].Text == "")
                        { o.AddRange(repl); o.AddRange(Join(" " + toks[op].Text + " CAST('' AS text)")); i = lit; continue; }
                    }
                    if (repl != null) { o.AddRange(repl); i = c; continue; }
                }
                bool createTable = toks.FirstOrDefault(x => x.Kind != K.Ws)?.Is("CREATE") == true && toks.Any(x => x.Is("TABLE"));
                if (w == "IDENTITY" && createTable)
                {
                    // T-SQL's IDENTITY(1,1) column.
                    o.AddRange(W("GENERATED BY DEFAULT AS IDENTITY"));
                    if (next != null && next.IsSym("(")) i = Close(toks, j);
                    continue;
                }
                if (w is "NVARCHAR" or "VARCHAR" or "NCHAR" or "DATETIME" or "SMALLDATETIME" or "DATETIME2" or "TINYINT" or "BIT" or "MONEY" or "IMAGE" or "NTEXT" or "UNIQUEIDENTIFIER" or "VARBINARY" or "FLOAT"
                    && ((LastSig(o)?.Is("AS") ?? false) || createTable))
                {
                    // CAST(x AS type), or a column's type in CREATE TABLE.
                    int end = next != null && next.IsSym("(") ? Close(toks, j) : i;
                    o.AddRange(TypeName(toks.GetRange(i, end - i + 1)));
                    i = end; continue;
                }
            }
            o.Add(t);
        }
        while (limits.Count > 0) AddLimit(o, limits.Pop().Count);
        return o;
    }

    /// <summary>CASE .. THEN 'abc' ELSE 0 END: where some branches are expressions and others number
    /// literals, the literals go untyped, so that they take the expressions' type (T-SQL converts them).</summary>
    static List<Tok> CaseLiterals(List<Tok> toks)
    {
        for (int i = 0; i < toks.Count; i++)
        {
            if (!toks[i].Is("CASE")) continue;
            // The branch values of this CASE: tokens after THEN/ELSE up to the next WHEN/ELSE/END of the same level.
            var branches = new List<List<int>>(); List<int> cur = null;
            int nest = 0, depth = 0;
            for (int j = i + 1; j < toks.Count; j++)
            {
                var t = toks[j];
                if (t.IsSym("(")) depth++;
                else if (t.IsSym(")")) { if (depth == 0) break; depth--; }
                if (t.Is("CASE")) nest++;
                if (nest == 0 && depth == 0 && (t.Is("WHEN") || t.Is("ELSE") || t.Is("END") || t.Is("THEN")))
                {
                    cur = t.Is("THEN") || t.Is("ELSE") ? new List<int>() : null;
                    if (cur != null) branches.Add(cur);
                    if (t.Is("END")) break;
                    continue;
                }
                if (t.Is("END") && nest > 0) nest--;
                if (t.Kind != K.Ws) cur?.Add(j);
            }
            bool Literal(List<int> b) => b.Count == 1 && toks[b[0]].Kind == K.Num || b.Count == 2 && toks[b[0]].IsSym("-") && toks[b[1]].Kind == K.Num;
            bool Neutral(List<int> b) => b.Count == 1 && (toks[b[0]].Is("NULL") || toks[b[0]].Kind is K.Param or K.Str);
            if (!branches.Any(Literal) || branches.All(b => Literal(b) || Neutral(b))) continue;
            foreach (var b in branches.Where(Literal))
            {
                string n = string.Concat(b.Select(k => toks[k].Text));
                toks[b[0]] = new Tok(K.Str, n);
                if (b.Count == 2) toks[b[1]] = new Tok(K.Ws, "");
            }
        }
        return toks;
    }

    static void AddLimit(List<Tok> o, List<Tok> count)
    {
        o.Add(new Tok(K.Ws, " ")); o.Add(new Tok(K.Word, "LIMIT")); o.Add(new Tok(K.Ws, " "));
        o.Add(new Tok(K.Sym, "(")); o.AddRange(count); o.Add(new Tok(K.Sym, ")"));
    }

    static bool IsKeywordBeforeParen(Tok t) => t.Kind == K.Word && (t.Is("IN") || t.Is("EXISTS") || t.Is("VALUES") || t.Is("AS") || t.Is("FROM") || t.Is("JOIN"));

    static bool IsHint(List<Tok> toks, int open)
    {
        int close = Close(toks, open);
        var inner = toks.GetRange(open + 1, close - open - 1).Where(t => t.Kind != K.Ws).ToList();
        return inner.Count > 0 && inner.All(t => t.IsSym(",") || (t.Kind == K.Word && Hints.Contains(t.Text)));
    }

    static int NextIndex(List<Tok> toks, int i)
    {
        int j = i + 1;
        while (j < toks.Count && toks[j].Kind == K.Ws) j++;
        return j;
    }

    static Tok LastSig(List<Tok> o)
    {
        for (int i = o.Count - 1; i >= 0; i--) if (o[i].Kind != K.Ws) return o[i];
        return null;
    }

    static int Close(List<Tok> toks, int open)
    {
        int depth = 0;
        for (int i = open; i < toks.Count; i++)
        {
            if (toks[i].IsSym("(")) depth++;
            else if (toks[i].IsSym(")") && --depth == 0) return i;
        }
        return toks.Count - 1;
    }

    static List<Tok> W(string text) => Tokenize(text);

    static List<Tok> Join(params object[] parts)
    {
        var l = new List<Tok>();
        foreach (var p in parts) if (p is string s) l.AddRange(W(s)); else l.AddRange(Rewrite((List<Tok>)p));
        return l;
    }

    static string Part(List<Tok> arg) => arg.First(x => x.Kind != K.Ws).Text.ToLowerInvariant();

    /// <summary>T-SQL functions whose form differs; null leaves the call as it is.</summary>
    static List<Tok> Function(string name, List<List<Tok>> a)
    {
        switch (name)
        {
            // ISNULL(x, 0): a number literal goes as an untyped literal, so that it takes x's type as in T-SQL.
            // ISNULL(x, ''): T-SQL converts '' to x's type (0 for a number), which isnull_blank (db/00_tsql.sql) does by x's type.
            case "ISNULL" when a.Count == 2 && a[1].Where(t => t.Kind != K.Ws).ToList() is { Count: 1 } d && d[0].Kind == K.Str && d[0].Text == "":
                return Join("isnull_blank(", a[0], ", '')");
            case "ISNULL" when a.Count == 2: return Join("COALESCE(", a[0], ",", Untyped(a[1]), ")");
            case "GETDATE" or "SYSDATETIME" or "GETUTCDATE" when a.Count == 0:
                return Join(name == "GETUTCDATE" ? "(now() AT TIME ZONE 'UTC')::timestamp(3)" : "LOCALTIMESTAMP(3)");
            case "NEWID" when a.Count == 0: return Join("gen_random_uuid()");
            case "DB_NAME" when a.Count == 0: return Join("current_schema()");
            case "OBJECT_ID" when a.Count >= 1 && a[0].Count(t => t.Kind != K.Ws) == 1 && a[0].First(t => t.Kind != K.Ws).Kind == K.Str:
                {
                    // OBJECT_ID('db.dbo.t') / OBJECT_ID('tempdb..#t'): the table's oid, NULL when there is none.
                    var parts = a[0].First(t => t.Kind == K.Str).Text.Split('.')
                        .Where(x => x != "" && !x.Equals("dbo", StringComparison.OrdinalIgnoreCase) && !x.Equals("tempdb", StringComparison.OrdinalIgnoreCase))
                        .Select(x => x.Trim('[', ']').ToLowerInvariant()).Select(x => x.StartsWith("#") ? "\"" + x + "\"" : x);
                    return new() { new Tok(K.Word, "CAST(to_regclass("), new Tok(K.Str, string.Join(".", parts)), new Tok(K.Word, ") AS oid)::int") };
                }
            case "SCOPE_IDENTITY" when a.Count == 0: return Join("scope_identity()");
            case "LEN" when a.Count == 1: return Join("length(rtrim((", a[0], ")::text))");
            case "DATALENGTH" when a.Count == 1: return Join("octet_length(", a[0], ")");
            case "IIF" when a.Count == 3: return Join("(CASE WHEN ", a[0], " THEN ", a[1], " ELSE ", a[2], " END)");
            case "DATEADD" when a.Count == 3: return Join($"dateadd('{Part(a[0])}',", a[1], ",", a[2], ")");
            case "DATEDIFF" when a.Count == 3: return Join($"datediff('{Part(a[0])}',", a[1], ",", a[2], ")");
            case "DATEPART" when a.Count == 2: return Join($"datepart('{Part(a[0])}',", a[1], ")");
            // Every part comes back as its number in text, so month and weekday give digits, where
            // SQL Server's DATENAME gives their names.
            case "DATENAME" when a.Count == 2: return Join($"datepart('{Part(a[0])}',", a[1], ")::text");
            case "CONVERT" when a.Count >= 2:
                {
                    var type = TypeName(a[0].Where(t => t.Kind != K.Ws).ToList());
                    string pgType = string.Concat(type.Select(t => t.Text)).ToLowerInvariant();
                    if (a.Count == 3 && int.TryParse(string.Concat(a[2].Where(t => t.Kind != K.Ws).Select(t => t.Text)), out int style) && Styles.TryGetValue(style, out var fmt))
                    {
                        if (pgType.StartsWith("varchar") || pgType.StartsWith("text") || pgType.StartsWith("char"))
                            return Join("CAST(convert_style(", a[1], $", '{fmt}') AS ", type, ")");
                        if (pgType.StartsWith("timestamp") || pgType == "date")
                            return Join("CAST(to_timestamp((", a[1], $")::text, '{fmt}') AS ", type, ")");
                    }
                    return Join(IntType(pgType) ? "CAST(int_arg(" : "CAST(", a[1], IntType(pgType) ? ") AS " : " AS ", type, ")");
                }
            case "CAST" when a.Count == 1:
                {
                    // CAST('' AS int): T-SQL gives 0 (int_arg, db/00_tsql.sql, turns a blank text into '0').
                    int k = a[0].FindLastIndex(t => t.Is("AS"));
                    var type = k < 0 ? null : a[0].Skip(k + 1).Where(t => t.Kind != K.Ws).ToList();
                    if (type == null || type.Count != 1 || !IntType(type[0].Text.ToLowerInvariant())) return null;
                    return Join("CAST(int_arg(", a[0].GetRange(0, k), ") AS ", TypeName(type), ")");
                }
            default: return null;
        }
    }

    static bool IntType(string pgType) => pgType is "int" or "integer" or "bigint" or "smallint" or "tinyint";

    static List<Tok> Untyped(List<Tok> arg)
    {
        var sig = arg.Where(t => t.Kind != K.Ws).ToList();
        string n = sig.Count == 1 && sig[0].Kind == K.Num ? sig[0].Text
            : sig.Count == 2 && sig[0].IsSym("-") && sig[1].Kind == K.Num ? "-" + sig[1].Text : null;
        if (n == null) return arg;
        if (n.Contains('.') && n.TrimEnd('0').EndsWith(".")) n = n.TrimEnd('0').TrimEnd('.'); // 0.0 also fits an int column
        return new() { new Tok(K.Str, n) };
    }

    static readonly Dictionary<int, string> Styles = new()
    {
        [1] = "MM/DD/YY", [101] = "MM/DD/YYYY", [3] = "DD/MM/YY", [103] = "DD/MM/YYYY", [4] = "DD.MM.YY", [104] = "DD.MM.YYYY",
        [5] = "DD-MM-YY", [105] = "DD-MM-YYYY", [8] = "HH24:MI:SS", [108] = "HH24:MI:SS", [10] = "MM-DD-YY", [110] = "MM-DD-YYYY",
        [11] = "YY/MM/DD", [111] = "YYYY/MM/DD", [12] = "YYMMDD", [112] = "YYYYMMDD", [14] = "HH24:MI:SS:MS", [114] = "HH24:MI:SS:MS",
        [20] = "YYYY-MM-DD HH24:MI:SS", [120] = "YYYY-MM-DD HH24:MI:SS", [21] = "YYYY-MM-DD HH24:MI:SS.MS", [121] = "YYYY-MM-DD HH24:MI:SS.MS",
        [23] = "YYYY-MM-DD", [126] = "YYYY-MM-DD\"T\"HH24:MI:SS.MS",
    };

    /// <summary>A T-SQL type name (tokens) as a PostgreSQL one.</summary>
    public static List<Tok> TypeName(List<Tok> t)
    {
        var sig = t.Where(x => x.Kind != K.Ws).ToList();
        string n = sig[0].Text.ToLowerInvariant();
        string args = string.Concat(sig.Skip(1).Select(x => x.Text)).ToLowerInvariant();
        string res = n switch
        {
            "nvarchar" or "varchar" or "sysname" => args == "" || args.Contains("max") ? "text" : $"varchar{args}",
            "nchar" or "char" => args == "" ? "text" : $"char{args}",
            "datetime" or "smalldatetime" or "datetime2" => "timestamp",
            "tinyint" => "smallint",
            "bit" => "boolean",
            "money" or "smallmoney" => "numeric(19,4)",
            "image" or "varbinary" or "binary" => "bytea",
            "ntext" or "text" => "text",
            "uniqueidentifier" => "uuid",
            "float" => "float8",
            "int" or "integer" => "int",
            _ => n + args
        };
        return W(res);
    }
}
