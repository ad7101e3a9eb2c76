// Stand-in for Microsoft SQL Server: writes PostgreSQL rows as TDS result sets (COLMETADATA, ROW),
// typed as SQL Server types, with column names in the case of the query or of db/*.sql.
using System.Data.SqlTypes;
using System.Text;
using Npgsql;

namespace SqlServerStandIn;

/// <summary>Gives back the case of a column name that PostgreSQL folded to lower case: as written
/// after AS in the query, else as written elsewhere in the query, else as declared for the column's
/// table or view (or the procedure's row type) in db/*.sql, else as first written in db/*.sql.</summary>
sealed class CaseMap
{
    static Dictionary<string, string> schema = new();
    static Dictionary<string, Dictionary<string, string>> relations = new();
    static readonly Dictionary<uint, string> relationNames = new();
    static string dir; static DateTime loaded; static int fileCount;
    public static NpgsqlDataSource Source;

    readonly Dictionary<string, string> query = new();
    public uint Relation; // the procedure's row type, for every column of its rows

    public CaseMap(IEnumerable<Tok> statement)
    {
        var toks = statement.Where(t => t.Kind != K.Ws).ToList();
        for (int i = 0; i < toks.Count; i++)
        {
            var t = toks[i];
            if (t.Kind is not (K.Word or K.QIdent or K.Str)) continue;
            string key = t.Text.ToLowerInvariant();
            bool alias = i > 0 && toks[i - 1].Is("AS");
            if (t.Kind == K.Str && !alias) continue;
            if (alias || !query.ContainsKey(key)) query[key] = t.Text;
        }
    }

    /// <summary>Learns the spelling of identifiers in the schema files: the columns of each CREATE
    /// TABLE / VIEW / TYPE, and every identifier (first one wins). Reloaded when the files change.</summary>
    public static void Load(string path)
    {
        dir = path;
        if (!Directory.Exists(dir)) return;
        var files = Directory.GetFiles(dir, "*.sql").OrderBy(f => f, StringComparer.Ordinal).ToList();
        var words = new Dictionary<string, string>();
        var rels = new Dictionary<string, Dictionary<string, string>>();
        foreach (var file in files)
        {
            var toks = Translator.Tokenize(File.ReadAllText(file)).Where(t => t.Kind != K.Ws).ToList();
            for (int i = 0; i < toks.Count; i++)
            {
                if (toks[i].Kind == K.Word && toks[i].Text.Any(char.IsUpper) && !(i > 0 && toks[i - 1].IsSym(".")))
                    words.TryAdd(toks[i].Text.ToLowerInvariant(), toks[i].Text);
                if (!toks[i].Is("CREATE")) continue;
                int j = i + 1;
                while (j < toks.Count && (toks[j].Is("OR") || toks[j].Is("REPLACE") || toks[j].Is("UNLOGGED") || toks[j].Is("TEMP") || toks[j].Is("TEMPORARY"))) j++;
                if (j >= toks.Count || !(toks[j].Is("TABLE") || toks[j].Is("VIEW") || toks[j].Is("TYPE"))) continue;
                bool view = toks[j].Is("VIEW"); j++;
                if (j + 2 < toks.Count && toks[j].Is("IF")) j += 3;
                if (j >= toks.Count) continue;
                string name = toks[j].Text.ToLowerInvariant();
                if (j + 2 < toks.Count && toks[j + 1].IsSym(".")) { name += "." + toks[j + 2].Text.ToLowerInvariant(); j += 2; }
                else name = "public." + name;
                var cols = new Dictionary<string, string>();
                foreach (var item in Columns(toks, j + 1, view))
                    cols.TryAdd(item.ToLowerInvariant(), item);
                rels[name] = cols;
            }
        }
        lock (relationNames) { schema = words; relations = rels; fileCount = files.Count; loaded = files.Select(File.GetLastWriteTimeUtc).DefaultIfEmpty().Max(); }
    }

    /// <summary>Column names of a table/type definition "( name type, ... )" or of a view's select list.</summary>
    static IEnumerable<string> Columns(List<Tok> toks, int j, bool view)
    {
        if (view) { while (j < toks.Count && !toks[j].Is("SELECT")) j++; }
        else if (j < toks.Count && toks[j].Is("AS")) j++;
        j++;
        int depth = 0; var item = new List<Tok>();
        for (; j < toks.Count; j++)
        {
            var t = toks[j];
            bool end = depth == 0 && (view ? t.Is("FROM") || t.IsSym(";") : t.IsSym(")"));
            if (depth == 0 && (t.IsSym(",") || end))
            {
                if (item.Count > 0)
                {
                    Tok col = view ? (item.FindLastIndex(x => x.Is("AS")) is int a && a >= 0 && a + 1 < item.Count ? item[a + 1] : item.LastOrDefault(x => x.Kind is K.Word or K.QIdent))
                                   : item[0];
                    if (col != null && (col.Kind is K.Word or K.QIdent) && !(col.Is("PRIMARY") || col.Is("UNIQUE") || col.Is("CONSTRAINT") || col.Is("FOREIGN") || col.Is("CHECK") || col.Is("EXCLUDE") || col.Is("LIKE")))
                        yield return col.Text;
                }
                item.Clear();
                if (end) yield break;
                continue;
            }
            if (t.IsSym("(")) depth++;
            if (t.IsSym(")")) depth--;
            item.Add(t);
        }
    }

    /// <summary>Reloads the files when one was added or changed since.</summary>
    public static void Refresh()
    {
        if (dir == null || !Directory.Exists(dir)) return;
        var files = Directory.GetFiles(dir, "*.sql");
        var newest = files.Select(File.GetLastWriteTimeUtc).DefaultIfEmpty().Max();
        if (newest != loaded || files.Length != fileCount) Load(dir);
    }

    static string RelationName(uint oid)
    {
        lock (relationNames)
            if (relationNames.TryGetValue(oid, out var n)) return n;
        string name = null;
        try
        {
            using var conn = Source.OpenConnection();
            using var cmd = new NpgsqlCommand("SELECT n.nspname || '.' || c.relname FROM pg_class c JOIN pg_namespace n ON n.oid = c.relnamespace WHERE c.oid = $1", conn);
            cmd.Parameters.AddWithValue((long)oid);
            name = cmd.ExecuteScalar() as string;
        }
        catch (Exception) { }
        lock (relationNames) relationNames[oid] = name;
        return name;
    }

    /// <summary>The table or view whose rows a function returns (0 when none).</summary>
    public static uint ProcRelation(string qualifiedName)
    {
        try
        {
            using var conn = Source.OpenConnection();
            using var cmd = new NpgsqlCommand("SELECT t.typrelid FROM pg_proc p JOIN pg_type t ON t.oid = p.prorettype WHERE p.oid = to_regproc($1)", conn);
            cmd.Parameters.AddWithValue(qualifiedName);
            return cmd.ExecuteScalar() is uint oid ? oid : 0;
        }
        catch (Exception) { return 0; }
    }

    public string Name(string pgName, uint tableOid)
    {
        if (pgName == "?column?") return "";
        if (pgName.Any(char.IsUpper)) return pgName;
        if (query.TryGetValue(pgName, out var q)) return q;
        uint rel = tableOid != 0 ? tableOid : Relation;
        if (rel != 0 && RelationName(rel) is { } relName && relations.TryGetValue(relName, out var cols) && cols.TryGetValue(pgName, out var c)) return c;
        return schema.TryGetValue(pgName, out var s) ? s : pgName;
    }
}

static class ResultSet
{
    enum C { I2, I4, I8, Bit, Dec, F4, F8, DT, Date, Str, StrMax, Bin, Guid }

    /// <summary>Buffers the current result set, writes it, and returns its row count.</summary>
    public static long Write(NpgsqlDataReader r, CaseMap names, TdsWriter output)
    {
        var w = new TdsWriter(); // the whole result set, added to the output only when complete
        int n = r.FieldCount;
        var schema = r.GetColumnSchema();
        var rows = new List<object[]>();
        while (r.Read())
        {
            var row = new object[n];
            for (int i = 0; i < n; i++)
            {
                try
                {
                    row[i] = r.IsDBNull(i) ? null : r.GetValue(i);
                    if (row[i] is DateOnly date) row[i] = date.ToDateTime(TimeOnly.MinValue);
                    else if (row[i] is TimeOnly time) row[i] = time.ToTimeSpan();
                }
                catch (OverflowException) { row[i] = Numeric(r.GetStream(i)); } // more digits than decimal holds
                catch (InvalidCastException) { row[i] = r.GetFieldValue<string>(i); }
            }
            rows.Add(row);
        }
        var kinds = new C[n]; var prec = new byte[n]; var scale = new byte[n];
        for (int i = 0; i < n; i++)
        {
            var type = r.GetFieldType(i);
            string pgType = r.GetDataTypeName(i);
            // Any type not listed here, such as a time of day, goes as nvarchar text, where SQL
            // Server has its own time type.
            kinds[i] = pgType == "date" ? C.Date
                : type == typeof(short) ? C.I2 : type == typeof(int) ? C.I4 : type == typeof(long) ? C.I8
                : type == typeof(bool) ? C.Bit : type == typeof(decimal) ? C.Dec : type == typeof(float) ? C.F4
                : type == typeof(double) ? C.F8 : type == typeof(DateTime) ? C.DT : type == typeof(byte[]) ? C.Bin
                : type == typeof(Guid) ? C.Guid : C.Str;
            // The type follows the data, not the column. A text column goes as nvarchar(4000)
            // unless some value in this result set is longer than 4000 characters, and then as
            // nvarchar(max). SQL Server declares the column's own length instead.
            if (kinds[i] == C.Str && rows.Any(x => x[i] != null && x[i].ToString().Length > 4000)) kinds[i] = C.StrMax;
            if (kinds[i] == C.Dec)
            {
                var values = rows.Where(x => x[i] != null).Select(x => (decimal)x[i]).ToList();
                // Unlike SQL Server, which reports a column's declared precision and scale, these
                // are fitted to the values. For example, a numeric(38,10) column holding a
                // 20-digit whole part gives scale min(10, 28 − 20) = 8 and precision min(38,
                // max(38, 28)) = 38.
                int s = schema[i].NumericScale ?? values.Select(x => (int)x.Scale).DefaultIfEmpty(0).Max();
                int digits = values.Select(x => Math.Truncate(Math.Abs(x)).ToString(System.Globalization.CultureInfo.InvariantCulture).Length).DefaultIfEmpty(1).Max();
                // What System.Decimal holds on the client: 28 digits in all.
                scale[i] = (byte)Math.Max(0, Math.Min(s, 28 - digits));
                prec[i] = (byte)Math.Min(38, Math.Max(schema[i].NumericPrecision ?? 38, digits + scale[i]));
            }
        }
        // COLMETADATA
        w.Byte(0x81); w.UShort(n);
        for (int i = 0; i < n; i++)
        {
            // Every column is flagged nullable, where SQL Server clears that flag for a column
            // declared NOT NULL.
            w.Int(0); w.UShort(0x0001);
            switch (kinds[i])
            {
                case C.I2: w.Byte(0x26); w.Byte(2); break;
                case C.I4: w.Byte(0x26); w.Byte(4); break;
                case C.I8: w.Byte(0x26); w.Byte(8); break;
                case C.Bit: w.Byte(0x68); w.Byte(1); break;
                case C.Dec: w.Byte(0x6A); w.Byte(17); w.Byte(prec[i]); w.Byte(scale[i]); break;
                case C.F4: w.Byte(0x6D); w.Byte(4); break;
                case C.F8: w.Byte(0x6D); w.Byte(8); break;
                case C.DT: w.Byte(0x6F); w.Byte(8); break;
                case C.Date: w.Byte(0x28); break;
                case C.Str: w.Byte(0xE7); w.UShort(8000); w.Bytes(TdsWriter.Collation); break;
                case C.StrMax: w.Byte(0xE7); w.UShort(0xFFFF); w.Bytes(TdsWriter.Collation); break;
                // Binary columns always go as varbinary(max), whatever their declared length,
                // unlike SQL Server.
                case C.Bin: w.Byte(0xA5); w.UShort(0xFFFF); break;
                case C.Guid: w.Byte(0x24); w.Byte(16); break;
            }
            w.BVarChar(names.Name(r.GetName(i), schema[i].TableOID));
        }
        foreach (var row in rows)
        {
            w.Byte(0xD1);
            for (int i = 0; i < n; i++) Value(w, kinds[i], prec[i], scale[i], row[i]);
        }
        output.Bytes(w.ToArray());
        return rows.Count;
    }

    /// <summary>A PostgreSQL numeric (binary form: base-10000 digits) rounded to what decimal holds.</summary>
    static decimal Numeric(Stream s)
    {
        var b = new BinaryReader(s);
        short Next() => (short)(b.ReadByte() << 8 | b.ReadByte());
        int count = Next(), weight = Next(), sign = (ushort)Next(); Next();
        var digits = new short[count];
        for (int k = 0; k < count; k++) digits[k] = Next();
        var text = new StringBuilder();
        if (weight < 0)
        {
            text.Append("0.").Append('0', 4 * (-weight - 1));
            foreach (var g in digits) text.Append(g.ToString("0000"));
        }
        else
            for (int k = 0; k < count || k <= weight; k++)
            {
                if (k == weight + 1) text.Append('.');
                text.Append((k < count ? digits[k] : 0).ToString("0000"));
            }
        // decimal.Parse rounds the digits that do not fit.
        decimal d = decimal.Parse(text.ToString(), System.Globalization.CultureInfo.InvariantCulture);
        return sign == 0x4000 ? -d : d;
    }

    static readonly DateTime Base1900 = new(1900, 1, 1);

    static void Value(TdsWriter w, C kind, byte prec, byte scale, object v)
    {
        if (v == null)
        {
            switch (kind)
            {
                case C.Str: w.UShort(0xFFFF); break;
                case C.StrMax: case C.Bin: w.Long(-1); break;
                default: w.Byte(0); break;
            }
            return;
        }
        switch (kind)
        {
            case C.I2: w.Byte(2); w.UShort((short)v); break;
            case C.I4: w.Byte(4); w.Int((int)v); break;
            case C.I8: w.Byte(8); w.Long((long)v); break;
            case C.Bit: w.Byte(1); w.Byte((bool)v ? (byte)1 : (byte)0); break;
            case C.F4: w.Byte(4); w.Int(BitConverter.SingleToInt32Bits((float)v)); break;
            case C.F8: w.Byte(8); w.Long(BitConverter.DoubleToInt64Bits((double)v)); break;
            case C.Dec:
                {
                    var d = new SqlDecimal(Math.Round((decimal)v, scale));
                    d = SqlDecimal.ConvertToPrecScale(d, prec, scale);
                    w.Byte(17); w.Byte(d.IsPositive ? (byte)1 : (byte)0);
                    foreach (int part in d.Data) w.Int(part);
                    break;
                }
            case C.DT:
                {
                    var dt = (DateTime)v;
                    if (dt.Kind == DateTimeKind.Utc) dt = dt.ToLocalTime();
                    int days = (int)Math.Floor((dt - Base1900).TotalDays);
                    long ticks = (long)Math.Round((dt - Base1900.AddDays(days)).Ticks * 300m / TimeSpan.TicksPerSecond);
                    if (ticks >= 300L * 86400) { days++; ticks = 0; }
                    w.Byte(8); w.Int(days); w.UInt((uint)ticks);
                    break;
                }
            case C.Date:
                {
                    int days = (int)(((DateTime)v).Date - DateTime.MinValue).TotalDays;
                    w.Byte(3); w.Byte((byte)days); w.Byte((byte)(days >> 8)); w.Byte((byte)(days >> 16));
                    break;
                }
            case C.Str:
                {
                    var bytes = Encoding.Unicode.GetBytes(Text(v));
                    w.UShort(bytes.Length); w.Bytes(bytes);
                    break;
                }
            case C.StrMax: w.Plp(Encoding.Unicode.GetBytes(Text(v))); break;
            case C.Bin: w.Plp((byte[])v); break;
            case C.Guid: w.Byte(16); w.Bytes(((Guid)v).ToByteArray()); break;
        }
    }

    static string Text(object v) => v switch
    {
        string s => s,
        IFormattable f => f.ToString(null, System.Globalization.CultureInfo.InvariantCulture),
        Array a => "{" + string.Join(",", a.Cast<object>()) + "}",
        _ => v.ToString()
    };
}
