// Stand-in for Microsoft SQL Server: runs T-SQL batches, sp_executesql and stored procedures on SQLite.
using System.Data;
using System.Globalization;
using System.Text.RegularExpressions;
using Microsoft.Data.Sqlite;

namespace SqlServer;

class SqlError : Exception
{
    public int Number;
    public SqlError(string msg, int number = 50000) : base(msg) { Number = number; }
}

/// <summary>A result column as the client sees it (TDS type, size, nullability, browse info).</summary>
class Col
{
    public string Name, Ty = "nvarchar", BaseTable, BaseColumn; // Ty: int bigint bit decimal float datetime nvarchar varbinary
    public int Len = 4000, Prec = 18, Scale;
    public bool Nullable = true, Identity, Key, Updatable;

    /// <summary>Maps a declared T-SQL/SQLite column type; null when nothing is declared.</summary>
    public static Col FromDecl(string decl)
    {
        if (string.IsNullOrEmpty(decl)) return null;
        string d = decl.ToLowerInvariant().Replace(" ", "").Replace("[", "").Replace("]", "");
        var c = new Col();
        var m = Regex.Match(d, @"\((\d+)(?:,(\d+))?\)");
        int a = m.Success ? int.Parse(m.Groups[1].Value) : -1, b = m.Success && m.Groups[2].Success ? int.Parse(m.Groups[2].Value) : 0;
        if (d.StartsWith("bigint")) c.Ty = "bigint";
        else if (d.Contains("int")) c.Ty = "int";
        else if (d.StartsWith("bit")) c.Ty = "bit";
        else if (d.StartsWith("decimal") || d.StartsWith("numeric")) { c.Ty = "decimal"; c.Prec = a > 0 ? a : 18; c.Scale = b; }
        else if (d.Contains("money")) { c.Ty = "decimal"; c.Prec = 19; c.Scale = 4; }
        else if (d.Contains("float") || d.Contains("real") || d.Contains("double")) c.Ty = "float";
        else if (d.Contains("date") || d.Contains("time")) c.Ty = "datetime";
        else if (d.Contains("char") || d.Contains("text") || d.Contains("clob") || d.Contains("xml") || d == "sysname" || d.Contains("uniqueidentifier"))
            c.Len = d.Contains("max") || d.Contains("text") || d.Contains("xml") ? -1 : a > 0 ? a : 4000;
        else if (d.Contains("binary") || d.Contains("image") || d.Contains("blob")) { c.Ty = "varbinary"; c.Len = d.Contains("max") || d.Contains("image") || a <= 0 ? -1 : a; }
        else return null;
        return c;
    }

    static readonly Regex IsoDate = new(@"^\d{4}-\d\d-\d\d( \d\d:\d\d(:\d\d(\.\d+)?)?)?$");

    /// <summary>The type of an expression column, from the values it holds.</summary>
    public static Col FromValues(IEnumerable<object> vals)
    {
        var v = vals.Where(x => x != null && x is not DBNull).ToList();
        var c = new Col();
        if (v.Count == 0) c.Ty = "int";
        else if (v.All(x => x is long)) c.Ty = v.All(x => (long)x is >= int.MinValue and <= int.MaxValue) ? "int" : "bigint";
        else if (v.All(x => x is long or double)) c.Ty = "float";
        else if (v.All(x => x is byte[])) { c.Ty = "varbinary"; c.Len = -1; }
        else if (v.All(x => x is string s && IsoDate.IsMatch(s))) c.Ty = "datetime";
        else if (v.Any(x => x.ToString().Length > 4000)) c.Len = -1;
        return c;
    }

    public static DateTime? Date(object v)
    {
        if (v is DateTime dt) return dt;
        if (v is string s && DateTime.TryParse(s, CultureInfo.InvariantCulture, DateTimeStyles.None, out dt)) return dt;
        return null;
    }

    /// <summary>ISO text of a datetime, rounded to SQL Server's 1/300 s so that values round-trip exactly.</summary>
    public static string Iso(DateTime d)
    {
        var ms = Math.Round(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3) / 0.3);
        return d.Date.AddMilliseconds(ms).ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture);
    }
}

class Var { public string Type; public object Val; }

class Scope
{
    public Dictionary<string, Var> Vars = new(StringComparer.OrdinalIgnoreCase);
    public bool InProc;
    public bool IsString(string name) => Vars.TryGetValue(name, out var v) && TSql.CharType(v.Type ?? "");
}

class Session
{
    public static string DataDir;
    public static Dictionary<string, string> Schemas = new(StringComparer.OrdinalIgnoreCase);
    static readonly object CreateLock = new();

    public SqliteConnection Db;
    public string Name;
    public bool FmtOnly, Browse;
    public Tds O;

    public void Open(string name)
    {
        // An empty name opens master, and a name with no file gets a new database file. SQL Server
        // instead rejects a login to a database that does not exist.
        Name = string.IsNullOrEmpty(name) ? "master" : name;
        string path = Path.Combine(DataDir, Name + ".db");
        lock (CreateLock)
        {
            bool fresh = !File.Exists(path);
            Db = new SqliteConnection(new SqliteConnectionStringBuilder { DataSource = path, DefaultTimeout = 30 }.ToString());
            Db.Open();
            Functions(Db);
            Exec("PRAGMA journal_mode=WAL");
            Exec("CREATE TABLE IF NOT EXISTS sqlserver_procs(name TEXT PRIMARY KEY COLLATE NOCASE, src TEXT)");
            if (fresh && Schemas.TryGetValue(Name, out var script))
            {
                var prev = O; O = new Tds(null);
                foreach (var batch in Regex.Split(File.ReadAllText(script), @"^\s*GO\s*;?\s*$", RegexOptions.Multiline | RegexOptions.IgnoreCase))
                {
                    try { Run(TSql.Parse(TSql.Lex(batch)), new Scope()); }
                    catch (Exception e) { Console.Error.WriteLine($"schema {Name}: {e.Message}\n{batch.Trim()}"); }
                }
                O = prev; FmtOnly = Browse = false;
            }
        }
    }

    void Exec(string sql) { using var c = Db.CreateCommand(); c.CommandText = sql; c.ExecuteNonQuery(); }

    public void Reset() { FmtOnly = Browse = false; }

    // ---- requests ----

    public void Batch(string sql)
    {
        // The first statement that throws ends the whole batch, and the remaining statements never
        // run. SQL Server without XACT_ABORT goes on after many statement-level errors, such as a
        // constraint violation.
        try { Run(TSql.Parse(TSql.Lex(sql)), new Scope()); O.Done(Tds.DONE, 0, 0, 0); }
        catch (Exception e) { Fail(e); O.Done(Tds.DONE, 2, 0, 0); }
    }

    public void Rpc(string name, List<Param> ps)
    {
        var sc = new Scope { InProc = true };
        try
        {
            string n = name.Split('.').Last().Trim('[', ']');
            if (n.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase))
            {
                var defs = ParamDefs(ps.Count > 1 ? ps[1].Value as string : null);
                foreach (var (pn, ty) in defs) sc.Vars[pn] = new Var { Type = ty };
                for (int i = 2; i < ps.Count; i++)
                {
                    string pn = string.IsNullOrEmpty(ps[i].Name) && i - 2 < defs.Count ? defs[i - 2].name : ps[i].Name;
                    if (!sc.Vars.TryGetValue(pn, out var v)) sc.Vars[pn] = v = new Var { Type = ps[i].Type };
                    v.Val = ps[i].Value;
                }
                Run(TSql.Parse(TSql.Lex(ps[0].Value as string ?? "")), sc);
            }
            else Call(n, ps, sc);
            O.Done(Tds.DONEPROC, 0, 0, 0);
        }
        catch (Exception e) { Fail(e); O.Done(Tds.DONEPROC, 2, 0, 0); }
    }

    void Fail(Exception e)
    {
        int num = e is SqlError se ? se.Number : 50000;
        // Every error goes out with severity 16. SQL Server reports some of these numbers at level
        // 15, for example 102 (syntax) and 137 (undeclared variable).
        O.Error(num, e.Message, 16);
    }

    static List<(string name, string type)> ParamDefs(string defs)
    {
        var r = new List<(string, string)>();
        if (string.IsNullOrWhiteSpace(defs)) return r;
        var t = TSql.Lex(defs);
        int i = 0;
        while (i < t.Count)
        {
            if (t[i].Kind != K.Var) { i++; continue; }
            string name = t[i++].Text, ty = ""; int d = 0;
            while (i < t.Count && !(d == 0 && t[i].Is(",")))
            {
                if (t[i].Is("(")) d++; else if (t[i].Is(")")) d--;
                ty += t[i].Name;
                i++;
            }
            r.Add((name, ty));
        }
        return r;
    }

    void Call(string name, List<Param> ps, Scope sc)
    {
        string src;
        using (var c = Db.CreateCommand())
        {
            c.CommandText = "SELECT src FROM sqlserver_procs WHERE name = $n";
            c.Parameters.AddWithValue("$n", name);
            src = c.ExecuteScalar() as string ?? throw new SqlError($"Could not find stored procedure '{name}'.", 2812);
        }
        var t = TSql.Lex(src);
        int i = t.FindIndex(x => x.Is("PROC") || x.Is("PROCEDURE")) + 1;
        while (i + 1 < t.Count && t[i + 1].Is(".")) i += 2;
        i++;
        int asAt = i, d = 0;
        for (; asAt < t.Count; asAt++) { if (t[asAt].Is("(")) d++; else if (t[asAt].Is(")")) d--; else if (d == 0 && t[asAt].Is("AS")) break; }
        var defs = ParamDefs(string.Join(" ", t.Skip(i).Take(asAt - i).Select(x => x.Text)));
        for (int j = 0; j < defs.Count; j++)
        {
            var (pn, ty) = defs[j];
            // Each declared parameter must be supplied by name or by position, or error 201 is
            // raised. A default written in the procedure header ends up inside the type text from
            // ParamDefs and is never applied, whereas SQL Server uses the default for an omitted
            // parameter.
            var p = ps.FirstOrDefault(x => string.Equals(x.Name, pn, StringComparison.OrdinalIgnoreCase)) ?? (j < ps.Count && string.IsNullOrEmpty(ps[j].Name) ? ps[j] : null)
                ?? throw new SqlError($"Procedure or function '{name}' expects parameter '{pn}', which was not supplied.", 201);
            sc.Vars[pn] = new Var { Type = ty, Val = p.Value };
        }
        Run(TSql.Parse(t.Skip(asAt + 1).ToList()), sc);
    }

    // ---- statements ----

    void Run(List<Stmt> list, Scope sc)
    {
        foreach (var s in list) Exec(s.Toks, sc);
    }

    void Exec(List<Tok> t, Scope sc)
    {
        string u0 = t[0].Up, u1 = t.Count > 1 ? t[1].Up : "";
        if (u0 == "SET")
        {
            bool on = !t[^1].Is("OFF");
            // Only FMTONLY and NO_BROWSETABLE take effect. Any other SET is accepted and ignored,
            // including SET @variable = value, which leaves the variable unchanged, and NOCOUNT,
            // so done tokens still carry row counts that SQL Server would leave out under NOCOUNT
            // ON.
            if (u1 == "FMTONLY") FmtOnly = on; else if (u1 == "NO_BROWSETABLE") Browse = on;
            return;
        }
        if (u0 == "CREATE" && u1 is "PROC" or "PROCEDURE")
        {
            using var c = Db.CreateCommand();
            // CREATE PROCEDURE overwrites a stored procedure of the same name, compared
            // case-insensitively. SQL Server refuses with error 2714 when the name is already
            // taken.
            c.CommandText = "INSERT OR REPLACE INTO sqlserver_procs(name, src) VALUES ($n, $s)";
            c.Parameters.AddWithValue("$n", t[2].Name);
            c.Parameters.AddWithValue("$s", string.Join(" ", t.Select(x => x.Text)));
            c.ExecuteNonQuery();
            return;
        }
        if (u0 == "CREATE") { decls.Clear(); viewItems.Clear(); }
        Statement(t, sc);
    }

    static object Get(Scope sc, string name) => sc.Vars.TryGetValue(name, out var v) ? v.Val : throw new SqlError($"Must declare the scalar variable \"{name}\".", 137);

    SqliteCommand Command(List<Tok> t, Scope sc)
    {
        var cmd = Db.CreateCommand();
        cmd.CommandText = TSql.Translate(t, sc.IsString);
        foreach (var v in t.Where(x => x.Kind == K.Var && !x.Text.StartsWith("@@")).Select(x => x.Text.ToLowerInvariant()).Distinct())
            cmd.Parameters.AddWithValue(v, Db2(Get(sc, v)));
        return cmd;
    }

    static object Db2(object v) => v switch
    {
        null => DBNull.Value,
        DateTime d => Col.Iso(d),
        bool b => b ? 1L : 0L,
        decimal m => (double)m,
        Guid g => g.ToString(),
        _ => v
    };

    static SqlError Error(SqliteException e, SqliteCommand cmd)
    {
        Console.Error.WriteLine($"error: {e.Message} in: {cmd.CommandText}");
        // Every SQLite failure is reported as error 102 with SQLite's message, whatever the cause.
        // SQL Server gives specific numbers, such as 2627 for a duplicate key in a primary key or
        // unique constraint.
        return new SqlError(Regex.Replace(e.Message, @"^SQLite Error \d+: '(.*)'\.$", "$1"), 102);
    }

    void Statement(List<Tok> t, Scope sc)
    {
        if (FmtOnly && !t[0].Is("SELECT")) return;
        using var cmd = Command(t, sc);
        try
        {
            using var r = cmd.ExecuteReader();
            byte tok = sc.InProc ? Tds.DONEINPROC : Tds.DONE;
            if (r.FieldCount == 0)
            {
                ushort cur = t[0].Up switch { "INSERT" => 0xC3, "DELETE" => 0xC4, "UPDATE" => 0xC5, _ => 0 };
                O.Done(tok, (ushort)(1 | (cur != 0 ? 0x10 : 0)), cur, cur != 0 ? r.RecordsAffected : 0);
                return;
            }
            var rows = new List<object[]>();
            var cols = Meta(r, rows, !FmtOnly, cmd.CommandText);
            O.Result(cols, rows, Browse);
            O.Done(tok, 0x11, 0xC1, rows.Count);
        }
        catch (SqliteException e) { throw Error(e, cmd); }
    }

    readonly Dictionary<string, Dictionary<string, string>> decls = new(StringComparer.OrdinalIgnoreCase);

    /// <summary>The declared type of a table column as written in CREATE TABLE (the reader drops the size).</summary>
    string Decl(string table, string column)
    {
        if (!decls.TryGetValue(table, out var d))
        {
            decls[table] = d = new(StringComparer.OrdinalIgnoreCase);
            using var c = Db.CreateCommand();
            c.CommandText = "SELECT name, type FROM pragma_table_info($t)";
            c.Parameters.AddWithValue("$t", table);
            using var r = c.ExecuteReader();
            while (r.Read()) d[r.GetString(0)] = r.GetString(1);
        }
        return column != null && d.TryGetValue(column, out var ty) ? ty : null;
    }

    List<Col> Meta(SqliteDataReader r, List<object[]> rows, bool read, string sql)
    {
        var schema = r.GetSchemaTable();
        if (read) while (r.Read()) { var a = new object[r.FieldCount]; r.GetValues(a); rows.Add(a); }
        var cols = new List<Col>();
        Dictionary<string, List<Tok>> own = null;
        for (int i = 0; i < r.FieldCount; i++)
        {
            var s = schema.Rows[i];
            string bt = s["BaseTableName"] as string, bc = s["BaseColumnName"] as string;
            Col c = null;
            if (!string.IsNullOrEmpty(bt))
            {
                c = Col.FromDecl(Decl(bt, bc) ?? s["DataTypeName"] as string);
                if (c != null)
                {
                    c.BaseTable = bt; c.BaseColumn = bc;
                    c.Key = s["IsKey"] is true;
                    c.Identity = s["IsAutoIncrement"] is true;
                    c.Nullable = s["AllowDBNull"] is not false && !c.Key || rows.Any(x => x[i] is DBNull); // outer joins, aggregates
                    c.Updatable = !c.Identity;
                }
            }
            string name = r.GetName(i);
            if (c == null)
            {
                // an expression: its type from the select list (by position when the list has no *), else from its values
                own ??= Items(TSql.Lex(sql));
                bool byPos = own.Count == r.FieldCount && !own.Any(x => x.Value.Count > 0 && x.Value[^1].Is("*"));
                var item = byPos ? own.ElementAt(i) : default;
                c = (byPos ? ExprType(item.Value) : null) ?? ExprCol(name, own, sql) ?? Col.FromValues(rows.Select(x => x[i]));
                if (byPos && item.Key.StartsWith('#')) name = ""; // no alias: SQL Server sends no name
            }
            c.Name = name;
            cols.Add(c);
        }
        return cols;
    }

    // ---- types of expression columns, from the select list of the query or of the views it reads ----

    readonly Dictionary<string, Dictionary<string, List<Tok>>> viewItems = new(StringComparer.OrdinalIgnoreCase);

    Col ExprCol(string name, Dictionary<string, List<Tok>> own, string sql)
    {
        if (own.TryGetValue(name, out var e) && ExprType(e) is Col c) return c;
        if (viewItems.Count == 0)
        {
            using var cmd = Db.CreateCommand();
            cmd.CommandText = "SELECT name, sql FROM sqlite_master WHERE type = 'view'";
            using var r = cmd.ExecuteReader();
            while (r.Read()) viewItems[r.GetString(0)] = Items(TSql.Lex(r.GetString(1)));
            viewItems[""] = new();
        }
        foreach (var k in TSql.Lex(sql).Where(x => x.Kind is K.Word or K.Quoted))
            if (viewItems.TryGetValue(k.Name, out var items) && items.TryGetValue(name, out e) && ExprType(e) is Col vc) return vc;
        return null;
    }

    /// <summary>The items of the first top-level select list, by output name ("#n" for expressions without an alias).</summary>
    static Dictionary<string, List<Tok>> Items(List<Tok> t)
    {
        var r = new Dictionary<string, List<Tok>>(StringComparer.OrdinalIgnoreCase);
        int i = t.FindIndex(x => x.Is("SELECT")) + 1, d = 0;
        if (i == 0) return r;
        if (i < t.Count && (t[i].Is("DISTINCT") || t[i].Is("ALL"))) i++;
        var cur = new List<Tok>();
        for (; i <= t.Count; i++)
        {
            bool end = i == t.Count || (d == 0 && (t[i].Is("FROM") || t[i].Is(",")));
            if (end)
            {
                if (cur.Count >= 3 && cur[^2].Is("AS")) r.TryAdd(cur[^1].Name, cur.Take(cur.Count - 2).ToList());
                else if (cur.Count == 1 && cur[0].Kind is K.Word or K.Quoted || cur.Count == 3 && cur[1].Is(".") || cur.Count > 0 && cur[^1].Is("*"))
                    r.TryAdd(r.ContainsKey(cur[^1].Name) ? "*" + r.Count : cur[^1].Name, cur);
                else if (cur.Count > 0) r.TryAdd("#" + r.Count, cur);
                cur = new();
                if (i == t.Count || t[i].Is("FROM")) break;
                continue;
            }
            if (t[i].Is("(")) d++; else if (t[i].Is(")")) d--;
            cur.Add(t[i]);
        }
        return r;
    }

    static Col ExprType(List<Tok> e)
    {
        if (e.Count == 0) return null;
        string f = e[0].Text.ToLowerInvariant();
        if (f == "tsql_convert" && e.Count > 2 && e[2].Kind == K.Str) return Col.FromDecl(e[2].Text.Trim('\''));
        if (e.Count > 1 && e[1].Is("(") && f is "count" or "len") return new Col { Ty = "int" };
        if (f == "last_insert_rowid") return new Col { Ty = "decimal", Prec = 38, Scale = 0 };
        if (e.Count == 1 && e[0].Kind == K.Num) return new Col { Ty = e[0].Text.Contains('.') ? "float" : "int" };
        if (e[0].Is("CASE"))
        {
            var vals = e.Select((x, j) => (x, j)).Where(p => p.j > 0 && (e[p.j - 1].Is("THEN") || e[p.j - 1].Is("ELSE"))).Select(p => p.x).ToList();
            if (vals.Count > 0 && vals.All(x => x.Kind == K.Num && !x.Text.Contains('.'))) return new Col { Ty = "int" };
            if (vals.Any(x => x.Kind == K.Str)) return new Col();
            return null;
        }
        if (e.Any(x => x.Kind == K.Str || x.Is("||"))) return new Col();
        return null;
    }

    // ---- T-SQL functions SQLite lacks ----

    static void Functions(SqliteConnection db)
    {
        db.CreateFunction("len", (string s) => s == null ? (long?)null : s.TrimEnd(' ').Length);
        // Case-insensitive text, Turkish letters included (SQLite's own NOCASE and LIKE fold ASCII only)
        db.CreateCollation("NOCASE", (a, b) => string.CompareOrdinal(Fold(a), Fold(b)));
        db.CreateFunction("like", (string pat, string v) => v == null || pat == null ? (bool?)null : Like(pat).IsMatch(Fold(v)), true);
        db.CreateFunction("tsql_convert", (string ty, object v, long style) => Convert2(ty, v, style));
    }

    static string Fold(string s) => s.ToLowerInvariant().Replace('ı', 'i').Replace('İ', 'i');

    static readonly System.Collections.Concurrent.ConcurrentDictionary<string, Regex> likes = new();
    static Regex Like(string pat) => likes.GetOrAdd(pat, k =>
    {
        var sb = new System.Text.StringBuilder("^");
        var p = Fold(k);
        for (int i = 0; i < p.Length; i++)
        {
            int close = p[i] == '[' && i + 2 < p.Length ? p.IndexOf(']', i + 2) : -1; // [abc], [a-z], [^a]
            if (close > 0) { sb.Append('[').Append(p[i + 1] == '^' ? "^" : "").Append(Regex.Replace(p.Substring(i + 1, close - i - 1).TrimStart('^'), @"[\\\]\[]", @"\$0")).Append(']'); i = close; continue; }
            sb.Append(p[i] switch { '%' => ".*", '_' => ".", _ => Regex.Escape(p[i].ToString()) });
        }
        return new Regex(sb.Append('$').ToString(), RegexOptions.Singleline | RegexOptions.CultureInvariant);
    });

    /// <summary>CONVERT(type, value, 120): a date as yyyy-MM-dd HH:mm:ss, cut to the type's size.</summary>
    static object Convert2(string ty, object v, long style)
    {
        if (v == null || v is DBNull) return null;
        var c = Col.FromDecl(ty) ?? new Col();
        var inv = CultureInfo.InvariantCulture;
        // Only style 120 is honoured, and only for a value that arrives as date text. Any other
        // style gives the invariant-culture text of the value, where SQL Server formats by the
        // style number (103 gives dd/mm/yyyy, for example).
        string r = style == 120 && v is string s && Col.Date(s) is DateTime x ? x.ToString("yyyy-MM-dd HH:mm:ss", inv) : Convert.ToString(v, inv);
        return c.Len > 0 && Regex.IsMatch(ty, @"\(\d+\)") && r.Length > c.Len ? r.Substring(0, c.Len) : r;
    }
}
